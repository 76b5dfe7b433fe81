''' <summary>
''' Points the reader file at a fresh temporary path and expects Transmit to leave the whole of M
''' there, &amp;H2 at M(80) included. With no reader file, both with and without IO64_NO_CONTROLLER,
''' Transmit must stop before sending and leave the progress bar at 0.
''' </summary>
Public Class TransmitTests
    <Fact>
    Public Sub TransmitWritesTheSettingsMemoryIntoTheReader()
        Dim Reader As String = IO.Path.GetTempFileName()
        ' The file is deleted so that only a transmission can make it exist.
        IO.File.Delete(Reader)
        Environment.SetEnvironmentVariable("IO64_READER_FILE", Reader)
        Reset()
        Run(Sub() M(80) = &H2)
        Icon(3, "Transmit")
        Click(Function() Page(Of sfrmTransmit).Button1)
        Assert.Equal("Transmit O.K. ", Answer())
        Assert.Equal(M, IO.File.ReadAllBytes(Reader))
    End Sub

    <Fact>
    Public Sub TransmitWithNoReaderSendsNothing()
        Environment.SetEnvironmentVariable("IO64_READER_FILE", Nothing)
        ' First with no keyboard controller at all, whose status port reads all ones.
        For Each NoController As String In {"1", Nothing}
            Environment.SetEnvironmentVariable("IO64_NO_CONTROLLER", NoController)
            Reset()
            Icon(3, "Transmit")
            Click(Function() Page(Of sfrmTransmit).Button1)
            Assert.StartsWith("No reader answers.", Answer())
            Assert.Equal(0, Run(Function() Page(Of sfrmTransmit).ProgressBar1.Value))
        Next
    End Sub
End Class
