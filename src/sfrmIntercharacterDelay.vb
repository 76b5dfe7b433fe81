''' <summary>
''' Shows the intercharacter delay byte M(&amp;H29) as the radio button whose Tag equals it, on Load
''' and after a confirmed Default; on Accept it writes the checked button's Tag back and marks the
''' settings modified.
''' </summary>
Public Class sfrmIntercharacterDelay
    Private Sub sfrmIntercharacterDelay_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.Size = frmMenu.Panel2.Size
        FormRefresh()
    End Sub

    ' M(&H29): The delay between characters in milliseconds: 0, 1, 2, 5, 10 or 20; factory 0.
    Private Sub FormRefresh()
        ShowChoice(GroupBox1, M(&H29))
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' With no button checked, CheckedChoice gives 0, which is the factory delay.
        M(&H29) = CheckedChoice(GroupBox1)
        MsgBox("Intercharacter Delay Setting O.K. ")
        nModified = True
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        If WriteDefault(&H29, 0) Then FormRefresh()
    End Sub
End Class
