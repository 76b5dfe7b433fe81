Public Class sfrmTransmit
    Private Sub sfrmTransmit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.Size = frmMenu.Panel2.Size
    End Sub

    ''' <summary>
    ''' Writes the whole settings memory into the reader through the keyboard controller, one
    ''' address at a time. The PS/2 mouse port stays off while it sends.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim mAdr As Integer
        PS2MouseDisable()
        m_WaitFirst = True
        ' &HFF is the timeout: no reader answered, and nothing is sent.
        If ReadByteKBPort() = &HFF Then
            PS2MouseEnable()
            MsgBox("No reader answers. Please check the connection of the reader ! ", MsgBoxStyle.Critical, "Transmit")
            Exit Sub
        End If
        ProgressBar1.Maximum = UBound(M)
        For mAdr = 0 To UBound(M)
            ' SendB has already shown its error and turned the mouse port back on.
            If SendB(M(mAdr), mAdr) = False Then Exit Sub
            ProgressBar1.Value = mAdr
        Next
        PS2MouseEnable()
        MsgBox("Transmit O.K. ", MsgBoxStyle.OkOnly, "Transmit")
    End Sub
End Class
