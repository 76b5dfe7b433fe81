''' <summary>
''' Round-trips M through the Save, Default and Open menu items and checks that Open rejects a file
''' of the wrong size. It also walks each way that closing with unsaved changes can be cancelled or
''' can fail, before the save that finally lets the window close.
''' </summary>
Public Class FileTests
    <Fact>
    Public Sub SaveThenOpenBringsTheSavedValuesBack()
        ' Appending .msr gives a name that GetTempFileName has not created, so the file exists
        ' only once Save writes it.
        Dim Saved As String = IO.Path.GetTempFileName() & ".msr"
        Reset()
        Icon(2, "Terminator")
        Run(Sub() Page(Of sfrmTerminator).KR4.Checked = True)
        Click(Function() Page(Of sfrmTerminator).Button1)
        Assert.Equal("Terminator Setting O.K. ", Answer())
        Run(Sub() Menu.SaveFileDialog1.FileName = Saved)
        Icon(0, "Save")
        ' The first Answer accepts the file dialog; the second reads the result message.
        Answer()
        Assert.Equal("O.K. ", Answer())
        Assert.Equal(M, IO.File.ReadAllBytes(Saved))

        Run(Sub() M(&H7F) = &H93)
        Icon(0, "Default")
        Answer(DialogResult.Yes)
        Assert.Equal("All data has been changed to factory default value ! ", Answer())
        ' Accepting KR4 stored 5 at M(50), and the factory value there is 1, so this byte tells
        ' the defaults apart from the saved file.
        Assert.Equal(1, M(50))
        ' The test expects the Default menu item to leave the &H93 set just before it at M(&H7F).
        Assert.Equal(&H93, M(&H7F))

        Run(Sub() Menu.OpenFileDialog1.FileName = Saved)
        Icon(0, "Open")
        Answer()
        Assert.Equal("O.K. ", Answer())
        Assert.Equal(5, M(50))
        ' Visiting another page first makes the Terminator page rebuild itself from the reopened
        ' M.
        Icon(2, "Magnetic Card")
        Icon(2, "Terminator")
        Assert.True(Run(Function() Page(Of sfrmTerminator).KR4.Checked))
    End Sub

    <Fact>
    Public Sub OpenRefusesAFileThatHoldsNoSettingsMemory()
        Dim Other As String = IO.Path.GetTempFileName() & ".msr"
        ' This text is not as long as M, so LoadVal returns False without copying anything, and M
        ' keeps the factory values that Reset loaded.
        IO.File.WriteAllText(Other, "not a settings memory")
        Reset()
        Run(Sub() Menu.OpenFileDialog1.FileName = Other)
        Icon(0, "Open")
        Answer()
        Assert.Equal("Can't open file ! ", Answer())
        Assert.Equal(IO.File.ReadAllBytes("Default.mag"), M)
    End Sub

    <Fact>
    Public Sub ClosingWithUnsavedChangesSavesThem()
        Dim Saved As String = IO.Path.GetTempFileName() & ".msr"
        Reset()
        Run(Sub()
                M(50) = 5
                nModified = True
                Menu.SaveFileDialog1.FileName = Saved
            End Sub)
        ' Cancel at Exit's or the close's question, or at the file dialog, keeps the window and
        ' the changes; so does a save that fails (/proc takes no new files).
        Icon(0, "Exit")
        Answer(DialogResult.Cancel)
        Assert.True(StillOpen())
        CloseWindow()
        Answer(DialogResult.Cancel)
        Assert.True(StillOpen())
        CloseWindow()
        Answer(DialogResult.Yes)
        Answer(DialogResult.Cancel)
        Assert.True(StillOpen())
        Run(Sub() Menu.SaveFileDialog1.FileName = "/proc/" & IO.Path.GetFileName(Saved))
        CloseWindow()
        Answer(DialogResult.Yes)
        Answer()
        ' The failed write leaves nModified set, so the next close asks again.
        Assert.Equal("Data not saved ! ", Answer())
        Assert.True(StillOpen() And nModified)

        Run(Sub() Menu.SaveFileDialog1.FileName = Saved)
        CloseWindow()
        Assert.Equal("Do you want to save your setting ?(Y/N) ", Answer(DialogResult.Yes))
        Answer()
        Assert.Equal("O.K. ", Answer())
        Assert.True(Menu.IsDisposed)
        Assert.Equal(M, IO.File.ReadAllBytes(Saved))
        Assert.Equal(5, M(50))
    End Sub

    <Fact>
    Public Sub ChartsCaptionEachKindOfCode()
        ' &HFF falls to HexToRS's Case Else and gets the caption ChrW(255), while HexToKB gives an
        ' empty string both for it and for the bare &H, which Val reads as 0.
        Assert.Equal({"NUL", "STX", "US", "SP", "A", "~", "DEL", ChrW(&HFF)}, {HexToRS("&H00"), HexToRS("&H02"), HexToRS("&H1F"), HexToRS("&H20"), HexToRS("&H41"), HexToRS("&H7E"), HexToRS("&H7F"), HexToRS("&HFF")})
        Assert.Equal({"", "F1", "F12", "CR", "TAB", "S-TAB", "BS", "ESC", "UP", "DOWN", "LEFT", "RIGHT", "HOME", "END", "PGUP", "PGDN", "INS", "DEL", "SPACE", "a", ""},
                     {HexToKB("&H"), HexToKB("&H1"), HexToKB("&HC"), HexToKB("&HD"), HexToKB("&HE"), HexToKB("&H1C"), HexToKB("&H0F"), HexToKB("&H1B"), HexToKB("&H10"), HexToKB("&H11"), HexToKB("&H12"), HexToKB("&H13"),
                      HexToKB("&H14"), HexToKB("&H15"), HexToKB("&H16"), HexToKB("&H17"), HexToKB("&H18"), HexToKB("&H19"), HexToKB("&H20"), HexToKB("&H61"), HexToKB("&HFF")})
    End Sub
End Class
