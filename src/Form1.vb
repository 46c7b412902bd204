''' <summary>
''' The main window: the games of the cheat database, the cheats of the selected game, and the
''' buttons that start the other jobs.
''' </summary>
Public Class Form1

    ''' <summary>
    ''' The CRC of the selected game, set by UpdateCRC1. The cheat profile is named after it.
    ''' </summary>
    Public CurrentlySelectedGameCRCValue As String
    ''' <summary>
    ''' Position of the selected cheat in CheckedListBox1. ModCode edits the row at this position
    ''' in ID order.
    ''' </summary>
    Public selectedcheatindexval As Integer

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        'Fill the game list; selecting the first game fills the cheats and the CRC:
        Module3.RefreshGameList1()
    End Sub

    Private Sub GameList_SelectedIndexChanged(sender As Object, e As EventArgs) Handles GameList.SelectedIndexChanged
        ' Clearing the list raises this too, with no game selected.
        If GameList.SelectedIndex >= 0 Then
            Module2.RefreshCodeList()
            UpdateCRC.UpdateCRC1()
        End If
    End Sub

    Private Sub CheckedListBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CheckedListBox1.SelectedIndexChanged
        selectedcheatindexval = CheckedListBox1.SelectedIndex
    End Sub

    Private Sub BtnEditCheat_Click(sender As Object, e As EventArgs) Handles BtnEditCheat.Click
        If CheckedListBox1.SelectedIndex < 0 Then
            MessageBox.Show("Select the cheat that you want to edit first.", "No Cheat Selected", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Else
            'ModCode saves, closes and refreshes the code list itself. A new window each time starts
            'with empty boxes for the new values:
            Using EditCheat As New ModCode
                EditCheat.ShowDialog()
            End Using
        End If
    End Sub

    ''' <summary>
    ''' Writes the checked cheats of the selected game as the PNACH file
    ''' "CurrentlySelectedGameCRCValue.pnach" in the Cheat_Directory folder, in the format that
    ''' CodeConversion reads back.
    ''' </summary>
    Private Sub BtnCreateProfile_Click(sender As Object, e As EventArgs) Handles BtnCreateProfile.Click
        'A database with no game yet has nothing to write:
        If GameList.SelectedIndex < 0 Then Exit Sub
        Dim REGVRFY_CDB As String = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\Example Software Company\Project Unification", "Cheat_Database", Nothing)
        Dim REGVRFY_CDIR As String = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\Example Software Company\Project Unification", "Cheat_Directory", Nothing)
        Dim DBConn As New System.Data.OleDb.OleDbConnection
        Dim DBData As New DataSet
        CreateCheatProfile.CreateCheatArray()

        'The checked positions are row positions in ID order, as in the code list:
        DBConn.ConnectionString = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" & REGVRFY_CDB
        DBConn.Open()
        Dim DBDataSelectedTable As New System.Data.OleDb.OleDbDataAdapter("SELECT * FROM [" & GameList.SelectedItem & "] ORDER BY ID", DBConn)
        DBDataSelectedTable.Fill(DBData, GameList.SelectedItem)
        DBConn.Close()

        'The game title, a blank line, then each cheat: its effect as a comment, one line per code
        'line (the Code field joins them with "~"), and a blank line:
        Dim Profile As String = "gametitle=" & GameList.SelectedItem & Environment.NewLine & Environment.NewLine
        For Each CheatIndex In CreateCheatProfileArray
            Dim Cheat As DataRow = DBData.Tables(GameList.SelectedItem).Rows(CheatIndex)
            Profile &= "//" & Cheat("Effect").ToString & Environment.NewLine & Cheat("Code").ToString.Replace("~", Environment.NewLine) & Environment.NewLine & Environment.NewLine
        Next
        Dim ProfilePath As String = IO.Path.Combine(REGVRFY_CDIR, CurrentlySelectedGameCRCValue & ".pnach")
        IO.File.WriteAllText(ProfilePath, Profile)
        MessageBox.Show("The cheat profile was written to " & ProfilePath, "Cheat Profile Created", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    Private Sub BtnImport_Click(sender As Object, e As EventArgs) Handles BtnImport.Click
        'CodeConversion refreshes this window's lists itself when it has created a game:
        Using ImportCodes As New CodeConversion
            ImportCodes.ShowDialog()
        End Using
    End Sub

    Private Sub BtnReadme_Click(sender As Object, e As EventArgs) Handles BtnReadme.Click
        Readme.Show()
    End Sub

    Private Sub BtnFAQ_Click(sender As Object, e As EventArgs) Handles BtnFAQ.Click
        FAQ.Show()
    End Sub

    Private Sub BtnContribute_Click(sender As Object, e As EventArgs) Handles BtnContribute.Click
        Contribute.Show()
    End Sub
End Class
