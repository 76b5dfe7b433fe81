''' <summary>
''' Shows and edits twenty byte values held in slots 80–89 (preamble, left column of ET/EB controls)
''' and 91–100 (postamble, TT/BT controls) of M. Each entry has a text control with the "&amp;H" hex
''' value and a caption control with the character for that value. The caption comes from HexToRS or
''' HexToKB, chosen by mRS232. Click handlers pick a character through sfrmASC or sfrmKB, and
''' right-click clears an entry, but both only change the form's text. Nothing reaches M until
''' Button1 parses every text back with Val, while Button2 writes zeros straight into M.
''' </summary>
Public Class sfrmAmble
    Private Sub sfrmAmble_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Takes the size of frmMenu.Panel2 before the first refresh, so the controls are filled in
        ' at their final size.
        Me.Size = frmMenu.Panel2.Size
        FormRefresh()
    End Sub

    ''' <summary>
    ''' Rebuilds every text and caption from the current values in M. It is the only path from
    ''' stored values to the form, so it runs on load and after a factory reset. Each pair follows
    ''' the same pattern: Hex gives uppercase digits without padding, so M(80)=13 gives "&amp;HD"
    ''' and M(80)=0 gives "&amp;H0". That string then goes through the converter for the current
    ''' mode.
    ''' </summary>
    Private Sub FormRefresh()
        ET1.Text = "&H" & Hex(M(80))
        ' IIf evaluates both of its branches, so HexToRS and HexToKB both run on every entry and
        ' only the chosen result is kept.
        EB1.Text = IIf(mRS232, HexToRS(ET1.Text), HexToKB(ET1.Text))
        ' Windows Forms text treats a single "&" as a mnemonic marker and would not display it, so
        ' a lone ampersand is doubled to show literally. The same check follows every caption
        ' below.
        If EB1.Text = "&" Then EB1.Text = "&&"
        ' Postamble slots start at 91, so entry N of this column reads M(90+N) while entry N of
        ' the preamble column reads M(79+N). Slot 90 is never read or written here.
        TT1.Text = "&H" & Hex(M(91))
        BT1.Text = IIf(mRS232, HexToRS(TT1.Text), HexToKB(TT1.Text))
        If BT1.Text = "&" Then BT1.Text = "&&"

        ET2.Text = "&H" & Hex(M(81))
        EB2.Text = IIf(mRS232, HexToRS(ET2.Text), HexToKB(ET2.Text))
        If EB2.Text = "&" Then EB2.Text = "&&"
        TT2.Text = "&H" & Hex(M(92))
        BT2.Text = IIf(mRS232, HexToRS(TT2.Text), HexToKB(TT2.Text))
        If BT2.Text = "&" Then BT2.Text = "&&"

        ET3.Text = "&H" & Hex(M(82))
        EB3.Text = IIf(mRS232, HexToRS(ET3.Text), HexToKB(ET3.Text))
        If EB3.Text = "&" Then EB3.Text = "&&"
        TT3.Text = "&H" & Hex(M(93))
        BT3.Text = IIf(mRS232, HexToRS(TT3.Text), HexToKB(TT3.Text))
        If BT3.Text = "&" Then BT3.Text = "&&"

        ET4.Text = "&H" & Hex(M(83))
        EB4.Text = IIf(mRS232, HexToRS(ET4.Text), HexToKB(ET4.Text))
        If EB4.Text = "&" Then EB4.Text = "&&"
        TT4.Text = "&H" & Hex(M(94))
        BT4.Text = IIf(mRS232, HexToRS(TT4.Text), HexToKB(TT4.Text))
        If BT4.Text = "&" Then BT4.Text = "&&"

        ET5.Text = "&H" & Hex(M(84))
        EB5.Text = IIf(mRS232, HexToRS(ET5.Text), HexToKB(ET5.Text))
        If EB5.Text = "&" Then EB5.Text = "&&"
        TT5.Text = "&H" & Hex(M(95))
        BT5.Text = IIf(mRS232, HexToRS(TT5.Text), HexToKB(TT5.Text))
        If BT5.Text = "&" Then BT5.Text = "&&"

        ET6.Text = "&H" & Hex(M(85))
        EB6.Text = IIf(mRS232, HexToRS(ET6.Text), HexToKB(ET6.Text))
        If EB6.Text = "&" Then EB6.Text = "&&"
        TT6.Text = "&H" & Hex(M(96))
        BT6.Text = IIf(mRS232, HexToRS(TT6.Text), HexToKB(TT6.Text))
        If BT6.Text = "&" Then BT6.Text = "&&"

        ET7.Text = "&H" & Hex(M(86))
        EB7.Text = IIf(mRS232, HexToRS(ET7.Text), HexToKB(ET7.Text))
        If EB7.Text = "&" Then EB7.Text = "&&"
        TT7.Text = "&H" & Hex(M(97))
        BT7.Text = IIf(mRS232, HexToRS(TT7.Text), HexToKB(TT7.Text))
        If BT7.Text = "&" Then BT7.Text = "&&"

        ET8.Text = "&H" & Hex(M(87))
        EB8.Text = IIf(mRS232, HexToRS(ET8.Text), HexToKB(ET8.Text))
        If EB8.Text = "&" Then EB8.Text = "&&"
        TT8.Text = "&H" & Hex(M(98))
        BT8.Text = IIf(mRS232, HexToRS(TT8.Text), HexToKB(TT8.Text))
        If BT8.Text = "&" Then BT8.Text = "&&"

        ET9.Text = "&H" & Hex(M(88))
        EB9.Text = IIf(mRS232, HexToRS(ET9.Text), HexToKB(ET9.Text))
        If EB9.Text = "&" Then EB9.Text = "&&"
        TT9.Text = "&H" & Hex(M(99))
        BT9.Text = IIf(mRS232, HexToRS(TT9.Text), HexToKB(TT9.Text))
        If BT9.Text = "&" Then BT9.Text = "&&"

        ETA.Text = "&H" & Hex(M(89))
        EBA.Text = IIf(mRS232, HexToRS(ETA.Text), HexToKB(ETA.Text))
        If EBA.Text = "&" Then EBA.Text = "&&"
        TTA.Text = "&H" & Hex(M(100))
        BTA.Text = IIf(mRS232, HexToRS(TTA.Text), HexToKB(TTA.Text))
        If BTA.Text = "&" Then BTA.Text = "&&"
    End Sub

    ''' <summary>
    ''' Factory reset, only after the user answers Yes. nModified is set before anything changes, so
    ''' the reset counts as a modification even though Button1 is never pressed.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If MsgBox("Current data will be changed to factory default value. Are you sure ? ", MsgBoxStyle.YesNo, "New") = MsgBoxResult.Yes Then
            nModified = True
            ' Each slot is zeroed directly in M, unlike the click handlers, which only change
            ' text. The "&H00" and "NUL"/empty captions set here are placeholders that FormRefresh
            ' overwrites at the end.
            M(80) = 0 : ET1.Text = "&H00"
            EB1.Text = IIf(mRS232, "NUL", "")
            M(81) = 0 : ET2.Text = "&H00"
            EB2.Text = IIf(mRS232, "NUL", "")
            M(82) = 0 : ET3.Text = "&H00"
            EB3.Text = IIf(mRS232, "NUL", "")
            M(83) = 0 : ET4.Text = "&H00"
            EB4.Text = IIf(mRS232, "NUL", "")
            M(84) = 0 : ET5.Text = "&H00"
            EB5.Text = IIf(mRS232, "NUL", "")
            M(85) = 0 : ET6.Text = "&H00"
            EB6.Text = IIf(mRS232, "NUL", "")
            M(86) = 0 : ET7.Text = "&H00"
            EB7.Text = IIf(mRS232, "NUL", "")
            M(87) = 0 : ET8.Text = "&H00"
            EB8.Text = IIf(mRS232, "NUL", "")
            M(88) = 0 : ET9.Text = "&H00"
            EB9.Text = IIf(mRS232, "NUL", "")
            M(89) = 0 : ETA.Text = "&H00"
            EBA.Text = IIf(mRS232, "NUL", "")

            ' Same reset for the postamble slots 91–100. Slot 90 is skipped, matching FormRefresh.
            M(91) = 0 : TT1.Text = "&H00"
            BT1.Text = IIf(mRS232, "NUL", "")
            M(92) = 0 : TT2.Text = "&H00"
            BT2.Text = IIf(mRS232, "NUL", "")
            M(93) = 0 : TT3.Text = "&H00"
            BT3.Text = IIf(mRS232, "NUL", "")
            M(94) = 0 : TT4.Text = "&H00"
            BT4.Text = IIf(mRS232, "NUL", "")
            M(95) = 0 : TT5.Text = "&H00"
            BT5.Text = IIf(mRS232, "NUL", "")
            M(96) = 0 : TT6.Text = "&H00"
            BT6.Text = IIf(mRS232, "NUL", "")
            M(97) = 0 : TT7.Text = "&H00"
            BT7.Text = IIf(mRS232, "NUL", "")
            M(98) = 0 : TT8.Text = "&H00"
            BT8.Text = IIf(mRS232, "NUL", "")
            M(99) = 0 : TT9.Text = "&H00"
            BT9.Text = IIf(mRS232, "NUL", "")
            M(100) = 0 : TTA.Text = "&H00"
            BTA.Text = IIf(mRS232, "NUL", "")

            ' Re-derives all twenty texts from the zeroed slots, so each value text ends as "&H0"
            ' and each caption as whatever the converter returns for it.
            FormRefresh()
        End If
    End Sub

    ''' <summary>
    ''' One handler serves all ten preamble caption controls and finds the clicked one by its Name.
    ''' Names outside EB1–EB9 and EBA match no Case and change nothing.
    ''' </summary>
    Private Sub EB_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles EB1.Click, EB2.Click, EB3.Click, EB4.Click, EB5.Click, EB6.Click, EB7.Click, EB8.Click, EB9.Click, EBA.Click
        ' Both shared results are cleared before the dialog opens, so a dialog closed without a
        ' choice leaves mKeyB empty. Without this, the previous pick would be applied again.
        mKeyB = "" : mKeyA = ""
        ' The modal dialog blocks until closed. The RS232 setting decides whether the ASCII picker
        ' or the keyboard picker fills mKeyA and mKeyB.
        If mRS232 Then sfrmASC.ShowDialog() Else sfrmKB.ShowDialog()
        ' mKeyB is the character shown on the button and mKeyA is its hex digits.
        If mKeyB = "" Then
            Exit Sub
        Else
            ' sender is Object, so sender.name is late-bound. Only the form's text changes here;
            ' for example, mKeyA "41" makes ET1 read "&H41", and M(80) stays as it was until
            ' Button1 runs.
            Select Case sender.name
                Case "EB1"
                    EB1.Text = IIf(mKeyB = "&", "&&", mKeyB)
                    ET1.Text = "&H" & mKeyA
                Case "EB2"
                    EB2.Text = IIf(mKeyB = "&", "&&", mKeyB)
                    ET2.Text = "&H" & mKeyA
                Case "EB3"
                    EB3.Text = IIf(mKeyB = "&", "&&", mKeyB)
                    ET3.Text = "&H" & mKeyA
                Case "EB4"
                    EB4.Text = IIf(mKeyB = "&", "&&", mKeyB)
                    ET4.Text = "&H" & mKeyA
                Case "EB5"
                    EB5.Text = IIf(mKeyB = "&", "&&", mKeyB)
                    ET5.Text = "&H" & mKeyA
                Case "EB6"
                    EB6.Text = IIf(mKeyB = "&", "&&", mKeyB)
                    ET6.Text = "&H" & mKeyA
                Case "EB7"
                    EB7.Text = IIf(mKeyB = "&", "&&", mKeyB)
                    ET7.Text = "&H" & mKeyA
                Case "EB8"
                    EB8.Text = IIf(mKeyB = "&", "&&", mKeyB)
                    ET8.Text = "&H" & mKeyA
                Case "EB9"
                    EB9.Text = IIf(mKeyB = "&", "&&", mKeyB)
                    ET9.Text = "&H" & mKeyA
                Case "EBA"
                    EBA.Text = IIf(mKeyB = "&", "&&", mKeyB)
                    ETA.Text = "&H" & mKeyA
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Mirror of EB_Click for the postamble column: a pick updates a BT caption and its TT text,
    ''' and M(91)–M(100) change only through Button1.
    ''' </summary>
    Private Sub BT_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BT1.Click, BT2.Click, BT3.Click, BT4.Click, BT5.Click, BT6.Click, BT7.Click, BT8.Click, BT9.Click, BTA.Click
        mKeyB = "" : mKeyA = ""
        If mRS232 Then sfrmASC.ShowDialog() Else sfrmKB.ShowDialog()
        If mKeyB = "" Then
            Exit Sub
        Else
            ' A caption of "&" is doubled, as in FormRefresh, so the ampersand is visible on the
            ' control.
            Select Case sender.name
                Case "BT1"
                    BT1.Text = IIf(mKeyB = "&", "&&", mKeyB)
                    TT1.Text = "&H" & mKeyA
                Case "BT2"
                    BT2.Text = IIf(mKeyB = "&", "&&", mKeyB)
                    TT2.Text = "&H" & mKeyA
                Case "BT3"
                    BT3.Text = IIf(mKeyB = "&", "&&", mKeyB)
                    TT3.Text = "&H" & mKeyA
                Case "BT4"
                    BT4.Text = IIf(mKeyB = "&", "&&", mKeyB)
                    TT4.Text = "&H" & mKeyA
                Case "BT5"
                    BT5.Text = IIf(mKeyB = "&", "&&", mKeyB)
                    TT5.Text = "&H" & mKeyA
                Case "BT6"
                    BT6.Text = IIf(mKeyB = "&", "&&", mKeyB)
                    TT6.Text = "&H" & mKeyA
                Case "BT7"
                    BT7.Text = IIf(mKeyB = "&", "&&", mKeyB)
                    TT7.Text = "&H" & mKeyA
                Case "BT8"
                    BT8.Text = IIf(mKeyB = "&", "&&", mKeyB)
                    TT8.Text = "&H" & mKeyA
                Case "BT9"
                    BT9.Text = IIf(mKeyB = "&", "&&", mKeyB)
                    TT9.Text = "&H" & mKeyA
                Case "BTA"
                    BTA.Text = IIf(mKeyB = "&", "&&", mKeyB)
                    TTA.Text = "&H" & mKeyA
            End Select
        End If
    End Sub


    ''' <summary>
    ''' Commits all twenty texts into M. Val reads the "&amp;H" prefix as hex, so "&amp;H41" gives
    ''' 65, and the right-click text "0" gives 0. Text Val cannot parse yields 0 instead of raising
    ''' an error.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            ' If an assignment in this group throws, the slots assigned before it keep their new
            ' values. The message box then appears, and neither the postamble group nor nModified
            ' is reached.
            M(80) = Val(ET1.Text) : M(81) = Val(ET2.Text) : M(82) = Val(ET3.Text) : M(83) = Val(ET4.Text) : M(84) = Val(ET5.Text)
            M(85) = Val(ET6.Text) : M(86) = Val(ET7.Text) : M(87) = Val(ET8.Text) : M(88) = Val(ET9.Text) : M(89) = Val(ETA.Text)
        Catch
            MsgBox("Invalid Preamble string setting", MsgBoxStyle.Critical) : Exit Sub
        End Try
        ' The postamble group runs only after every preamble slot was stored. A failure here
        ' leaves M(80)–M(89) already updated but skips setting nModified.
        Try
            M(91) = Val(TT1.Text) : M(92) = Val(TT2.Text) : M(93) = Val(TT3.Text) : M(94) = Val(TT4.Text) : M(95) = Val(TT5.Text)
            M(96) = Val(TT6.Text) : M(97) = Val(TT7.Text) : M(98) = Val(TT8.Text) : M(99) = Val(TT9.Text) : M(100) = Val(TTA.Text)
        Catch
            MsgBox("Invalid Postamble string setting", MsgBoxStyle.Critical) : Exit Sub
        End Try
        MsgBox("Preamble & Postamble setting O.K.")
        ' Set only after both groups finish, so a partial failure above does not set this flag.
        nModified = True
    End Sub

    ''' <summary>
    ''' A right-click clears one preamble entry on the form only. The caption becomes "NUL" in RS232
    ''' mode and empty otherwise, and the value text becomes "0", which Val later reads as 0 just
    ''' like "&amp;H00".
    ''' </summary>
    Private Sub EB_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles EBA.MouseDown, EB9.MouseDown, EB8.MouseDown, EB7.MouseDown, EB6.MouseDown, EB5.MouseDown, EB4.MouseDown, EB3.MouseDown, EB2.MouseDown, EB1.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Right Then
            Select Case sender.name
                Case "EB1"
                    EB1.Text = IIf(mRS232, "NUL", "") : ET1.Text = "0"
                Case "EB2"
                    EB2.Text = IIf(mRS232, "NUL", "") : ET2.Text = "0"
                Case "EB3"
                    EB3.Text = IIf(mRS232, "NUL", "") : ET3.Text = "0"
                Case "EB4"
                    EB4.Text = IIf(mRS232, "NUL", "") : ET4.Text = "0"
                Case "EB5"
                    EB5.Text = IIf(mRS232, "NUL", "") : ET5.Text = "0"
                Case "EB6"
                    EB6.Text = IIf(mRS232, "NUL", "") : ET6.Text = "0"
                Case "EB7"
                    EB7.Text = IIf(mRS232, "NUL", "") : ET7.Text = "0"
                Case "EB8"
                    EB8.Text = IIf(mRS232, "NUL", "") : ET8.Text = "0"
                Case "EB9"
                    EB9.Text = IIf(mRS232, "NUL", "") : ET9.Text = "0"
                Case "EBA"
                    EBA.Text = IIf(mRS232, "NUL", "") : ETA.Text = "0"
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Same right-click clear for the postamble column. M(91)–M(100) keep their values until
    ''' Button1 commits the "0" texts.
    ''' </summary>
    Private Sub BT_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles BTA.MouseDown, BT9.MouseDown, BT8.MouseDown, BT7.MouseDown, BT6.MouseDown, BT5.MouseDown, BT4.MouseDown, BT3.MouseDown, BT2.MouseDown, BT1.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Right Then
            Select Case sender.name
                Case "BT1"
                    BT1.Text = IIf(mRS232, "NUL", "") : TT1.Text = "0"
                Case "BT2"
                    BT2.Text = IIf(mRS232, "NUL", "") : TT2.Text = "0"
                Case "BT3"
                    BT3.Text = IIf(mRS232, "NUL", "") : TT3.Text = "0"
                Case "BT4"
                    BT4.Text = IIf(mRS232, "NUL", "") : TT4.Text = "0"
                Case "BT5"
                    BT5.Text = IIf(mRS232, "NUL", "") : TT5.Text = "0"
                Case "BT6"
                    BT6.Text = IIf(mRS232, "NUL", "") : TT6.Text = "0"
                Case "BT7"
                    BT7.Text = IIf(mRS232, "NUL", "") : TT7.Text = "0"
                Case "BT8"
                    BT8.Text = IIf(mRS232, "NUL", "") : TT8.Text = "0"
                Case "BT9"
                    BT9.Text = IIf(mRS232, "NUL", "") : TT9.Text = "0"
                Case "BTA"
                    BTA.Text = IIf(mRS232, "NUL", "") : TTA.Text = "0"
            End Select
        End If
    End Sub

End Class
