' Stand-in for the ClassOutlookBarLibrary control library, which can't be had here: a small
' working replacement with only the members that frmMenu calls.
Namespace Global.ClassOutlookBarLibrary

    ''' <summary>
    ''' A column of band buttons, each ButtonHeight high. The selected band's IconPanel fills the
    ''' space between the buttons above it and those below it.
    ''' </summary>
    Public Class OutlookBar
        Inherits Panel

        Public ButtonHeight As Integer = 40
        Private Bands As New List(Of Button)
        Private Contents As New List(Of IconPanel)
        Private Selected As Integer

        Public Sub Initialize()
            Controls.Clear()
            Bands.Clear()
            Contents.Clear()
            Selected = 0
        End Sub

        Public Sub AddBand(ByVal caption As String, ByVal content As IconPanel)
            Dim band As New Button
            band.Text = caption
            band.Tag = Bands.Count
            AddHandler band.Click, AddressOf BandClick
            Bands.Add(band)
            Contents.Add(content)
            content.Visible = False
            Controls.Add(band)
            Controls.Add(content)
            SelectBand(Selected)
        End Sub

        Public Sub SelectBand(ByVal index As Integer)
            Dim i, top As Integer
            Selected = index
            For i = 0 To Bands.Count - 1
                If i = index + 1 Then top = ClientSize.Height - (Bands.Count - i) * ButtonHeight
                Bands(i).SetBounds(0, top, ClientSize.Width, ButtonHeight)
                top += ButtonHeight
                If i = index Then
                    Contents(i).SetBounds(0, top, ClientSize.Width, ClientSize.Height - Bands.Count * ButtonHeight)
                End If
                Contents(i).Visible = (i = index)
            Next
        End Sub

        Private Sub BandClick(ByVal sender As Object, ByVal e As EventArgs)
            SelectBand(sender.Tag)
        End Sub
    End Class

    ''' <summary>
    ''' Shows its icons one under another, image above caption. Clicking an icon calls its handler.
    ''' </summary>
    Public Class IconPanel
        Inherits Panel

        Public Sub New()
            AutoScroll = True
        End Sub

        Public Sub AddIcon(ByVal caption As String, ByVal image As Image, ByVal onClick As EventHandler)
            Dim icon As New Button
            icon.Text = caption
            icon.UseMnemonic = False
            icon.Image = image
            icon.TextImageRelation = TextImageRelation.ImageAboveText
            icon.FlatStyle = FlatStyle.Flat
            icon.FlatAppearance.BorderSize = 0
            icon.SetBounds(0, Controls.Count * 60, Width, 60)
            icon.Anchor = AnchorStyles.Top Or AnchorStyles.Left Or AnchorStyles.Right
            AddHandler icon.Click, onClick
            Controls.Add(icon)
        End Sub
    End Class
End Namespace
