''' <summary>
''' Shows two terminator settings as radio-button groups and stores each choice as a numeric code in
''' M(50) or M(39). On load, FormRefresh checks the radio buttons that match the stored codes. The
''' Set buttons write the checked radio back and set nModified. The default buttons write code 1 and
''' refresh. mRS232 pins which tab page is shown.
''' </summary>
Public Class sfrmTerminator

    Private Sub sfrmTerminator_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Size = frmMenu.Panel2.Size
        FormRefresh()
    End Sub
    Private Sub FormRefresh()
        TabControl1.SelectedIndex = IIf(mRS232, 1, 0)
        ' Codes 0, 1, 4, 5, 6, 7 and 8 check KR1 through KR7. Any other code, such as 2, matches
        ' no case and leaves the radios unchanged.
        Select Case M(50)
            Case 0
                KR1.Checked = True
            Case 1
                KR2.Checked = True
            Case 4
                KR3.Checked = True
            Case 5
                KR4.Checked = True
            Case 6
                KR5.Checked = True
            Case 7
                KR6.Checked = True
            Case 8
                KR7.Checked = True
        End Select

        ' Codes 0 to 10 map one-to-one onto RR0..RR9 and RRA, so code 10 checks RRA.
        Select Case M(39)
            Case 0
                RR0.Checked = True
            Case 1
                RR1.Checked = True
            Case 2
                RR2.Checked = True
            Case 3
                RR3.Checked = True
            Case 4
                RR4.Checked = True
            Case 5
                RR5.Checked = True
            Case 6
                RR6.Checked = True
            Case 7
                RR7.Checked = True
            Case 8
                RR8.Checked = True
            Case 9
                RR9.Checked = True
            Case 10
                RRA.Checked = True
        End Select
    End Sub
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        If MsgBox("Current data will be changed to factory default value. Are you sure ? ", MsgBoxStyle.YesNo, "New") = MsgBoxResult.Yes Then
            ' After the user confirms, code 1 is written, and FormRefresh then shows it as RR1
            ' checked.
            M(39) = 1
            Call FormRefresh()
            nModified = True
        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If MsgBox("Current data will be changed to factory default value. Are you sure ? ", MsgBoxStyle.YesNo, "New") = MsgBoxResult.Yes Then
            ' Code 1 shows as KR2 checked.
            M(50) = 1
            Call FormRefresh()
            nModified = True
        End If
    End Sub

    Private Sub TabControl1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabControl1.SelectedIndexChanged
        ' Forces the selection back to the page chosen by mRS232, so clicking another tab does not
        ' stick. Re-assigning the same index does not fire this handler again.
        TabControl1.SelectedIndex = IIf(mRS232, 1, 0)
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' This is the inverse of FormRefresh's mapping. If no radio is checked, M(50) keeps its
        ' value, but the message still appears and nModified is still set.
        If KR1.Checked Then
            M(50) = 0
        ElseIf KR2.Checked Then
            M(50) = 1
        ElseIf KR3.Checked Then
            M(50) = 4
        ElseIf KR4.Checked Then
            M(50) = 5
        ElseIf KR5.Checked Then
            M(50) = 6
        ElseIf KR6.Checked Then
            M(50) = 7
        ElseIf KR7.Checked Then
            M(50) = 8
        End If
        MsgBox("Terminator Setting O.K. ")
        nModified = True
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' Same inverse mapping for M(39), codes 0 to 10.
        If RR0.Checked Then
            M(39) = 0
        ElseIf RR1.Checked Then
            M(39) = 1
        ElseIf RR2.Checked Then
            M(39) = 2
        ElseIf RR3.Checked Then
            M(39) = 3
        ElseIf RR4.Checked Then
            M(39) = 4
        ElseIf RR5.Checked Then
            M(39) = 5
        ElseIf RR6.Checked Then
            M(39) = 6
        ElseIf RR7.Checked Then
            M(39) = 7
        ElseIf RR8.Checked Then
            M(39) = 8
        ElseIf RR9.Checked Then
            M(39) = 9
        ElseIf RRA.Checked Then
            M(39) = 10
        End If
        MsgBox("Terminator Setting O.K. ")
        nModified = True
    End Sub
End Class
