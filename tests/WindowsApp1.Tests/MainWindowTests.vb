Imports WindowsApp1

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class MainWindowTests

    ''' <summary>
    ''' Returns the form's default instance, the one that the refresh modules and dialogs update.
    ''' </summary>
    Private Shared ReadOnly Property MainWindow As Form1
        Get
            Return Global.WindowsApp1.My.MyProject.Forms.Form1
        End Get
    End Property

    ''' <summary>
    ''' Converts the list items to strings so they can be compared with an array.
    ''' </summary>
    Private Shared Function Items(List As ListBox) As String()
        Return List.Items.Cast(Of Object).Select(Function(Item) Item.ToString()).ToArray()
    End Function

    <Fact>
    Public Sub StartListsTheGamesAndSelectsTheFirst()
        CheatDatabase.Install()
        Ui.Run(
            Sub()
                MainWindow.Show()
                Assert.Equal({"Alpha Racer", "Beta Quest"}, Items(MainWindow.GameList))
                ' Loading the list selects the first game, which also fills the cheats and the
                ' CRC.
                Assert.Equal(0, MainWindow.GameList.SelectedIndex)
            End Sub)
        ' A database with no game yet starts with empty lists.
        CheatDatabase.Install(CheatDatabase.NoGames)
        Ui.Run(
            Sub()
                MainWindow.Show()
                Assert.True(MainWindow.Visible)
                ' Clearing an empty list must not raise a selection that queries a missing table.
                Assert.Empty(MainWindow.GameList.Items)
            End Sub)
    End Sub

    <Fact>
    Public Sub PickingAGameListsItsEffectsInIdOrderAndShowsItsCrc()
        ' Adds a third game whose table has no rows.
        CheatDatabase.Install(CheatDatabase.TwoGames & "CREATE TABLE [Empty Game] (ID INTEGER PRIMARY KEY, Effect varchar, Code longtext, [Game CRC Value] varchar, Comment varchar);")
        Ui.Run(
            Sub()
                MainWindow.Show()
                ' Alpha Racer's rows were inserted as 3, 1, 2, and they are listed First, Second,
                ' Third because the list follows ID order.
                Assert.Equal({"First", "Second", "Third"}, Items(MainWindow.CheckedListBox1))
                MainWindow.GameList.SelectedIndex = 1
                Assert.Equal({"Health", "Money", "Levels"}, Items(MainWindow.CheckedListBox1))
                ' The CRC comes from Beta Quest's ID 1 row, the only row of that game that has
                ' one.
                Assert.Equal("Selected Game CRC Value:  BBBB2222", MainWindow.TXTBoxCRCOverride.Text)
                Assert.Equal("BBBB2222", MainWindow.CurrentlySelectedGameCRCValue)
                ' A game with no cheats has no CRC, and keeps none of the game picked before.
                MainWindow.GameList.SelectedIndex = 2
                Assert.Empty(MainWindow.CheckedListBox1.Items)
                Assert.Equal("Selected Game CRC Value:  ", MainWindow.TXTBoxCRCOverride.Text)
                Assert.Equal("", MainWindow.CurrentlySelectedGameCRCValue)
            End Sub)
    End Sub

    <Fact>
    Public Sub TheProfileHoldsTheCheckedCheatsUnderTheGamesCrc()
        CheatDatabase.Install()
        Ui.Run(
            Sub()
                MainWindow.Show()
                MainWindow.GameList.SelectedIndex = 1
                MainWindow.CheckedListBox1.SetItemChecked(0, True)
                ' Positions 0 and 2 are Health (ID 1) and Levels (ID 5).
                MainWindow.CheckedListBox1.SetItemChecked(2, True)
                MainWindow.BtnCreateProfile.PerformClick()
            End Sub)
        Assert.Equal({"Cheat Profile Created"}, Ui.MessageBoxes)
        ' Each cheat's Code is split on "~" into lines: h1~h2 gives two lines and l1~l2~l3 gives
        ' three. Money, which is unchecked, is absent.
        Dim Expected As String = String.Join(Environment.NewLine, "gametitle=Beta Quest", "", "//Health", "h1", "h2", "", "//Levels", "l1", "l2", "l3", "", "")
        ' The file is named after Beta Quest's CRC, not after its title.
        Assert.Equal(Expected, IO.File.ReadAllText(CheatDatabase.Folder & "Cheats/BBBB2222.pnach"))
        ' A database with no game yet writes no profile.
        CheatDatabase.Install(CheatDatabase.NoGames)
        Ui.Run(
            Sub()
                MainWindow.Show()
                MainWindow.BtnCreateProfile.PerformClick()
            End Sub)
        Assert.Empty(Ui.MessageBoxes)
        ' With no game selected, the button returns before it opens the database or writes
        ' anything.
        Assert.Empty(IO.Directory.GetFiles(CheatDatabase.Folder & "Cheats"))
    End Sub

    <Fact>
    Public Sub EditingACheatShowsItsValuesSavesTheNewOnesAndRefreshesTheList()
        CheatDatabase.Install()
        Dim Shown As String = Nothing
        Ui.Run(
            Sub()
                MainWindow.Show()
                MainWindow.GameList.SelectedIndex = 1
                MainWindow.CheckedListBox1.SelectedIndex = 0
                MainWindow.BtnEditCheat.PerformClick()
                ' The list shows the new effect only if ModCode refreshed it before the dialog
                ' returned.
                Assert.Equal({"Full Health", "Money", "Levels"}, Items(MainWindow.CheckedListBox1))
            End Sub,
            Sub(Window)
                Dim Edit = DirectCast(Window, ModCode)
                Shown = String.Join("|", Edit.TXTBoxCurEffect.Text, Edit.TXTBoxCurCode.Text, Edit.TXTBoxCurCom.Text)
                Edit.TXTBoxUpdateEffect.Text = "Full Health"
                Edit.TXTBoxUpdateCode.Text = "h3~h4"
                Edit.TXTBoxUpdateComment.Text = ""
                Edit.Button1.PerformClick()
            End Sub)
        Assert.Equal("Health|h1~h2|both players", Shown)
        Assert.Equal({"Code Update Successful"}, Ui.MessageBoxes)
        ' The ID and the CRC stay as they were, and the comment becomes empty.
        Assert.Equal({"1|Full Health|h3~h4|BBBB2222|"}, CheatDatabase.Query("SELECT * FROM [Beta Quest] WHERE ID = 1"))
    End Sub

    <Fact>
    Public Sub AnEmptyEffectIsRefusedWithTheCodesWarning()
        CheatDatabase.Install()
        Ui.Run(
            Sub()
                MainWindow.Show()
                ' This is Alpha Racer's second row, ID 2. Only the code box is filled, so the new
                ' effect is empty.
                MainWindow.CheckedListBox1.SelectedIndex = 1
                MainWindow.BtnEditCheat.PerformClick()
            End Sub,
            Sub(Window)
                Dim Edit = DirectCast(Window, ModCode)
                Edit.TXTBoxUpdateCode.Text = "x1"
                Edit.Button1.PerformClick()
                ' A refused save leaves ModCode open, so the test has to close it to end the
                ' dialog.
                Edit.Close()
            End Sub)
        Assert.Equal({"Unable To Edit Code"}, Ui.MessageBoxes)
        ' The row is unchanged after the refusal.
        Assert.Equal({"2|Second|c2||"}, CheatDatabase.Query("SELECT * FROM [Alpha Racer] WHERE ID = 2"))
    End Sub

    <Fact>
    Public Sub TheExampleWindowShowsTheTildeJoinedSampleAndOkClosesIt()
        CheatDatabase.Install()
        Dim Sample As String = Nothing
        Dim StillOpen As Boolean = True
        Ui.Run(
            Sub()
                MainWindow.Show()
                MainWindow.CheckedListBox1.SelectedIndex = 0
                MainWindow.BtnEditCheat.PerformClick()
            End Sub,
            Sub(Window)
                ' The handler is called first for ModCode and then for the Example window that
                ' BtnExample opens from it.
                If TypeOf Window Is ModCode Then
                    DirectCast(Window, ModCode).BtnExample.PerformClick()
                    Window.Close()
                Else
                    Sample = DirectCast(Window, Example).TextBox1.Text
                    DirectCast(Window, Example).Button1.PerformClick()
                    StillOpen = Window.Visible
                End If
            End Sub)
        ' The sample holds four code lines joined with "~".
        Assert.Equal(4, Sample.Split("~"c).Length)
        Assert.All(Sample.Split("~"c), Sub(Line) Assert.StartsWith("patch=1,EE,", Line))
        Assert.False(StillOpen)
    End Sub

    <Fact>
    Public Sub TheHelpWindowsLoadTheirDocumentsFromInstallPathOrTheCurrentFolder()
        CheatDatabase.Install()
        Ui.Run(
            Sub()
                MainWindow.Show()
                MainWindow.BtnReadme.PerformClick()
                MainWindow.BtnFAQ.PerformClick()
                MainWindow.BtnContribute.PerformClick()
                Assert.Contains("The main window", Global.WindowsApp1.My.MyProject.Forms.Readme.RichTextBox1.Text)
                Assert.Contains("What does ProMode show?", Global.WindowsApp1.My.MyProject.Forms.FAQ.RichTextBox1.Text)
                Assert.Contains("Sending codes", Global.WindowsApp1.My.MyProject.Forms.Contribute.RichTextBox1.Text)
            End Sub)
        ' Without InstallPath, the FAQ is expected to load from the current folder, so that folder
        ' is set to the program folder, where the documents lie.
        CheatDatabase.Forget("InstallPath")
        Environment.CurrentDirectory = AppDomain.CurrentDomain.BaseDirectory
        Ui.Run(
            Sub()
                Dim Help As New FAQ
                Help.Show()
                Assert.Contains("What does ProMode show?", Help.RichTextBox1.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub DonateHandsTheDonationPageToTheDesktopsOpener()
        CheatDatabase.Install()
        Dim Handed As String = CheatDatabase.Folder & "handed.txt"
        ' xdg-open runs the browser that BROWSER names with the address.
        IO.File.WriteAllText(CheatDatabase.Folder & "browser.sh", "echo ""$1"" > " & Handed & vbLf)
        Environment.SetEnvironmentVariable("BROWSER", "sh " & CheatDatabase.Folder & "browser.sh")
        Ui.Run(
            Sub()
                MainWindow.Show()
                MainWindow.BtnContribute.PerformClick()
                Global.WindowsApp1.My.MyProject.Forms.Contribute.Button1.PerformClick()
            End Sub)
        ' The opener is not waited for.
        For Tries = 1 To 50
            If IO.File.Exists(Handed) AndAlso IO.File.ReadAllText(Handed) <> "" Then Exit For
            Threading.Thread.Sleep(100)
        Next
        ' The donation address must arrive unchanged, followed by the newline that echo adds.
        Assert.Equal("HTTP://paypal.me/ExampleDonation" & vbLf, IO.File.ReadAllText(Handed))
    End Sub

    <Fact>
    Public Sub TheRefreshEntryPointsFillTheListsAsTheStartAndThePickDo()
        CheatDatabase.Install()
        Ui.Run(
            Sub()
                RefreshGameList.Main()
                Assert.Equal({"Alpha Racer", "Beta Quest"}, Items(MainWindow.GameList))
                ' The list is emptied first, so the next assertion shows that RefreshModule filled
                ' it again.
                MainWindow.CheckedListBox1.Items.Clear()
                RefreshModule.Main()
                Assert.Equal({"First", "Second", "Third"}, Items(MainWindow.CheckedListBox1))
            End Sub)
    End Sub
End Class
