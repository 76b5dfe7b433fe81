' Talks to a device on the keyboard port by reading status from and writing commands to port &H64
' and exchanging bytes on port &H60, all through the IO64.dll port routines. Every higher routine
' is built on the four port wrappers: DataPortRead polls status before each read, OutKeyboardPort
' adds handshaking and pacing around one byte, and SendB frames an address/data write as a command
' byte plus six encoded bytes. Waits are timed with TickCount, mostly capped at 500 ms, and
' timeouts come back as &HFF or False rather than as exceptions.
Imports Microsoft.Win32


Module KeyboardComm


    ''' <summary>
    ''' Raw port access; the routines take a 16-bit port address, and the wrappers below narrow
    ''' reads to a Byte.
    ''' </summary>
    Declare Auto Function Inp64 Lib "IO64.dll" Alias "Inp32" (ByVal PortAddress As UInt16) As UInt16
    Declare Auto Sub Out64 Lib "IO64.dll" Alias "Out32" (ByVal PortAddress As UInt16, ByVal Data As UInt16)
    Declare Auto Function IsInpOutDriverOpen64 Lib "IO64.dll" Alias "IsInpOutDriverOpen" () As UInt16

    'Function for controlling keyboard via the port I/O driver
    Public Sub KeyboardEnable()
        ' Sends &HF4 out the data port, then DataPortRead consumes the reply so it is not left for
        ' a later read.
        DataPortWrite(&HF4)
        DataPortRead()
    End Sub

    Public Sub KeyboardDisable()
        DataPortWrite(&HF5)
        DataPortRead()
    End Sub

    Public Sub PS2MouseDisable()
        Dim sT As Integer
        ' Writes &HA7, pauses, then writes &H20; the byte DataPortRead returns at the end is
        ' discarded.
        CmdPortWrite(&HA7)
        sT = My.Computer.Clock.TickCount ' Fix 100mS for waiting
        While (My.Computer.Clock.TickCount - sT) <= 100
            'Necessary to wait.
        End While
        CmdPortWrite(&H20)
        DataPortRead()
    End Sub

    Public Sub PS2MouseEnable()
        Dim sT As Integer
        CmdPortWrite(&HA7)
        sT = My.Computer.Clock.TickCount  'Fix 100mS for waiting
        While (My.Computer.Clock.TickCount - sT) <= 100
            'Necessary to wait.
        End While
        CmdPortWrite(&HA8)
    End Sub

    ''' <summary>
    ''' Sends &amp;H58 and waits for the reply &amp;HA0, then sends &amp;H58 again and returns the
    ''' first byte in &amp;H90–&amp;H9F or equal to &amp;HA1. &amp;HFF marks a timeout and is never
    ''' an accepted value, so callers can tell the two apart. The first three waits share one 500 ms
    ''' budget counted from entry, and only the final read restarts the clock.
    ''' </summary>
    Public Function ReadByteKBPort() As Byte
        Dim sT As Integer
        sT = My.Computer.Clock.TickCount
        ' Waits until status bits 0, 1, 5, 6 and 7 are clear, 500 ms at most from entry.
        Do While CmdPortRead() And &HE3
            If My.Computer.Clock.TickCount - sT > 500 Then
                Return (&HFF)
            End If
        Loop
        DataPortWrite(&H58)   ' Read Command
        Do While DataPortRead() <> &HA0
            'Fix 500mS for waiting to receive data
            Application.DoEvents()
            If My.Computer.Clock.TickCount - sT > 500 Then
                Return (&HFF)
            End If
        Loop
        Do While CmdPortRead() And &HE3
            If My.Computer.Clock.TickCount - sT > 500 Then
                Return (&HFF)
            End If
        Loop
        DataPortWrite(&H58)   ' Read Command
        sT = My.Computer.Clock.TickCount ' Fix 500mS for waiting
        Do
            'Read Data pocket from Port
            Application.DoEvents()
            ReadByteKBPort = DataPortRead()
            If (ReadByteKBPort >= &H90 And ReadByteKBPort <= &H9F) Or ReadByteKBPort = &HA1 Then
                Exit Function
            End If
            If My.Computer.Clock.TickCount - sT > 500 Then
                Return (&HFF)
            End If
        Loop
    End Function

    ''' <summary>
    ''' Returns True once the device answers &amp;HFA or &amp;HFE; False means the controller stayed
    ''' busy or no answer came within 500 ms.
    ''' </summary>
    Public Function OutKeyboardPort(ByVal mData As Byte) As Boolean
        Dim reByte As Byte
        Dim sT As Integer
        sT = My.Computer.Clock.TickCount
        Do
            Application.DoEvents()
            reByte = CmdPortRead()
            If (reByte And &HE3) = 0 Or reByte = &HFE Then
                Exit Do
            End If
            If (My.Computer.Clock.TickCount - sT) > 500 Then
                Return False
            End If
        Loop

        sT = My.Computer.Clock.TickCount
        ' While m_WaitFirst is True the byte waits 800 ms, and clearing it gives every later byte
        ' the 15 ms gap instead.
        If m_WaitFirst = True Then
            While (My.Computer.Clock.TickCount - sT) <= 800
                'Necessary to wait.
            End While
            m_WaitFirst = False
        Else
            While (My.Computer.Clock.TickCount - sT) <= 15
                'Necessary to wait.
            End While
        End If

        DataPortWrite(mData)
        sT = My.Computer.Clock.TickCount
        Do
            reByte = DataPortRead()
            If reByte = &HFA Or reByte = &HFE Then
                Return True
            End If
            If (My.Computer.Clock.TickCount - sT) > 500 Then
                Return False
            End If
        Loop
    End Function
    Public Function CmdPortRead() As Byte
        CmdPortRead = Inp64(&H64)
    End Function

    Public Sub CmdPortWrite(ByVal mCmd As UInt16)
        Out64(&H64, mCmd)
    End Sub

    ''' <summary>
    ''' Polls status three times for bits 0 and 1 both clear, with DoEvents spins of 2000 and 200
    ''' between, before reading port &amp;H60. Each poll has its own 500 ms limit, so a full wait
    ''' can pass 1.5 s; any timeout returns &amp;HFF without reading the data port.
    ''' </summary>
    Public Function DataPortRead() As Byte
        Dim reByte As Byte
        Dim i As Integer
        Dim sT

        sT = My.Computer.Clock.TickCount
        Do
            reByte = CmdPortRead()
            If (reByte And &H3) = 0 Then Exit Do
            If (My.Computer.Clock.TickCount - sT) > 500 Then
                Return (&HFF)
            End If
        Loop

        For i = 1 To 2000
            My.Application.DoEvents()
        Next
        sT = My.Computer.Clock.TickCount
        Do
            reByte = CmdPortRead()
            If (reByte And &H3) = 0 Then Exit Do
            If (My.Computer.Clock.TickCount - sT) > 500 Then
                Return (&HFF)
            End If
        Loop

        For i = 1 To 200
            My.Application.DoEvents()
        Next
        sT = My.Computer.Clock.TickCount
        Do
            reByte = CmdPortRead()
            If (reByte And &H3) = 0 Then Exit Do
            If (My.Computer.Clock.TickCount - sT) > 500 Then
                Return (&HFF)
            End If
        Loop

        DataPortRead = Inp64(&H60)
    End Function

    Public Sub DataPortWrite(ByVal mData As UInt16)
        Out64(&H60, mData)
    End Sub

    ''' <summary>
    ''' Sends &amp;H4B, then six bytes that are each a value plus 48: the address high byte, its two
    ''' low nibbles, then the data's two nibbles. For mAdr &amp;H17F and mData &amp;H3C this gives
    ''' 49, 55, 63, 51, 60. The high byte plus 48 must fit a Byte, so an address above &amp;HCFFF
    ''' makes CByte throw OverflowException.
    ''' </summary>
    Public Function SendB(ByVal mData As Byte, ByVal mAdr As UInt16) As Boolean
        Dim mPart As Integer
        Dim sT

        sT = My.Computer.Clock.TickCount
        Do
        Loop While (My.Computer.Clock.TickCount - sT) <= 10
        SendB = True
        If OutKeyboardPort(&H4B) = False Then  'Send Write command word
            GoTo NeedAbort
        End If
        mPart = Int(mAdr / &H100)   'Send address High byte
        If OutKeyboardPort(CByte(mPart + 48)) = False Then
            GoTo NeedAbort
        End If
        mPart = Int((mAdr - mPart * &H100) / 16)   'Send address Middle byte
        If OutKeyboardPort(CByte(mPart + 48)) = False Then
            GoTo NeedAbort
        End If
        mPart = mAdr Mod 16   'Send address Low byte
        If OutKeyboardPort(CByte(mPart + 48)) = False Then
            GoTo NeedAbort
        End If
        mPart = Int(mData / 16)   'Send Data High byte
        If OutKeyboardPort(CByte(mPart + 48)) = False Then
            GoTo NeedAbort
        End If
        mPart = mData Mod 16   'Send Data Low byte
        If OutKeyboardPort(CByte(mPart + 48)) = False Then
            GoTo NeedAbort
        End If
        GoTo NoAbort
' Any failed byte jumps here: after 500 ms the enable sequence runs twice, the user is warned and
' False is returned, while success skips to NoAbort still True.
NeedAbort:
        sT = My.Computer.Clock.TickCount
        Do
        Loop While (My.Computer.Clock.TickCount - sT) <= 500
        PS2MouseEnable()
        PS2MouseEnable()
        MsgBox("Keyboard Communication Error !" & vbCrLf & "Please disconnecttour PC keyboard from TMSR/MMSR " & vbCrLf & "before excuting the Transmit command. ", MsgBoxStyle.Critical)
        SendB = False
NoAbort:
    End Function
End Module
