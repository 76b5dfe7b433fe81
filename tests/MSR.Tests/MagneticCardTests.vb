''' <summary>
''' Stores &amp;H21 as the ID character from the card page's third tab. It then checks that the
''' page's Default, answered Yes, leaves M equal to Default.mag, and that the reopened page shows
''' &amp;H25 with the caption %.
''' </summary>
Public Class MagneticCardTests
    <Fact>
    Public Sub IdCharacterDefaultStoresTheFactoryCharacters()
        Reset()
        Icon(2, "Magnetic Card")
        Run(Sub()
                Page(Of sfrmMagneticCard).TabControl1.SelectedIndex = 2
                Page(Of sfrmMagneticCard).TI1.Text = "&H21"
            End Sub)
        Click(Function() Page(Of sfrmMagneticCard).Button6)
        Answer()
        Assert.Equal(&H21, M(53))
        Click(Function() Page(Of sfrmMagneticCard).Button5)
        Answer(DialogResult.Yes)
        Assert.Equal(IO.File.ReadAllBytes("Default.mag"), M)
        Icon(2, "Terminator")
        Icon(2, "Magnetic Card")
        Assert.Equal({"&H25", "%"}, Run(Function() {Page(Of sfrmMagneticCard).TI1.Text, Page(Of sfrmMagneticCard).BI1.Text}))
    End Sub
End Class
