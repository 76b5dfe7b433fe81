''' <summary>
''' Mirrors the keyboard layout byte M(&amp;H2A) in a group of radio buttons tagged with the layout
''' numbers; Accept stores the checked Tag and sets nModified, and Default asks first and redraws
''' only when the answer is Yes.
''' </summary>
Public Class sfrmKeyboardLanguage
    Private Sub sfrmKeyboardLanguage_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.Size = frmMenu.Panel2.Size
        FormRefresh()
    End Sub

    ' M(&H2A): The keyboard layout: 0 USA, 1 UK, 2 German, 3 French, 4 Japanese; factory 0 (USA).
    Private Sub FormRefresh()
        ShowChoice(GroupBox1, M(&H2A))
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        M(&H2A) = CheckedChoice(GroupBox1)
        MsgBox("Keyboard Language Setting O.K. ")
        nModified = True
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' A No answer leaves both M(&H2A) and the shown choice untouched.
        If WriteDefault(&H2A, 0) Then FormRefresh()
    End Sub
End Class
