''' <summary>
''' Checks that startup fills M from Default.mag, with 5 at M(&amp;H26) and &amp;H25 at M(53), and
''' that showing a page removes the previous one from Panel2.
''' </summary>
Public Class StartTests
    <Fact>
    Public Sub StartLoadsTheFactoryValues()
        Reset()
        Assert.Equal(IO.File.ReadAllBytes("Default.mag"), M)
        Assert.Equal(5, M(&H26))
        Assert.Equal(&H25, M(53))
    End Sub

    <Fact>
    Public Sub SelectingABandAndClickingAnIconShowsItsPage()
        Reset()
        Icon(2, "Terminator")
        Page(Of sfrmTerminator)()
        Icon(2, "Magnetic Card")
        Page(Of sfrmMagneticCard)()
        Assert.Empty(Run(Function() Menu.Panel2.Controls.OfType(Of sfrmTerminator)))
    End Sub
End Class
