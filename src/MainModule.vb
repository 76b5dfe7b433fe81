''' <summary>
''' The shared state of the program: the reader's settings memory M, the page shown, the
''' pickers' results, and the calls that load and save M.
''' </summary>
Module MainModule
    ' The reader's settings memory, one byte per address.
    Public M(&H7F) As Byte
    Public mC As Integer
    Public nModified As Boolean
    Public mX64 As Boolean
    Public MyAppPath As String
    Public mUSB As Boolean
    Public mRS232 As Boolean
    Public m_WaitFirst As Boolean
    ' The pickers' results: the hex digits of the code and its caption.
    Public mKeyA As String = ""
    Public mKeyB As String = ""
    Public mShift As Boolean
    Public mCaps As Boolean
    Public mAlt As Boolean
    Public mCtrl As Boolean

    Private ReadOnly AsciiNames() As String = {"NUL", "SOH", "STX", "ETX", "EOT", "ENQ", "ACK", "BEL", "BS", "HT", "LF", "VT", "FF", "CR", "SO", "SI", _
                                                "DLE", "DC1", "DC2", "DC3", "DC4", "NAK", "SYN", "ETB", "CAN", "EM", "SUB", "ESC", "FS", "GS", "RS", "US"}

    Public Function SetDefaultVal() As Boolean
        SetDefaultVal = LoadVal(MyAppPath & "Default.mag")
    End Function

    ''' <summary>
    ''' A .mag or .msr file holds the bytes of M in address order. M is left as it was unless the
    ''' file holds a whole settings memory.
    ''' </summary>
    Public Function LoadVal(ByVal FileName As String) As Boolean
        Dim Data() As Byte
        Try
            Data = My.Computer.FileSystem.ReadAllBytes(FileName)
        Catch
            Return False
        End Try
        If Data.Length <> M.Length Then Return False
        Data.CopyTo(M, 0)
        Return True
    End Function

    Public Function SaveCurrentVal(ByVal FileName As String) As Boolean
        Try
            My.Computer.FileSystem.WriteAllBytes(FileName, M, False)
        Catch
            Return False
        End Try
        Return True
    End Function

    ''' <summary>
    ''' Asks the factory-value question of the pages' Default buttons; on Yes it writes value to
    ''' M(address) and returns True.
    ''' </summary>
    Public Function WriteDefault(ByVal address As Integer, ByVal value As Byte) As Boolean
        If MsgBox("Current data will be changed to factory default value. Are you sure ? ", MsgBoxStyle.YesNo, "New") <> MsgBoxResult.Yes Then Return False
        M(address) = value
        nModified = True
        Return True
    End Function

    ''' <summary>
    ''' Checks the radio button of box whose Tag is value.
    ''' </summary>
    Public Sub ShowChoice(ByVal box As GroupBox, ByVal value As Byte)
        For Each choice As RadioButton In box.Controls
            choice.Checked = (choice.Tag = value)
        Next
    End Sub

    ''' <summary>
    ''' The Tag of the checked radio button of box.
    ''' </summary>
    Public Function CheckedChoice(ByVal box As GroupBox) As Byte
        For Each choice As RadioButton In box.Controls
            If choice.Checked Then Return choice.Tag
        Next
        Return 0
    End Function

    ''' <summary>
    ''' The caption that the ASCII chart shows for a code such as "&amp;HD" or "&amp;H7E".
    ''' </summary>
    Public Function HexToRS(ByVal code As String) As String
        Dim n As Integer = Val(code)
        Select Case n
            Case Is < &H20 : HexToRS = AsciiNames(n)
            Case &H20 : HexToRS = "SP"
            Case &H7F : HexToRS = "DEL"
            Case Else : HexToRS = ChrW(n)
        End Select
    End Function

    ''' <summary>
    ''' The caption that the keyboard chart shows for a code as sfrmKB builds it.
    ''' </summary>
    Public Function HexToKB(ByVal code As String) As String
        Dim n As Integer = Val(code)
        Select Case n
            Case 1 To &HC : HexToKB = "F" & n
            Case &HD : HexToKB = "CR"
            Case &HE : HexToKB = "TAB"
            Case &H1C : HexToKB = "S-TAB"
            Case &HF : HexToKB = "BS"
            Case &H1B : HexToKB = "ESC"
            Case &H10 : HexToKB = "UP"
            Case &H11 : HexToKB = "DOWN"
            Case &H12 : HexToKB = "LEFT"
            Case &H13 : HexToKB = "RIGHT"
            Case &H14 : HexToKB = "HOME"
            Case &H15 : HexToKB = "END"
            Case &H16 : HexToKB = "PGUP"
            Case &H17 : HexToKB = "PGDN"
            Case &H18 : HexToKB = "INS"
            Case &H19 : HexToKB = "DEL"
            Case &H20 : HexToKB = "SPACE"
            Case &H21 To &H7E : HexToKB = ChrW(n)
            Case Else : HexToKB = ""
        End Select
    End Function
End Module
