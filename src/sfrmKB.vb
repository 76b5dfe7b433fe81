''' <summary>
''' An on-screen keyboard dialog that turns a clicked key into a hex code string in mKeyA, then runs
''' HexToKB on that string to set mKeyB before closing itself. Shift and Caps Lock are latched in
''' the shared flags mShift and mCaps and decide which character a key produces. Activated redraws
''' the Caps indicator and clears Shift, Alt and Ctrl each time the form is shown. Button1 opens
''' sfrmASC as a second picker and closes this form only if that dialog leaves mKeyB non-empty.
''' </summary>
Public Class sfrmKB
#Region "Variables are defined in MainModule of VB"
#Region "Screen Form Privates"

    ''' <summary>
    ''' Shows the Caps Lock indicator by hiding _Shape1_0 and showing _Shape1_1; CapsOFF does the
    ''' reverse, so exactly one of the two shapes is visible.
    ''' </summary>
    Private Sub CapsON()
        Me._Shape1_0.Visible = False
        Me._Shape1_1.Visible = True
    End Sub
    '*****************************************************************************************
    '*****************************************************************************************
    Private Sub CapsOFF()
        Me._Shape1_0.Visible = True
        Me._Shape1_1.Visible = False
    End Sub

    ''' <summary>
    ''' One handler serves every key button and picks the key by the sender's control name, so a new
    ''' key needs both a Handles entry and a Case here, or its click does nothing.
    ''' </summary>
    Private Sub _CKeyClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _CKey_0.Click, _CKey_37.Click, _CKey_36.Click, _CKey_35.Click, _CKey_34.Click, _CKey_33.Click, _CKey_32.Click, _CKey_31.Click, _CKey_30.Click, _CKey_29.Click, _CKey_28.Click, _CKey_38.Click, _CKey_39.Click, _CKey_40.Click, _CKey_24.Click, _CKey_25.Click, _CKey_26.Click, _CKey_27.Click, _CKey_23.Click, _CKey_22.Click, _CKey_21.Click, _CKey_20.Click, _CKey_19.Click, _CKey_18.Click, _CKey_17.Click, _CKey_16.Click, _CKey_15.Click, _CKey_14.Click, _CKey_13.Click, _CKey_12.Click, _CKey_11.Click, _CKey_10.Click, _CKey_9.Click, _CKey_8.Click, _CKey_7.Click, _CKey_6.Click, _CKey_5.Click, _CKey_4.Click, _CKey_3.Click, _CKey_2.Click, _CKey_1.Click, _CKey_71.Click, _CKey_70.Click, _CKey_69.Click, _CKey_68.Click, _CKey_67.Click, _CKey_66.Click, _CKey_65.Click, _CKey_64.Click, _CKey_63.Click, _CKey_62.Click, _CKey_53.Click, _CKey_52.Click, _CKey_51.Click, _CKey_50.Click, _CKey_49.Click, _CKey_48.Click, _CKey_47.Click, _CKey_46.Click, _CKey_45.Click, _CKey_44.Click, _CKey_43.Click, _CKey_42.Click, _CKey_41.Click, _CKey_61.Click, _CKey_60.Click, _CKey_59.Click, _CKey_58.Click, _CKey_57.Click, _CKey_56.Click, _CKey_55.Click, _CKey_54.Click, _CKey_80.Click, _CKey_79.Click, _CKey_78.Click, _CKey_77.Click, _CKey_76.Click, _CKey_75.Click, _CKey_74.Click, _CKey_73.Click, _CKey_72.Click
        ' Stays True for keys that produce a code, which close the form; only Caps Lock, Shift and
        ' keys 66, 67, 69 and 70 set it False so the keyboard stays open.
        Dim CloseForm As Boolean = True
        ' Prefixing mKeyA with this makes a hex literal string for HexToKB, e.g. "Q" gives Asc 81,
        ' Hex "51", and "&H51" is passed on.
        Const HexPrefix = "&H"
        Select Case sender.name
            Case "_CKey_0"
                ' Hex returns uppercase digits without padding, so Escape yields "1B".
                mKeyA = Hex(27)     'Escape
            Case "_CKey_1"
                ' Function keys use their own number as the code, so F10 gives Hex(10) = "A" and
                ' F12 gives "C".
                mKeyA = Hex(1)      'F1
            Case "_CKey_2"
                mKeyA = Hex(2)      'F2
            Case "_CKey_3"
                mKeyA = Hex(3)      'F3
            Case "_CKey_4"
                mKeyA = Hex(4)      'F4
            Case "_CKey_5"
                mKeyA = Hex(5)      'F5
            Case "_CKey_6"
                mKeyA = Hex(6)      'F6
            Case "_CKey_7"
                mKeyA = Hex(7)      'F7
            Case "_CKey_8"
                mKeyA = Hex(8)      'F8
            Case "_CKey_9"
                mKeyA = Hex(9)      'F9
            Case "_CKey_10"
                mKeyA = Hex(10)     'F10
            Case "_CKey_11"
                mKeyA = Hex(11)     'F11
            Case "_CKey_12"
                mKeyA = Hex(12)     'F12
            Case "_CKey_13"
                ' Symbol and digit keys depend only on mShift, not on Caps Lock; unshifted "1"
                ' gives Asc 49 and code "31".
                mKeyB = IIf(mShift, "~", "`")
                mKeyA = Hex(Asc(mKeyB))
            Case "_CKey_14"
                mKeyB = IIf(mShift, "!", "1")
                mKeyA = Hex(Asc(mKeyB))
            Case "_CKey_15"
                mKeyB = IIf(mShift, "@", "2")
                mKeyA = Hex(Asc(mKeyB))
            Case "_CKey_16"
                mKeyB = IIf(mShift, "#", "3")
                mKeyA = Hex(Asc(mKeyB))
            Case "_CKey_17"
                mKeyB = IIf(mShift, "$", "4")
                mKeyA = Hex(Asc(mKeyB))
            Case "_CKey_18"
                mKeyB = IIf(mShift, "%", "5")
                mKeyA = Hex(Asc(mKeyB))
            Case "_CKey_19"
                mKeyB = IIf(mShift, "^", "6")
                mKeyA = Hex(Asc(mKeyB))
            Case "_CKey_20"
                mKeyB = IIf(mShift, "&", "7")
                mKeyA = Hex(Asc(mKeyB))
            Case "_CKey_21"
                mKeyB = IIf(mShift, "*", "8")
                mKeyA = Hex(Asc(mKeyB))
            Case "_CKey_22"
                mKeyB = IIf(mShift, "(", "9")
                mKeyA = Hex(Asc(mKeyB))
            Case "_CKey_23"
                mKeyB = IIf(mShift, ")", "0")
                mKeyA = Hex(Asc(mKeyB))
            Case "_CKey_24"
                mKeyB = IIf(mShift, "_", "-")
                mKeyA = Hex(Asc(mKeyB))
            Case "_CKey_25"
                mKeyB = IIf(mShift, "+", "=")
                mKeyA = Hex(Asc(mKeyB))
            Case "_CKey_26"
                ' A literal two-digit hex string, read as &H0F, which is 15.
                mKeyA = "0F"        'Backspace
            Case "_CKey_27"
                ' This key gives no character; Shift only switches between the two fixed codes.
                mKeyA = IIf(mShift, "1C", "E")
            Case "_CKey_28"
                ' And binds tighter than Or, so this picks the capital letter when exactly one of
                ' Caps and Shift is on; with both on, "q" is produced, as on a physical keyboard.
                mKeyB = IIf(mCaps And Not mShift Or mShift And Not mCaps, "Q", "q")
                mKeyA = Hex(Asc(mKeyB))
            Case "_CKey_29"
                mKeyB = IIf(mCaps And Not mShift Or mShift And Not mCaps, "W", "w")
                mKeyA = Hex(Asc(mKeyB))
            Case "_CKey_30"
                mKeyB = IIf(mCaps And Not mShift Or mShift And Not mCaps, "E", "e")
                mKeyA = Hex(Asc(mKeyB))
            Case "_CKey_31"
                mKeyB = IIf(mCaps And Not mShift Or mShift And Not mCaps, "R", "r")
                mKeyA = Hex(Asc(mKeyB))
            Case "_CKey_32"
                mKeyB = IIf(mCaps And Not mShift Or mShift And Not mCaps, "T", "t")
                mKeyA = Hex(Asc(mKeyB))
            Case "_CKey_33"
                mKeyB = IIf(mCaps And Not mShift Or mShift And Not mCaps, "Y", "y")
                mKeyA = Hex(Asc(mKeyB))
            Case "_CKey_34"
                mKeyB = IIf(mCaps And Not mShift Or mShift And Not mCaps, "U", "u")
                mKeyA = Hex(Asc(mKeyB))
            Case "_CKey_35"
                mKeyB = IIf(mCaps And Not mShift Or mShift And Not mCaps, "I", "i")
                mKeyA = Hex(Asc(mKeyB))
            Case "_CKey_36"
                mKeyB = IIf(mCaps And Not mShift Or mShift And Not mCaps, "O", "o")
                mKeyA = Hex(Asc(mKeyB))
            Case "_CKey_37"
                mKeyB = IIf(mCaps And Not mShift Or mShift And Not mCaps, "P", "p")
                mKeyA = Hex(Asc(mKeyB))
            Case "_CKey_38"
                mKeyB = IIf(mShift, "{", "[")
                mKeyA = Hex(Asc(mKeyB))
            Case "_CKey_39"
                mKeyB = IIf(mShift, "}", "]")
                mKeyA = Hex(Asc(mKeyB))
            Case "_CKey_40"
                mKeyB = IIf(mShift, "|", "\")
                mKeyA = Hex(Asc(mKeyB))
            Case "_CKey_41"
                ' In a single-line If the statements after Then run up to Else, so this toggles
                ' mCaps and redraws its indicator together; the form stays open so typing can
                ' continue.
                If mCaps Then mCaps = False : CapsOFF() Else mCaps = True : CapsON()
                CloseForm = False
            Case "_CKey_42"
                mKeyB = IIf(mCaps And Not mShift Or mShift And Not mCaps, "A", "a")
                mKeyA = Hex(Asc(mKeyB))
            Case "_CKey_43"
                mKeyB = IIf(mCaps And Not mShift Or mShift And Not mCaps, "S", "s")
                mKeyA = Hex(Asc(mKeyB))
            Case "_CKey_44"
                mKeyB = IIf(mCaps And Not mShift Or mShift And Not mCaps, "D", "d")
                mKeyA = Hex(Asc(mKeyB))
            Case "_CKey_45"
                mKeyB = IIf(mCaps And Not mShift Or mShift And Not mCaps, "F", "f")
                mKeyA = Hex(Asc(mKeyB))
            Case "_CKey_46"
                mKeyB = IIf(mCaps And Not mShift Or mShift And Not mCaps, "G", "g")
                mKeyA = Hex(Asc(mKeyB))
            Case "_CKey_47"
                mKeyB = IIf(mCaps And Not mShift Or mShift And Not mCaps, "H", "h")
                mKeyA = Hex(Asc(mKeyB))
            Case "_CKey_48"
                mKeyB = IIf(mCaps And Not mShift Or mShift And Not mCaps, "J", "j")
                mKeyA = Hex(Asc(mKeyB))
            Case "_CKey_49"
                mKeyB = IIf(mCaps And Not mShift Or mShift And Not mCaps, "K", "k")
                mKeyA = Hex(Asc(mKeyB))
            Case "_CKey_50"
                mKeyB = IIf(mCaps And Not mShift Or mShift And Not mCaps, "L", "l")
                mKeyA = Hex(Asc(mKeyB))
            Case "_CKey_51"
                mKeyB = IIf(mShift, ":", ";")
                mKeyA = Hex(Asc(mKeyB))
            Case "_CKey_52"
                mKeyB = IIf(mShift, """", "'")
                mKeyA = Hex(Asc(mKeyB))
            Case "_CKey_53"
                ' Hex(13) gives "D", so the code passed on is "&HD"; mKeyB is set again from it
                ' below.
                mKeyB = "CR"       'Carriage Return
                mKeyA = Hex(13)
            Case "_CKey_54", "_CKey_65"
                ' Both Shift keys share one latch and are recoloured from the state before the
                ' flip, so MistyRose marks Shift as active once mShift becomes True.
                If Not mShift Then _CKey_54.BackColor = Color.MistyRose : _CKey_65.BackColor = Color.MistyRose Else _CKey_54.BackColor = Color.WhiteSmoke : _CKey_65.BackColor = Color.WhiteSmoke
                mShift = Not mShift
                CloseForm = False
            Case "_CKey_55"
                mKeyB = IIf(mCaps And Not mShift Or mShift And Not mCaps, "Z", "z")
                mKeyA = Hex(Asc(mKeyB))
            Case "_CKey_56"
                mKeyB = IIf(mCaps And Not mShift Or mShift And Not mCaps, "X", "x")
                mKeyA = Hex(Asc(mKeyB))
            Case "_CKey_57"
                mKeyB = IIf(mCaps And Not mShift Or mShift And Not mCaps, "C", "c")
                mKeyA = Hex(Asc(mKeyB))
            Case "_CKey_58"
                mKeyB = IIf(mCaps And Not mShift Or mShift And Not mCaps, "V", "v")
                mKeyA = Hex(Asc(mKeyB))
            Case "_CKey_59"
                mKeyB = IIf(mCaps And Not mShift Or mShift And Not mCaps, "B", "b")
                mKeyA = Hex(Asc(mKeyB))
            Case "_CKey_60"
                mKeyB = IIf(mCaps And Not mShift Or mShift And Not mCaps, "N", "n")
                mKeyA = Hex(Asc(mKeyB))
            Case "_CKey_61"
                mKeyB = IIf(mCaps And Not mShift Or mShift And Not mCaps, "M", "m")
                mKeyA = Hex(Asc(mKeyB))
            Case "_CKey_62"
                mKeyB = IIf(mShift, "<", ",")
                mKeyA = Hex(Asc(mKeyB))
            Case "_CKey_63"
                mKeyB = IIf(mShift, ">", ".")
                mKeyA = Hex(Asc(mKeyB))
            Case "_CKey_64"
                mKeyB = IIf(mShift, "?", "/")
                mKeyA = Hex(Asc(mKeyB))
            ' These keys are accepted but only keep the form open, with no new code chosen.
            Case "_CKey_66", "_CKey_67", "_CKey_69", "_CKey_70"
                CloseForm = False
            Case "_CKey_68"
                ' The space bar gives code "20".
                mKeyA = Hex(32)     'Space bar
            Case "_CKey_71"
                ' Navigation keys use fixed codes "10" to "19", which are read as hex, so "10"
                ' becomes &H10, or 16.
                mKeyA = "18"        '<ins>
            Case "_CKey_72"
                mKeyA = "14"        '<home>
            Case "_CKey_73"
                mKeyA = "16"        '<pgup>
            Case "_CKey_74"
                mKeyA = "19"        '<del>
            Case "_CKey_75"
                mKeyA = "15"        '<end>
            Case "_CKey_76"
                mKeyA = "17"        '<pgdn>
            Case "_CKey_77"
                mKeyA = "10"        '<up>
            Case "_CKey_78"
                mKeyA = "12"        '<left>
            Case "_CKey_79"
                mKeyA = "11"        '<down>
            Case "_CKey_80"
                mKeyA = "13"        '<right>
        End Select
        ' Runs for every key, including those that keep the form open, so mKeyB is always
        ' recomputed from the current mKeyA.
        mKeyB = HexToKB(HexPrefix & mKeyA)
        ' A latched Shift is not cleared here; Activated clears it the next time the form is
        ' shown.
        If CloseForm Then Me.Close()
    End Sub

    ''' <summary>
    ''' Clears both results first so that a non-empty mKeyB afterwards must come from sfrmASC; if it
    ''' is still empty, this keyboard stays open.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        mKeyA = ""
        mKeyB = ""
        sfrmASC.ShowDialog()
        If mKeyB <> "" Then
            Me.Close()
        End If
    End Sub

#End Region

    ''' <summary>
    ''' Activated runs each time the form gains focus, not only on first load, so Caps Lock persists
    ''' between uses while Shift, Alt and Ctrl start off every time.
    ''' </summary>
    Private Sub sfrmKB_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        If mCaps Then CapsON() Else CapsOFF()
        mShift = False
        mAlt = False
        mCtrl = False
        ' mShift was just set False, so this paints both Shift keys WhiteSmoke to match the
        ' cleared latch.
        If mShift Then _CKey_54.BackColor = Color.MistyRose : _CKey_65.BackColor = Color.MistyRose Else _CKey_54.BackColor = Color.WhiteSmoke : _CKey_65.BackColor = Color.WhiteSmoke
        ' Button1 is shown only when the And of M(52) and M(64) is greater than zero; the
        ' expression is checked again on each activation.
        Button1.Visible = (M(52) And M(64)) > 0
    End Sub
#End Region
End Class
