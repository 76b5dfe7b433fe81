Public Class sfrmGenParameter
    Private Sub sfrmGenParameter_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.Size = frmMenu.Panel2.Size
        FormRefresh()
    End Sub

    ''' <summary>
    ''' Each option is one bit of M(&amp;H2B), the bit in its check box's Tag: 1 beep and 2 LED after
    ''' a good read, 4 ignore Caps Lock.
    ''' </summary>
    Private Sub FormRefresh()
        For Each choice As CheckBox In GroupBox1.Controls
            choice.Checked = (M(&H2B) And choice.Tag) <> 0
        Next
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        M(&H2B) = 0
        For Each choice As CheckBox In GroupBox1.Controls
            If choice.Checked Then M(&H2B) = M(&H2B) Or choice.Tag
        Next
        MsgBox("General Parameter Setting O.K. ")
        nModified = True
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' The factory options: beep and LED on, Caps Lock followed.
        If WriteDefault(&H2B, 3) Then FormRefresh()
    End Sub
End Class
