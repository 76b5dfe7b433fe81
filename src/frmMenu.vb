' Main window of the settings editor: on load it records whether Windows reports a 64-bit system,
' builds an Outlook-style bar with File, Interface, Setting and Transmit bands, and loads factory
' defaults. File icons reset, open, save or leave, keeping the shared nModified flag in step, and
' the other icons each dock one settings sub-form inside Panel2. The shared mC code names the
' sub-form shown, and each handler calls CloseFRM before showing its own form and recording its
' code. Closing the window and the Exit icon both offer to save unsaved changes, by separate
' paths.
Imports ClassOutlookBarLibrary
Imports Microsoft.Win32

Public Class frmMenu

    Private outlookBar As OutlookBar = New OutlookBar

    ''' <summary>
    ''' Prompts only when there are unsaved changes. The form closes on No, or on Yes once the
    ''' save has succeeded; Cancel, a cancelled file dialog or a failed save keep it open.
    ''' </summary>
    Private Sub frmMenu_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Dim mAnswer As MsgBoxResult
        If nModified Then
            'Save current ?
            mAnswer = MsgBox("Do you want to save your setting ?(Y/N) ", MsgBoxStyle.YesNoCancel + MsgBoxStyle.Information)
            ' Cancel is set first, so every early Exit Sub leaves the form open; only a successful
            ' save clears it again.
            e.Cancel = (mAnswer <> MsgBoxResult.No)
            If mAnswer = MsgBoxResult.Yes Then
                'Save to current file
                SaveFileDialog1.Filter = "MSR Data Files(*.msr)|*.msr"
                If SaveFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
                    If SaveFileDialog1.FileName = "" Then
                        Exit Sub
                    Else
                        If SaveCurrentVal(SaveFileDialog1.FileName) Then
                            MsgBox("O.K. ", MsgBoxStyle.OkOnly, "Save")
                            nModified = False
                            e.Cancel = False
                        Else
                            MsgBox("Data not saved ! ", MsgBoxStyle.Critical, "Save")
                        End If
                    End If
                Else
                    Exit Sub
                End If
            End If
        End If
    End Sub

    Private Sub frmMenu_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Dim mTemp As String
        Dim objWMIService, objInstance, objInstances As Object

        Dim panel1 As IconPanel
        Dim panel2 As IconPanel
        Dim panel3 As IconPanel
        Dim panel4 As IconPanel

        ' x32 is the fallback when WMI yields no instance, and only the first Win32_ComputerSystem
        ' instance is read. SystemType needs at least three characters or Substring throws, and
        ' this code only ever sets mX64 to True, never False.
        mTemp = "x32"
        objWMIService = GetObject("winmgmts:")
        objInstances = objWMIService.InstancesOf("Win32_ComputerSystem")
        For Each objInstance In objInstances
            mTemp = objInstance.SystemType
            Exit For
        Next
        If mTemp.Substring(0, 3) = "x64" Then mX64 = True

        'Create my OutLook Bar
        Me.outlookBar.Location = New System.Drawing.Point(0, 0)
        ' The bar takes the client width left beside Panel2, the area where the sub-forms are
        ' docked.
        Me.outlookBar.Size = New System.Drawing.Size(Me.ClientSize.Width - Me.Panel2.Width, Me.ClientSize.Height)
        Me.outlookBar.BorderStyle = BorderStyle.Fixed3D
        Me.outlookBar.ButtonHeight = 40
        Me.Controls.Add(Me.outlookBar)
        Me.outlookBar.Initialize()

        panel1 = New IconPanel
        panel2 = New IconPanel
        panel3 = New IconPanel
        panel4 = New IconPanel

        Me.outlookBar.AddBand("File", panel1)
        Me.outlookBar.AddBand("Interface", panel2)
        Me.outlookBar.AddBand("Setting", panel3)
        Me.outlookBar.AddBand("Transmit", panel4)

        ' Add icons to the band.
        panel1.AddIcon("Default", Me.IconList.Images.Item(0), New System.EventHandler(AddressOf Me.PanelEventDefault))
        panel1.AddIcon("Open", Me.IconList.Images.Item(1), New System.EventHandler(AddressOf Me.PanelEventOpen))
        panel1.AddIcon("Save", Me.IconList.Images.Item(2), New System.EventHandler(AddressOf Me.PanelEventSave))
        panel1.AddIcon("Exit", Me.IconList.Images.Item(3), New System.EventHandler(AddressOf Me.PanelEventExit))

        panel2.AddIcon("Interface", Me.IconList.Images.Item(9), New System.EventHandler(AddressOf Me.PanelEventInterface))
        panel2.AddIcon("Intercharacter Delay", Me.IconList.Images.Item(10), New System.EventHandler(AddressOf Me.PanelEventIntercharacterDelay))
        panel2.AddIcon("Keyboard Language", Me.IconList.Images.Item(11), New System.EventHandler(AddressOf Me.PanelEventKeyboardLanguage))

        panel3.AddIcon("Terminator", Me.IconList.Images.Item(15), New System.EventHandler(AddressOf Me.PanelEventTerminator))
        ' Placed among the Setting icons in the code but added to panel2, so RS-232 Setting
        ' belongs to the Interface band.
        panel2.AddIcon("RS-232 Setting", Me.IconList.Images.Item(12), New System.EventHandler(AddressOf Me.PanelEventRS232))
        panel3.AddIcon("Magnetic Card", Me.IconList.Images.Item(13), New System.EventHandler(AddressOf Me.PanelEventMagneticCard))
        panel3.AddIcon("Preamble & Postamble", Me.IconList.Images.Item(14), New System.EventHandler(AddressOf Me.PanelEventAmble))
        panel3.AddIcon("General Parameter", Me.IconList.Images.Item(5), New System.EventHandler(AddressOf Me.PanelEventGeneralParameter))

        panel4.AddIcon("Transmit", Me.IconList.Images.Item(7), New System.EventHandler(AddressOf Me.PanelEventTransmit))

        Me.outlookBar.SelectBand(0)

        'Initial value for program
        InitialPGM()

    End Sub
    ''' <summary>
    ''' MyAppPath comes from the process's current working directory, which need not be the folder
    ''' of the executable. If SetDefaultVal fails, Application.Exit only asks the message loops to
    ''' close, so the lines after it still run. Both interface flags start False, so the RS-232
    ''' screen stays blocked until mRS232 is set.
    ''' </summary>
    Private Sub InitialPGM()
        MyAppPath = My.Computer.FileSystem.CurrentDirectory & "\"
        nModified = False
        If SetDefaultVal() = False Then
            MsgBox("Cannot open file 'Default.mag', Program terminate !", MsgBoxStyle.Critical)
            Application.Exit()
        End If
        mUSB = False : mRS232 = False
    End Sub

    ''' <summary>
    ''' Keeps the value at M(&amp;H7F) across the reset: it is saved before SetDefaultVal and
    ''' written back only if the reset succeeds, so a 5 there is still 5 afterwards. On failure it
    ''' is not restored, and nModified is left as it was in either case.
    ''' </summary>
    Private Sub PanelEventDefault(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim mTMsrsub As Byte
        If MsgBox("Current data will be changed to factory default value. Are you sure ? ", MsgBoxStyle.YesNo, "New") <> MsgBoxResult.Yes Then Exit Sub
        mTMsrsub = M(&H7F)
        If SetDefaultVal() = False Then
            MsgBox("Cannot Open file 'Default.mag', Program terminate ! ", MsgBoxStyle.Critical, "New")
        Else
            MsgBox("All data has been changed to factory default value ! ", MsgBoxStyle.OkOnly, "New")
            M(&H7F) = mTMsrsub
        End If
    End Sub

    ''' <summary>
    ''' A cancelled dialog or an empty name changes nothing; only a successful LoadVal clears
    ''' nModified, while a failed load leaves the flag as it was.
    ''' </summary>
    Private Sub PanelEventOpen(ByVal sender As Object, ByVal e As System.EventArgs)
        'Open data file 
        OpenFileDialog1.Filter = "MSR Data Files(*.msr)|*.msr"
        If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            If OpenFileDialog1.FileName = "" Then
                Exit Sub
            Else
                If LoadVal(OpenFileDialog1.FileName) Then
                    MsgBox("O.K. ", MsgBoxStyle.OkOnly, "Open")
                    nModified = False
                Else
                    MsgBox("Can't open file ! ", MsgBoxStyle.Critical, "Open")
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same flow as Open, writing through SaveCurrentVal; only a successful save clears nModified.
    ''' </summary>
    Private Sub PanelEventSave(ByVal sender As Object, ByVal e As System.EventArgs)
        SaveFileDialog1.Filter = "MSR Data Files(*.msr)|*.msr"
        If SaveFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            If SaveFileDialog1.FileName = "" Then
                Exit Sub
            Else
                If SaveCurrentVal(SaveFileDialog1.FileName) Then
                    MsgBox("O.K. ", MsgBoxStyle.OkOnly, "Save")
                    nModified = False
                Else
                    MsgBox("Data not saved ! ", MsgBoxStyle.Critical, "Save")
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' The End statement stops the process at once, so FormClosing never runs and this handler
    ''' makes its own save prompt. With no unsaved changes it ends straight away; No ends without
    ''' saving, Yes ends only after a successful save, and Cancel, a cancelled dialog or a failed
    ''' save return to the menu.
    ''' </summary>
    Private Sub PanelEventExit(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim mAnswer As MsgBoxResult
        'End program
        If nModified = False Then End
        mAnswer = MsgBox("Do you want to save your setting ?(Y/N) ", MsgBoxStyle.YesNoCancel + MsgBoxStyle.Information)
        If mAnswer = MsgBoxResult.Yes Then
            'Save to current file
            SaveFileDialog1.Filter = "MSR Data Files(*.msr)|*.msr"
            If SaveFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
                If SaveFileDialog1.FileName = "" Then
                    Exit Sub
                Else
                    If SaveCurrentVal(SaveFileDialog1.FileName) Then
                        MsgBox("O.K. ", MsgBoxStyle.OkOnly, "Save")
                        nModified = False
                        End 'End program
                    Else
                        MsgBox("Data not saved ! ", MsgBoxStyle.Critical, "Save")
                    End If
                End If
            Else
                Exit Sub
            End If
        ElseIf mAnswer = MsgBoxResult.No Then
            MsgBox("Data not saved ! ", MsgBoxStyle.Critical, "Save")
            End 'End program
        End If

    End Sub

    ''' <summary>
    ''' Each icon handler follows one pattern: return if its form is already shown, close the
    ''' current one, embed its own in Panel2 and store its code in mC. TopLevel must be False before
    ''' Parent is set, because WinForms throws when a top-level form is made a child control.
    ''' </summary>
    Private Sub PanelEventInterface(ByVal sender As Object, ByVal e As System.EventArgs)
        If mC = 1 Then Exit Sub
        CloseFRM()
        sfrmInterface.TopLevel = False
        sfrmInterface.Parent = Panel2
        sfrmInterface.Show()
        mC = 1
    End Sub

    Private Sub PanelEventIntercharacterDelay(ByVal sender As Object, ByVal e As System.EventArgs)
        If mC = 2 Then Exit Sub
        CloseFRM()
        sfrmIntercharacterDelay.TopLevel = False
        sfrmIntercharacterDelay.Parent = Panel2
        sfrmIntercharacterDelay.Show()
        mC = 2
    End Sub

    Private Sub PanelEventKeyboardLanguage(ByVal sender As Object, ByVal e As System.EventArgs)
        If mC = 3 Then Exit Sub
        CloseFRM()
        sfrmKeyboardLanguage.TopLevel = False
        sfrmKeyboardLanguage.Parent = Panel2
        sfrmKeyboardLanguage.Show()
        mC = 3
    End Sub

    Private Sub PanelEventTerminator(ByVal sender As Object, ByVal e As System.EventArgs)
        If mC = 4 Then Exit Sub
        CloseFRM()
        sfrmTerminator.TopLevel = False
        sfrmTerminator.Parent = Panel2
        sfrmTerminator.Show()
        mC = 4
    End Sub

    Private Sub PanelEventRS232(ByVal sender As Object, ByVal e As System.EventArgs)
        If mC = 5 Then Exit Sub
        ' Without mRS232 only a message appears; the current sub-form and mC stay as they were.
        If mRS232 Then
            CloseFRM()
            sfrmRS232.TopLevel = False
            sfrmRS232.Parent = Panel2
            sfrmRS232.Show()
            mC = 5
        Else
            MsgBox("Please change current interface to RS-232 !", MsgBoxStyle.Information)
        End If
    End Sub

    Private Sub PanelEventMagneticCard(ByVal sender As Object, ByVal e As System.EventArgs)
        If mC = 6 Then Exit Sub
        CloseFRM()
        sfrmMagneticCard.TopLevel = False
        sfrmMagneticCard.Parent = Panel2
        sfrmMagneticCard.Show()
        mC = 6
    End Sub

    Private Sub PanelEventAmble(ByVal sender As Object, ByVal e As System.EventArgs)
        If mC = 7 Then Exit Sub
        CloseFRM()
        sfrmAmble.TopLevel = False
        sfrmAmble.Parent = Panel2
        sfrmAmble.Show()
        mC = 7
    End Sub
    ''' <summary>
    ''' Transmit uses code 13; the value only has to match its Case in CloseFRM.
    ''' </summary>
    Private Sub PanelEventTransmit(ByVal sender As Object, ByVal e As System.EventArgs)
        If mC = 13 Then Exit Sub
        CloseFRM()
        sfrmTransmit.TopLevel = False
        sfrmTransmit.Parent = Panel2
        sfrmTransmit.Show()
        mC = 13
    End Sub
    Private Sub PanelEventGeneralParameter(ByVal sender As Object, ByVal e As System.EventArgs)
        If mC = 8 Then Exit Sub
        CloseFRM()
        sfrmGenParameter.TopLevel = False
        sfrmGenParameter.Parent = Panel2
        sfrmGenParameter.Show()
        mC = 8
    End Sub
    ''' <summary>
    ''' Closes the sub-form matching mC: 1 Interface, 2 intercharacter delay, 3 keyboard language, 4
    ''' terminator, 5 RS-232, 6 magnetic card, 7 preamble and postamble, 8 general parameter, 13
    ''' transmit; any other value closes nothing. mC is not reset here, so a caller other than the
    ''' icon handlers leaves it naming a closed form, and that form's icon then returns at its
    ''' guard.
    ''' </summary>
    Public Sub CloseFRM()
        Select Case mC
            Case 1
                sfrmInterface.Close()
            Case 2
                sfrmIntercharacterDelay.Close()
            Case 3
                sfrmKeyboardLanguage.Close()
            Case 4
                sfrmTerminator.Close()
            Case 5
                sfrmRS232.Close()
            Case 6
                sfrmMagneticCard.Close()
            Case 7
                sfrmAmble.Close()
            Case 8
                sfrmGenParameter.Close()
            Case 13
                sfrmTransmit.Close()
        End Select
    End Sub
End Class
