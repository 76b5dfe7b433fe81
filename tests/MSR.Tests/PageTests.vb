''' <summary>
''' Checks each settings page's Accept and Default buttons against the bytes they write in M, and
''' checks that the RS-232 page opens only while the interface is RS-232.
''' </summary>
Public Class PageTests
    <Fact>
    Public Sub InterfaceRs232UnlocksTheRs232Page()
        Reset()
        Icon(1, "RS-232 Setting")
        ' Reset leaves the keyboard interface set, so the RS-232 icon only warns.
        Assert.Equal("Please change current interface to RS-232 !", Answer())
        Icon(1, "Interface")
        ' RI2 carries Tag 1, the RS-232 interface, so Accept also sets mRS232.
        Run(Sub() Page(Of sfrmInterface).RI2.Checked = True)
        Click(Function() Page(Of sfrmInterface).Button4)
        Assert.Equal("Interface Setting O.K. ", Answer())
        Assert.Equal(1, M(&H28))
        Icon(1, "RS-232 Setting")
        Page(Of sfrmRS232)()
        Icon(2, "Terminator")
        ' With RS-232 chosen, the Terminator page is expected to open on its second tab.
        Assert.Equal(1, Run(Function() Page(Of sfrmTerminator).TabControl1.SelectedIndex))

        Icon(1, "Interface")
        Run(Sub() Page(Of sfrmInterface).RI1.Checked = True)
        Click(Function() Page(Of sfrmInterface).Button4)
        Answer()
        Assert.Equal(0, M(&H28))
        Icon(1, "RS-232 Setting")
        Assert.Equal("Please change current interface to RS-232 !", Answer())
    End Sub

    <Fact>
    Public Sub Rs232AcceptStoresBaudDataBitsAndParity()
        Reset()
        Run(Sub() mRS232 = True)
        Icon(1, "RS-232 Setting")
        Run(Sub()
                Page(Of sfrmRS232).RB2.Checked = True
                Page(Of sfrmRS232).RP2.Checked = True
            End Sub)
        Click(Function() Page(Of sfrmRS232).Button4)
        Assert.Equal("RS-232 Setting O.K. ", Answer())
        ' Both picks go into the single byte M(&H26), whose factory value is 5.
        Assert.Equal(&H46, M(&H26))
    End Sub

    ''' <summary>
    ''' Opens the page of the icon in band, lets choose change it and Accept, and checks the byte at address;
    ''' then Default, and checks the factory value there and on the page.
    ''' </summary>
    Private Sub AcceptThenDefault(Of T As Form)(ByVal band As Integer, ByVal caption As String, ByVal choose As Action(Of T), ByVal address As Integer, ByVal chosen As Byte, ByVal factory As Byte, ByVal shown As Func(Of T, Boolean))
        Reset()
        Icon(band, caption)
        Run(Sub() choose(Page(Of T)))
        ' Accept and Default are found by caption, so Single needs exactly one button with each
        ' caption on the page.
        Click(Function() Page(Of T).Controls.OfType(Of Button).Single(Function(b) b.Text = "Accept"))
        ' The caption passed in must also be the start of the page's confirmation message.
        Assert.Equal(caption & " Setting O.K. ", Answer())
        Assert.Equal(chosen, M(address))
        Click(Function() Page(Of T).Controls.OfType(Of Button).Single(Function(b) b.Text = "Default"))
        Answer(DialogResult.Yes)
        Assert.Equal(factory, M(address))
        Assert.True(Run(Function() shown(Page(Of T))))
    End Sub

    <Fact>
    Public Sub IntercharacterDelayAcceptAndDefault()
        ' RD4 is the fourth delay, 5 ms, of 0, 1, 2, 5, 10 and 20; RD1 is the factory 0.
        AcceptThenDefault(Of sfrmIntercharacterDelay)(1, "Intercharacter Delay", Sub(p) p.RD4.Checked = True, &H29, 5, 0, Function(p) p.RD1.Checked)
    End Sub

    <Fact>
    Public Sub KeyboardLanguageAcceptAndDefault()
        ' RL3 is the third layout, German, stored as 2.
        AcceptThenDefault(Of sfrmKeyboardLanguage)(1, "Keyboard Language", Sub(p) p.RL3.Checked = True, &H2A, 2, 0, Function(p) p.RL1.Checked)
    End Sub

    <Fact>
    Public Sub GeneralParameterAcceptAndDefault()
        ' The factory value 3 checks CG1 and CG2; clearing CG1 and checking CG3 leaves 2 Or 4 = 6,
        ' so CG2 carries bit 2 and CG3 carries bit 4.
        AcceptThenDefault(Of sfrmGenParameter)(2, "General Parameter", Sub(p)
                                                                        p.CG1.Checked = False
                                                                        p.CG3.Checked = True
                                                                    End Sub, &H2B, 6, 3, Function(p) p.CG1.Checked And p.CG2.Checked And Not p.CG3.Checked)
    End Sub
End Class
