''' <summary>
''' Drives the two pickers from the Preamble &amp; Postamble page and checks the caption and code
''' that each slot shows afterwards.
''' </summary>
Public Class ChartTests
    <Fact>
    Public Sub AsciiChartFillsAPreambleSlot()
        Reset()
        ' With RS-232 as the interface the slot button opens the ASCII chart; the second test
        ' keeps the keyboard interface that Reset sets, so it gets the keyboard chart instead.
        Run(Sub() mRS232 = True)
        Icon(2, "Preamble & Postamble")
        Click(Function() Page(Of sfrmAmble).EB1)
        Pick(Of sfrmASC)(Sub(chart) chart.Controls.OfType(Of Button).Single(Function(b) b.Text = "STX").PerformClick())
        Assert.Equal({"STX", "&H02"}, Run(Function() {Page(Of sfrmAmble).EB1.Text, Page(Of sfrmAmble).ET1.Text}))
        Click(Function() Page(Of sfrmAmble).EB2)
        ' Closed without a pick, the slot is expected to show NUL and &H0.
        Pick(Of sfrmASC)(Sub(chart) chart.Close())
        Assert.Equal({"NUL", "&H0"}, Run(Function() {Page(Of sfrmAmble).EB2.Text, Page(Of sfrmAmble).ET2.Text}))
        Click(Function() Page(Of sfrmAmble).Button1)
        ' Accepting stores the STX pick, code 2, at M(80).
        Answer()
        Assert.Equal(2, M(80))
    End Sub

    <Fact>
    Public Sub KeyboardChartEscFillsAPreambleSlot()
        Reset()
        Icon(2, "Preamble & Postamble")
        Click(Function() Page(Of sfrmAmble).EB1)
        Pick(Of sfrmKB)(Sub(chart) chart._CKey_0.PerformClick())
        Assert.Equal({"ESC", "&H1B"}, Run(Function() {Page(Of sfrmAmble).EB1.Text, Page(Of sfrmAmble).ET1.Text}))
    End Sub
End Class
