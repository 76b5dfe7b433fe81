''' <summary>
''' Shows and edits one packed setting byte, M(&amp;H26), through groups of radio buttons. Loading
''' sizes the form to frmMenu.Panel2 and decodes the byte into the buttons; Button4 and Button3
''' encode the buttons back into the byte and set nModified. The low three bits pick one of RB1 to
''' RB8, bit &amp;H10 is set when RD1 is unchecked, and bits &amp;H60 pick one of RP1 to RP3.
''' </summary>
Public Class sfrmRS232
    Private Sub sfrmRS232_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.Size = frmMenu.Panel2.Size
        FormRefresh()
    End Sub

    Private Sub FormRefresh()
        ' Value 7 selects RB1 and 0 selects RB8, the reverse of the button numbering.
        Select Case M(&H26) And &H7
            Case 0 : RB8.Checked = True
            Case 1 : RB7.Checked = True
            Case 2 : RB6.Checked = True
            Case 3 : RB5.Checked = True
            Case 4 : RB4.Checked = True
            Case 5 : RB3.Checked = True
            Case 6 : RB2.Checked = True
            Case 7 : RB1.Checked = True
        End Select
        If (M(&H26) And &H10) = 0 Then
            RD1.Checked = True
        Else
            RD1.Checked = False
        End If
        ' RS1 is checked whatever the byte holds, because no bit of it is read for this group.
        RS1.Checked = True
        Select Case M(&H26) And &H60
            Case 0 : RP1.Checked = True
            Case &H20 : RP3.Checked = True
            ' Both &H40 and &H60 show as RP2, so a stored &H60 is written back as &H40 on the next
            ' save.
            Case Else : RP2.Checked = True
        End Select

    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        If RB1.Checked = True Then
            M(&H26) = 7
        ElseIf RB2.Checked = True Then
            M(&H26) = 6
        ElseIf RB3.Checked = True Then
            M(&H26) = 5
        ElseIf RB4.Checked = True Then
            M(&H26) = 4
        ElseIf RB5.Checked = True Then
            M(&H26) = 3
        ElseIf RB6.Checked = True Then
            M(&H26) = 2
        ElseIf RB7.Checked = True Then
            M(&H26) = 1
        Else : M(&H26) = 0
        End If
        ' Example: RB3, RD1 unchecked and RP3 give 5 + 16 + &H20 = &H35. The earlier assignment
        ' has already cleared all other bits.
        M(&H26) = M(&H26) + IIf(RD1.Checked = True, 0, 16) + _
                            IIf(RP1.Checked = True, 0, IIf(RP2.Checked = True, &H40, &H20))
        MsgBox("RS-232 Setting O.K. ")
        nModified = True
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        If MsgBox("Current data will be changed to factory default value. Are you sure ? ", _
                  MsgBoxStyle.YesNo, "New") = MsgBoxResult.Yes Then
            RD1.Checked = True
            RS1.Checked = True
            RP1.Checked = True
            ' With the defaults checked, the chain below stores 5 and the line after adds nothing.
            RB3.Checked = True
            If RB1.Checked = True Then
                M(&H26) = 7
            ElseIf RB2.Checked = True Then
                M(&H26) = 6
            ElseIf RB3.Checked = True Then
                M(&H26) = 5
            ElseIf RB4.Checked = True Then
                M(&H26) = 4
            ElseIf RB5.Checked = True Then
                M(&H26) = 3
            ElseIf RB6.Checked = True Then
                M(&H26) = 2
            ElseIf RB7.Checked = True Then
                M(&H26) = 1
            Else : M(&H26) = 0
            End If
            M(&H26) = M(&H26) + IIf(RD1.Checked = True, 0, 16) + _
                                IIf(RP1.Checked = True, 0, IIf(RP2.Checked = True, &H40, &H20))
            nModified = True
        End If
    End Sub
End Class
