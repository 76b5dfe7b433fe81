' Stand-in for WMI (Windows Management Instrumentation), a Windows service that this machine
' lacks. frmMenu's unqualified GetObject("winmgmts:") reaches this GetObject before Visual
' Basic's own, and it answers with one Win32_ComputerSystem whose SystemType comes from this
' machine's operating system.
Public Module Wmi

    Public Function GetObject(ByVal PathName As String) As Object
        If PathName <> "winmgmts:" Then Return Interaction.GetObject(PathName)
        Return New WmiService
    End Function

    Public Class WmiService
        Public Function InstancesOf(ByVal ClassName As String) As Object
            Dim Instances As New List(Of Object)
            If ClassName = "Win32_ComputerSystem" Then Instances.Add(New ComputerSystem)
            Return Instances
        End Function
    End Class

    Public Class ComputerSystem
        Public ReadOnly Property SystemType() As String
            Get
                Return IIf(Environment.Is64BitOperatingSystem, "x64-based PC", "X86-based PC")
            End Get
        End Property
    End Class
End Module
