Public Class sfrmASC
    ''' <summary>
    ''' One button for each code from &amp;H00 to &amp;H7F, sixteen to a row, captioned by HexToRS.
    ''' </summary>
    Public Sub New()
        Dim Code As Integer
        Dim Key As Button
        InitializeComponent()
        For Code = 0 To &H7F
            Key = New Button
            Key.Text = HexToRS("&H" & Hex(Code))
            Key.UseMnemonic = False
            Key.Tag = Code
            Key.SetBounds(2 + (Code Mod 16) * 36, 2 + (Code \ 16) * 25, 36, 25)
            AddHandler Key.Click, AddressOf KeyClick
            Controls.Add(Key)
        Next
    End Sub

    ''' <summary>
    ''' A pick gives the code in two hex digits and the button's caption, HexToRS of the code, then
    ''' closes the chart. Closing it without a pick leaves both as the caller cleared them.
    ''' </summary>
    Private Sub KeyClick(ByVal sender As System.Object, ByVal e As System.EventArgs)
        mKeyA = Hex(sender.Tag).PadLeft(2, "0"c)
        mKeyB = sender.Text
        Me.Close()
    End Sub
End Class
