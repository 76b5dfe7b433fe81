Public Class sfrmInterface
    Private Sub sfrmInterface_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.Size = frmMenu.Panel2.Size
        FormRefresh()
    End Sub

    ''' <summary>
    ''' The interface in use is the one that mRS232 and mUSB name; neither set is the keyboard.
    ''' </summary>
    Private Sub FormRefresh()
        ShowChoice(GroupBox1, IIf(mRS232, 1, IIf(mUSB, 2, 0)))
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' M(&H28) holds the interface: 0 keyboard, 1 RS-232, 2 USB.
        M(&H28) = CheckedChoice(GroupBox1)
        mRS232 = (M(&H28) = 1)
        mUSB = (M(&H28) = 2)
        MsgBox("Interface Setting O.K. ")
        nModified = True
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' The factory interface is the keyboard.
        If WriteDefault(&H28, 0) Then
            mRS232 = False : mUSB = False
            FormRefresh()
        End If
    End Sub
End Class
