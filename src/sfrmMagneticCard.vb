''' <summary>
''' Shows and edits magnetic card settings held in bytes of M: three flag bits in M(4) and M(32), a
''' track order in the low three bits of M(32), a track choice in M(63), and eight character codes
''' in M(53), M(54), M(55), M(46), M(60), M(61), M(62) and M(59). FormRefresh copies those bytes
''' into check boxes, radio buttons and text boxes when the form loads. After that the controls and
''' M differ until a button writes them back. Each group has a setting button and a default button:
''' Button8/Button7 for the flags, Button4/Button3 for the order, Button2/Button1 for the track
''' choice and Button6/Button5 for the characters. The BI controls pick a character through a modal
''' dialog and fill the matching TI box, and every handler that writes M sets nModified.
''' </summary>
Public Class sfrmMagneticCard
    Private Sub sfrmMagneticCard_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Size = frmMenu.Panel2.Size

        FormRefresh()

    End Sub
    ''' <summary>
    ''' Only reads M and never sets nModified. A byte with no matching radio button leaves that
    ''' group unchanged: M(32) And 7 equal to 6 or 7, or an M(63) outside the seven listed codes.
    ''' </summary>
    Private Sub FormRefresh()
        Dim T As String

        ' Bits 7 (&H80) and 6 (&H40) of M(4) and bit 7 of M(32) each drive one check box. Other
        ' bits of those bytes are not shown on this form.
        RD1.Checked = (M(4) And &H80) <> 0
        RD2.Checked = (M(4) And &H40) <> 0
        RD3.Checked = (M(32) And &H80) <> 0

        ' Only the low three bits give the order, so the RD3 flag in bit 7 does not affect it. For
        ' example, M(32) = &H82 selects RO3.
        Select Case M(32) And &H7
            Case 0
                RO1.Checked = True
            Case 1
                RO2.Checked = True
            Case 2
                RO3.Checked = True
            Case 3
                RO4.Checked = True
            Case 4
                RO5.Checked = True
            Case 5
                RO6.Checked = True
        End Select

        ' &H3F is the six single-bit codes &H1 to &H20 combined, so RS1 stands for all of them
        ' together, while RS2 to RS7 each pick one bit.
        Select Case M(63)
            Case &H3F
                RS1.Checked = True
            Case &H1
                RS2.Checked = True
            Case &H2
                RS3.Checked = True
            Case &H4
                RS4.Checked = True
            Case &H8
                RS5.Checked = True
            Case &H10
                RS6.Checked = True
            Case &H20
                RS7.Checked = True
        End Select

        ' Hex drops leading zeros, so a single digit is padded: M(46) = &HA shows as "&H0A", and
        ' M(53) = &H25 shows as "&H25". IIf evaluates both HexToRS and HexToKB, then keeps the
        ' result chosen by mRS232.
        T = Hex(M(53)) : TI1.Text = "&H" & IIf(T.Length = 1, "0" & T, T)
        BI1.Text = IIf(mRS232, HexToRS(TI1.Text), HexToKB(TI1.Text))
        ' A lone "&" in control text is read as a mnemonic prefix and would not display, so it is
        ' doubled to show one ampersand.
        If BI1.Text = "&" Then BI1.Text = "&&"
        T = Hex(M(54)) : TI2.Text = "&H" & IIf(T.Length = 1, "0" & T, T)
        BI2.Text = IIf(mRS232, HexToRS(TI2.Text), HexToKB(TI2.Text))
        If BI2.Text = "&" Then BI2.Text = "&&"
        T = Hex(M(55)) : TI3.Text = "&H" & IIf(T.Length = 1, "0" & T, T)
        BI3.Text = IIf(mRS232, HexToRS(TI3.Text), HexToKB(TI3.Text))
        If BI3.Text = "&" Then BI3.Text = "&&"
        T = Hex(M(46)) : TI4.Text = "&H" & IIf(T.Length = 1, "0" & T, T)
        BI4.Text = IIf(mRS232, HexToRS(TI4.Text), HexToKB(TI4.Text))
        If BI4.Text = "&" Then BI4.Text = "&&"
        T = Hex(M(60)) : TI5.Text = "&H" & IIf(T.Length = 1, "0" & T, T)
        BI5.Text = IIf(mRS232, HexToRS(TI5.Text), HexToKB(TI5.Text))
        If BI5.Text = "&" Then BI5.Text = "&&"
        T = Hex(M(61)) : TI6.Text = "&H" & IIf(T.Length = 1, "0" & T, T)
        BI6.Text = IIf(mRS232, HexToRS(TI6.Text), HexToKB(TI6.Text))
        If BI6.Text = "&" Then BI6.Text = "&&"
        T = Hex(M(62)) : TI7.Text = "&H" & IIf(T.Length = 1, "0" & T, T)
        BI7.Text = IIf(mRS232, HexToRS(TI7.Text), HexToKB(TI7.Text))
        If BI7.Text = "&" Then BI7.Text = "&&"
        T = Hex(M(59)) : TI8.Text = "&H" & IIf(T.Length = 1, "0" & T, T)
        BI8.Text = IIf(mRS232, HexToRS(TI8.Text), HexToKB(TI8.Text))
        If BI8.Text = "&" Then BI8.Text = "&&"

    End Sub

    ''' <summary>
    ''' Sets or clears each flag bit from its check box. The masks &amp;H7F and &amp;HBF clear only
    ''' bit 7 or bit 6 and keep the rest of the byte.
    ''' </summary>
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        nModified = True

        If RD1.Checked = True Then
            M(4) = M(4) Or &H80
        Else
            M(4) = M(4) And &H7F
        End If

        If RD2.Checked = True Then
            M(4) = M(4) Or &H40
        Else
            M(4) = M(4) And &HBF
        End If

        If RD3.Checked = True Then
            M(32) = M(32) Or &H80
        Else
            M(32) = M(32) And &H7F
        End If

        MsgBox("Magnetic Card Data Format Setting O.K. ")
        nModified = True

    End Sub

    ''' <summary>
    ''' Stores exactly one of the seven codes. When none of RS1 to RS6 is checked, the Else branch
    ''' stores &amp;H20, which matches RS7.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        nModified = True

        If RS1.Checked = True Then
            M(63) = &H3F
        ElseIf RS2.Checked = True Then
            M(63) = &H1
        ElseIf RS3.Checked = True Then
            M(63) = &H2
        ElseIf RS4.Checked = True Then
            M(63) = &H4
        ElseIf RS5.Checked = True Then
            M(63) = &H8
        ElseIf RS6.Checked = True Then
            M(63) = &H10
        Else
            M(63) = &H20
        End If

        MsgBox("Magnetic Card Track Selection Setting O.K. ")
        nModified = True
    End Sub

    ''' <summary>
    ''' Copies TI1 to TI7 into M through a nested chain. An empty box stores 0 and skips every later
    ''' box up to TI7, so those bytes keep their old values; TI8 (M(59)) is written regardless. Val
    ''' reads the "&amp;H" prefix as hexadecimal, so "&amp;H3B" stores 59, and text Val cannot parse
    ''' stores 0.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        nModified = True

        If TI1.Text = "" Then
            M(53) = 0
        Else
            M(53) = Val(TI1.Text)
            If TI2.Text = "" Then
                M(54) = 0
            Else
                M(54) = Val(TI2.Text)
                If TI3.Text = "" Then
                    M(55) = 0
                Else
                    M(55) = Val(TI3.Text)
                    If TI4.Text = "" Then
                        M(46) = 0
                    Else
                        M(46) = Val(TI4.Text)
                        If TI5.Text = "" Then
                            M(60) = 0
                        Else
                            M(60) = Val(TI5.Text)
                            If TI6.Text = "" Then
                                M(61) = 0
                            Else
                                M(61) = Val(TI6.Text)
                                If TI7.Text = "" Then
                                    M(62) = 0
                                Else
                                    M(62) = Val(TI7.Text)
                                End If
                            End If
                        End If
                    End If
                End If
            End If
        End If

        M(59) = Val(TI8.Text)

        MsgBox("Magnetic Card ID Character Setting O.K. ")
        nModified = True

    End Sub

    ''' <summary>
    ''' Rebuilds M(32) from the selected order P (0 to 5) and keeps only bit 7, so bits 3 to 6 come
    ''' back cleared. For example, M(32) = &amp;H83 with RO5 checked gives P = 4 and stores
    ''' &amp;H84.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Dim P As Integer

        nModified = True

        P = 0
        If RO1.Checked = True Then
            P = 0
        ElseIf RO2.Checked = True Then
            P = 1
        ElseIf RO3.Checked = True Then
            P = 2
        ElseIf RO4.Checked = True Then
            P = 3
        ElseIf RO5.Checked = True Then
            P = 4
        Else
            P = 5
        End If
        M(32) = IIf((M(32) And &H80) = 0, P, P Or &H80)

        MsgBox("Magnetic Card Track Order Setting O.K. ")
        nModified = True

    End Sub

    ''' <summary>
    ''' After the user confirms, RO1 is checked first, so the chain below resolves to P = 0. M(32)
    ''' then keeps its bit 7 and gets order 0.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Dim P As Integer

        If MsgBox("Current data will be changed to factory default value. Are you sure ? ", MsgBoxStyle.YesNo, "New") = MsgBoxResult.Yes Then
            nModified = True

            RO1.Checked = True

            P = 0
            If RO1.Checked = True Then
                P = 0
            ElseIf RO2.Checked = True Then
                P = 1
            ElseIf RO3.Checked = True Then
                P = 2
            ElseIf RO4.Checked = True Then
                P = 3
            ElseIf RO5.Checked = True Then
                P = 4
            Else
                P = 5
            End If
            M(32) = IIf((M(32) And &H80) = 0, P, P Or &H80)

            nModified = True
        End If
    End Sub

    ''' <summary>
    ''' After confirmation RS1 is checked, so the chain stores &amp;H3F, the combined all-tracks
    ''' code.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If MsgBox("Current data will be changed to factory default value. Are you sure ? ", MsgBoxStyle.YesNo, "New") = MsgBoxResult.Yes Then
            nModified = True

            RS1.Checked = True

            If RS1.Checked = True Then
                M(63) = &H3F
            ElseIf RS2.Checked = True Then
                M(63) = &H1
            ElseIf RS3.Checked = True Then
                M(63) = &H2
            ElseIf RS4.Checked = True Then
                M(63) = &H4
            ElseIf RS5.Checked = True Then
                M(63) = &H8
            ElseIf RS6.Checked = True Then
                M(63) = &H10
            Else
                M(63) = &H20
            End If

            nModified = True
        End If
    End Sub

    ''' <summary>
    ''' Restores the default character codes in both the boxes and M in one step, without Button6.
    ''' The BI captions are set directly rather than through HexToRS or HexToKB, and the last four
    ''' codes are zero with an empty caption.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        If MsgBox("Current data will be changed to factory default value. Are you sure ? ", MsgBoxStyle.YesNo, "New") = MsgBoxResult.Yes Then
            nModified = True

            TI1.Text = "&H25" : BI1.Text = "%"
            TI2.Text = "&H3B" : BI2.Text = ";"
            TI3.Text = "&H3B" : BI3.Text = ";"
            TI4.Text = "&H3F" : BI4.Text = "?"
            TI5.Text = "&H00" : BI5.Text = ""
            TI6.Text = "&H00" : BI6.Text = ""
            TI7.Text = "&H00" : BI7.Text = ""
            TI8.Text = "&H00" : BI8.Text = ""

            ' Val parses the text just set: "&H25" becomes 37, "&H3B" becomes 59 and "&H3F"
            ' becomes 63.
            M(53) = Val(TI1.Text) : M(54) = Val(TI2.Text) : M(55) = Val(TI3.Text) : M(46) = Val(TI4.Text)
            M(60) = Val(TI5.Text) : M(61) = Val(TI6.Text) : M(62) = Val(TI7.Text)
            M(59) = Val(TI8.Text)

            nModified = True
        End If
    End Sub

    ''' <summary>
    ''' Unchecks all three flag boxes, then runs the same bit logic as Button8. Bits 7 and 6 of M(4)
    ''' and bit 7 of M(32) are cleared, while the other bits and the track order in M(32) stay as
    ''' they were.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        If MsgBox("Current data will be changed to factory default value. Are you sure ? ", MsgBoxStyle.YesNo, "New") = MsgBoxResult.Yes Then
            nModified = True

            RD1.Checked = False
            RD2.Checked = False
            RD3.Checked = False

            If RD1.Checked = True Then
                M(4) = M(4) Or &H80
            Else
                M(4) = M(4) And &H7F
            End If

            If RD2.Checked = True Then
                M(4) = M(4) Or &H40
            Else
                M(4) = M(4) And &HBF
            End If

            If RD3.Checked = True Then
                M(32) = M(32) Or &H80
            Else
                M(32) = M(32) And &H7F
            End If

            nModified = True
        End If
    End Sub

    ''' <summary>
    ''' mKeyA and mKeyB are emptied before the modal picker opens, so if the dialog leaves mKeyA
    ''' empty no control changes. mRS232 chooses sfrmASC or sfrmKB, the same test FormRefresh uses
    ''' to choose HexToRS or HexToKB. mKeyA is appended to "&amp;H" in the TI box and mKeyB becomes
    ''' the caption. Only the controls change here; M is written when Button6 is clicked.
    ''' </summary>
    Private Sub BI_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BI1.Click, BI2.Click, BI3.Click, BI4.Click, BI5.Click, BI6.Click, BI7.Click, BI8.Click
        If mRS232 = True Then
            mKeyA = ""
            mKeyB = ""
            sfrmASC.ShowDialog()
            If mKeyA.Length > 0 Then
                If mKeyB = "&" Then mKeyB = "&&"
                ' sender is typed Object, so sender.name is resolved late, at run time, and needs
                ' Option Strict Off. The control's Name picks which BI/TI pair is updated.
                Select Case sender.name
                    Case "BI1"
                        BI1.Text = mKeyB
                        TI1.Text = "&H" & mKeyA
                    Case "BI2"
                        BI2.Text = mKeyB
                        TI2.Text = "&H" & mKeyA
                    Case "BI3"
                        BI3.Text = mKeyB
                        TI3.Text = "&H" & mKeyA
                    Case "BI4"
                        BI4.Text = mKeyB
                        TI4.Text = "&H" & mKeyA
                    Case "BI5"
                        BI5.Text = mKeyB
                        TI5.Text = "&H" & mKeyA
                    Case "BI6"
                        BI6.Text = mKeyB
                        TI6.Text = "&H" & mKeyA
                    Case "BI7"
                        BI7.Text = mKeyB
                        TI7.Text = "&H" & mKeyA
                    Case "BI8"
                        BI8.Text = mKeyB
                        TI8.Text = "&H" & mKeyA
                End Select

            End If
        Else
            mKeyA = ""
            mKeyB = ""
            sfrmKB.ShowDialog()
            If mKeyA.Length > 0 Then
                If mKeyB = "&" Then mKeyB = "&&"
                Select Case sender.name
                    Case "BI1"
                        BI1.Text = mKeyB
                        TI1.Text = "&H" & mKeyA
                    Case "BI2"
                        BI2.Text = mKeyB
                        TI2.Text = "&H" & mKeyA
                    Case "BI3"
                        BI3.Text = mKeyB
                        TI3.Text = "&H" & mKeyA
                    Case "BI4"
                        BI4.Text = mKeyB
                        TI4.Text = "&H" & mKeyA
                    Case "BI5"
                        BI5.Text = mKeyB
                        TI5.Text = "&H" & mKeyA
                    Case "BI6"
                        BI6.Text = mKeyB
                        TI6.Text = "&H" & mKeyA
                    Case "BI7"
                        BI7.Text = mKeyB
                        TI7.Text = "&H" & mKeyA
                    Case "BI8"
                        BI8.Text = mKeyB
                        TI8.Text = "&H" & mKeyA
                End Select
            End If
        End If
    End Sub

    ''' <summary>
    ''' A right click clears the caption and sets the box to "0", which Val reads as 0, the same
    ''' value as "&amp;H00". Unlike an empty box, "0" does not stop the Button6 chain, so later
    ''' entries are still written. As in BI_Click, M is untouched until Button6.
    ''' </summary>
    Private Sub BI_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles BI1.MouseDown, BI2.MouseDown, BI3.MouseDown, BI4.MouseDown, BI5.MouseDown, BI6.MouseDown, BI7.MouseDown, BI8.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Right Then
            Select Case sender.name
                Case "BI1"
                    BI1.Text = ""
                    TI1.Text = "0"
                Case "BI2"
                    BI2.Text = ""
                    TI2.Text = "0"
                Case "BI3"
                    BI3.Text = ""
                    TI3.Text = "0"
                Case "BI4"
                    BI4.Text = ""
                    TI4.Text = "0"
                Case "BI5"
                    BI5.Text = ""
                    TI5.Text = "0"
                Case "BI6"
                    BI6.Text = ""
                    TI6.Text = "0"
                Case "BI7"
                    BI7.Text = ""
                    TI7.Text = "0"
                Case "BI8"
                    BI8.Text = ""
                    TI8.Text = "0"
            End Select
        End If
    End Sub
End Class
