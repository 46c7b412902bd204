Imports WindowsApp1

''' <summary>
''' Each test first calls CheatDatabase.Install, which makes a new temporary folder, database and
''' settings, so no test sees another's rows. The forms are driven inside Ui.Run, and
''' Ui.MessageBoxes holds the titles of the message boxes shown during that run.
''' </summary>
Public Class CodeConversionTests

    ''' <summary>
    ''' Two cheats: Speed has two code lines, the first written as patch=0, and Jump has one. The
    ''' text ends with a newline.
    ''' </summary>
    Private Shared ReadOnly Pnach As String = String.Join(Environment.NewLine,
        "gametitle=Gamma Land", "", "//Speed", "patch=0,EE,s1", "patch=1,EE,s2", "", "//Jump", "patch=1,EE,j1", "")

    ''' <summary>
    ''' Show raises Load, which fills the window's game list and settings before a test touches it.
    ''' </summary>
    Private Shared Function Opened() As CodeConversion
        Dim Import As New CodeConversion
        Import.Show()
        Return Import
    End Function

    <Fact>
    Public Sub OpeningAPnachFileFillsTheTextTheCrcAndTheGameName()
        CheatDatabase.Install()
        ' The file name carries the CRC. The text holds only the title, so DDDD4444 in TXTGameCRC
        ' can only come from the name.
        IO.File.WriteAllText(CheatDatabase.Folder & "DDDD4444.pnach", Pnach)
        Dim Import As CodeConversion = Nothing
        Ui.Run(
            Sub()
                Import = Opened()
                ' The click opens a file dialog, which the second delegate answers with the file's
                ' path.
                Import.BTNOpnPNACH.PerformClick()
                Assert.Equal(Pnach, Import.TextBox1.Text)
                Assert.Equal("DDDD4444", Import.TXTGameCRC.Text)
                Assert.Equal("Gamma Land", Import.TXTGameName.Text)
            End Sub,
            Sub(Dialog) Ui.ChooseFile(Dialog, CheatDatabase.Folder & "DDDD4444.pnach"))
    End Sub

    <Fact>
    Public Sub ConvertOnlyGivesTheEffectCodeTextAndProModeZeroHidesIt()
        CheatDatabase.Install()
        Ui.Run(
            Sub()
                Dim Import = Opened()
                Import.TextBox1.Text = Pnach
                Import.BtnConvertOnly.PerformClick()
                ' Worked through: the title line passes unchanged, and each cheat becomes
                ' "Effect;lines joined by ~". The first Speed line comes out as patch=1 although
                ' the source says patch=0. Two empty lines end the output.
                Assert.Equal({"Effect;Code", "gametitle=Gamma Land", "Speed;patch=1,EE,s1~patch=1,EE,s2", "Jump;patch=1,EE,j1", "", ""}, Import.TextBox2.Lines)
            End Sub)
        ' The setting is read when the window opens, so a new window is needed to see the button
        ' hidden.
        Microsoft.Win32.Registry.SetValue(CheatDatabase.SettingsKey, "ProMode", 0)
        Try
            Ui.Run(Sub() Assert.False(Opened().BtnConvertOnly.Visible))
        Finally
            ' The registry is shared by every test, so ProMode is removed even when the assertion
            ' fails.
            CheatDatabase.Forget("ProMode")
        End Try
    End Sub

    <Fact>
    Public Sub SavingTheImportFileWritesTheConvertedText()
        CheatDatabase.Install()
        Dim Converted As String = Nothing
        Ui.Run(
            Sub()
                Dim Import = Opened()
                Import.TextBox1.Text = Pnach
                Import.BtnConvertOnly.PerformClick()
                Converted = Import.TextBox2.Text
                Import.BtnSavAccsImport.PerformClick()
            End Sub,
            Sub(Dialog) Ui.ChooseFile(Dialog, CheatDatabase.Folder & "import.txt"))
        ' The saved file must equal TextBox2 exactly, with no header or conversion added.
        Assert.Equal(Converted, IO.File.ReadAllText(CheatDatabase.Folder & "import.txt"))
    End Sub

    <Fact>
    Public Sub ImportingANewGameMakesItsTableWithTheCrcOnTheFirstRowAndClosingRefreshesTheMainWindow()
        CheatDatabase.Install()
        Ui.Run(
            Sub()
                ' This is the default instance, the same Form1 that the import refreshes.
                Dim MainWindow = Global.WindowsApp1.My.MyProject.Forms.Form1
                MainWindow.Show()
                ' BtnImport shows CodeConversion as a modal dialog, and the second delegate fills
                ' it, imports and closes it.
                MainWindow.BtnImport.PerformClick()
                ' Gamma Land appears only if the main list was refilled when the import closed.
                Assert.Equal({"Alpha Racer", "Beta Quest", "Gamma Land"}, MainWindow.GameList.Items.Cast(Of String))
            End Sub,
            Sub(Window)
                Dim Import = DirectCast(Window, CodeConversion)
                Import.TextBox1.Text = Pnach
                Import.RadioNewGameCodes.Checked = True
                Import.TXTGameName.Text = "Gamma Land"
                Import.TXTGameCRC.Text = "CCCC3333"
                Import.BtnBeginImport.PerformClick()
                Import.Close()
            End Sub)
        Assert.Equal({"New Game Entry Created!", "Success!"}, Ui.MessageBoxes)
        ' The new table numbers its rows 1 and 2 in cheat order. Only the first row gets the CRC,
        ' and Comment stays empty.
        Assert.Equal({"1|Speed|patch=1,EE,s1~patch=1,EE,s2|CCCC3333|", "2|Jump|patch=1,EE,j1||"}, CheatDatabase.Query("SELECT * FROM [Gamma Land] ORDER BY ID"))
        ' The first game of an empty database, with no cheats to insert, makes an empty table.
        CheatDatabase.Install(CheatDatabase.NoGames)
        Ui.Run(
            Sub()
                Dim Import = Opened()
                ' A database with no game must still open the window rather than fail in Load.
                Assert.True(Import.Visible)
                Assert.Empty(Import.ComboImportGameList.Items)
                Import.TextBox1.Text = "gametitle=Delta Zone"
                Import.RadioNewGameCodes.Checked = True
                Import.TXTGameName.Text = "Delta Zone"
                Import.TXTGameCRC.Text = "DDDD4444"
                Import.BtnBeginImport.PerformClick()
                Assert.Equal({"Delta Zone"}, Import.ComboImportGameList.Items.Cast(Of String))
            End Sub)
        Assert.Equal({"New Game Entry Created!", "Success!"}, Ui.MessageBoxes)
        ' The table exists, since the query does not fail, but it has no rows.
        Assert.Empty(CheatDatabase.Query("SELECT * FROM [Delta Zone]"))
    End Sub

    <Fact>
    Public Sub ImportingIntoAnExistingGameAddsItsRowsAfterTheOthers()
        CheatDatabase.Install()
        Ui.Run(
            Sub()
                Dim Import = Opened()
                Import.TextBox1.Text = Pnach
                Import.RadioMergeCodes.Checked = True
                ' Index 1 is Beta Quest and index 0 is Alpha Racer, in table name order.
                Import.ComboImportGameList.SelectedIndex = 1
                Import.BtnBeginImport.PerformClick()
                ' Two blank lines in a row end no import.
                Import.TextBox1.Text = Pnach.Replace("s2", "s2" & Environment.NewLine)
                Import.ComboImportGameList.SelectedIndex = 0
                Import.BtnBeginImport.PerformClick()
            End Sub)
        Assert.Equal({"Success!", "Success!"}, Ui.MessageBoxes)
        ' Beta Quest has three rows, but its highest ID is 5, so the new rows get 6 and 7. The
        ' numbers follow the highest ID, not the row count.
        Assert.Equal({"6|Speed|patch=1,EE,s1~patch=1,EE,s2|", "7|Jump|patch=1,EE,j1|"}, CheatDatabase.Query("SELECT ID, Effect, Code, [Game CRC Value] FROM [Beta Quest] WHERE ID > 5"))
        ' The second import had an extra blank line after s2, yet Jump still arrived as ID 5.
        Assert.Equal({"4|Speed", "5|Jump"}, CheatDatabase.Query("SELECT ID, Effect FROM [Alpha Racer] WHERE ID > 3"))
    End Sub

    <Fact>
    Public Sub TheImportRefusesWhatItCannotUse()
        CheatDatabase.Install()
        Ui.Run(
            Sub()
                Dim Import = Opened()
                Import.BtnBeginImport.PerformClick()
                Import.TextBox1.Text = String.Join(Environment.NewLine, "//Good", "patch=1,EE,g1", "", "patch=1,EE,no effect", "")
                Import.BtnBeginImport.PerformClick()
                Import.RadioNewGameCodes.Checked = True
                Import.TXTGameName.Text = "Gamma Land"
                Import.BtnBeginImport.PerformClick()
                Import.TXTGameCRC.Text = "CCCC3333"
                Import.TXTGameName.Text = "Gamma [Land]"
                Import.BtnBeginImport.PerformClick()
                Import.TXTGameName.Text = "Alpha Racer"
                Import.BtnBeginImport.PerformClick()
                Import.RadioMergeCodes.Checked = True
                Import.BtnBeginImport.PerformClick()
            End Sub)
        ' One title per click, in order: no text, no mode chosen, a new name without a CRC, a name
        ' with brackets, a name that is already a table, then a merge that meets a code line with
        ' no effect above it.
        Assert.Equal({"No PNACH Text", "Selection Needed", "Game Name & CRC Required", "Invalid Game Name", "Code Import Process Failed", "Error"}, Ui.MessageBoxes)
        ' The row before the line with no effect stays.
        Assert.Equal({"First", "Second", "Third", "Good"}, CheatDatabase.Query("SELECT Effect FROM [Alpha Racer] ORDER BY ID"))
    End Sub

    <Fact>
    Public Sub TheClearButtonsEmptyTheirBoxesAndCtrlASelectsAll()
        CheatDatabase.Install()
        Ui.Run(
            Sub()
                Dim Import = Opened()
                For Each Box In {Import.TextBox1, Import.TextBox2}
                    Box.Text = "patch=1,EE,s1"
                    Dim CtrlA As New KeyPressEventArgs(Convert.ToChar(1))
                    ' OnKeyPress is protected, so it is called through reflection. Character 1 is
                    ' what Ctrl+A types.
                    GetType(Control).GetMethod("OnKeyPress", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Box, {CtrlA})
                    Assert.True(CtrlA.Handled)
                    ' The selection length of 13 is the length of "patch=1,EE,s1", that is, the
                    ' whole text.
                    Assert.Equal(13, Box.SelectionLength)
                Next
                Import.BTNClearTXT1.PerformClick()
                Assert.Equal("", Import.TextBox1.Text)
                Assert.Equal("patch=1,EE,s1", Import.TextBox2.Text)
                Import.BTNClearTXT2.PerformClick()
                Assert.Equal("", Import.TextBox2.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub TheDisabledCodeImportListsTheGamesShowsAFileAndWritesTheCrcOntoTheFirstRow()
        CheatDatabase.Install()
        IO.File.WriteAllText(CheatDatabase.Folder & "DDDD4444.pnach", Pnach)
        Ui.Run(
            Sub()
                ' CodeImport is a separate form. It lists the games on Show.
                Dim Import As New CodeImport
                Import.Show()
                Assert.Equal({"Alpha Racer", "Beta Quest"}, Import.ComboImportGameList.Items.Cast(Of String))
                Import.BtnSelectPNACH.PerformClick()
                Assert.Equal(Pnach, Import.TxtBoxPnach.Text)
                Import.TXTGameName.Text = "Beta Quest"
                Import.TXTGameCRC.Text = "EEEE5555"
                Import.BtnBeginImport.PerformClick()
                ' A successful import here shows no message at all.
                Assert.Empty(Ui.MessageBoxes)
                ' A game with no table is reported, with the error itself in a second box.
                Import.TXTGameName.Text = "Gamma Land"
                Import.BtnBeginImport.PerformClick()
            End Sub,
            Sub(Dialog) Ui.ChooseFile(Dialog, CheatDatabase.Folder & "DDDD4444.pnach"))
        ' The failing Gamma Land import shows an "Error" box and then a second box captioned with
        ' the application name.
        Assert.Equal({"Error", "WindowsApp1"}, Ui.MessageBoxes)
        ' Only ID 1, the first row in ID order, gets EEEE5555. IDs 2 and 5 keep no CRC.
        Assert.Equal({"1|EEEE5555", "2|", "5|"}, CheatDatabase.Query("SELECT ID, [Game CRC Value] FROM [Beta Quest] ORDER BY ID"))
        ' Alpha Racer is untouched, so the CRC went only to the game named in TXTGameName.
        Assert.Equal({"1|AAAA1111", "2|", "3|"}, CheatDatabase.Query("SELECT ID, [Game CRC Value] FROM [Alpha Racer] ORDER BY ID"))
    End Sub
End Class
