Module UpdateCRC

    Public Sub UpdateCRC1()
        'Get the directory of the CHEAT_DATABASE
        Dim REGVRFY_CDB As String = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\Example Software Company\Project Unification", "Cheat_Database", Nothing)
        'Setup variables
        Dim strConnString As String
        Dim DBConn As New System.Data.OleDb.OleDbConnection
        'Define the connection and select for the Database
        strConnString = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" & REGVRFY_CDB
        DBConn.ConnectionString = strConnString
        'Get the dataset
        Dim DBData As New System.Data.DataSet
        DBConn.Open()
        Dim SQLStmtShowDatabase As String = "SELECT * FROM [" & Form1.GameList.SelectedItem & "] ORDER BY ID"
        Dim DBDataShowDatabaseSelectedTable As New System.Data.OleDb.OleDbDataAdapter(SQLStmtShowDatabase, DBConn)
        DBDataShowDatabaseSelectedTable.Fill(DBData, Form1.GameList.SelectedItem)
        'Do get the wonderful value; a game with no rows leaves the ID at 0, which no row has
        Dim CurrentlySelectedID As Integer
        If DBData.Tables(Form1.GameList.SelectedItem).Rows.Count > 0 Then CurrentlySelectedID = CInt(DBData.Tables(Form1.GameList.SelectedItem).Rows(0).Item(0))
        ' Only the row with that lowest ID is read for the game checksum. With no row read, the
        ' checksum is empty rather than the previously selected game's.
        Form1.TXTBoxCRCOverride.Text = "Selected Game CRC Value:  "
        Form1.CurrentlySelectedGameCRCValue = ""
        Dim SQLSelectCommand1 As String = "SELECT [Game CRC Value] FROM [" & Form1.GameList.SelectedItem & "]" & " WHERE ID=" & CurrentlySelectedID
        Dim DBSelectCommand1 As System.Data.OleDb.OleDbCommand = New System.Data.OleDb.OleDbCommand(SQLSelectCommand1, DBConn)
        Dim DbSelectRead1 As System.Data.OleDb.OleDbDataReader = DBSelectCommand1.ExecuteReader
        ' If several rows share that ID, the last row read sets both values.
        While DbSelectRead1.Read()
            Form1.TXTBoxCRCOverride.Text = ("Selected Game CRC Value:  " & DbSelectRead1("Game CRC Value").ToString) 'Set the textform to be GameCRCSelected.text so we get the cool CRC value name
            ' This is the value the rest of the form uses. The text box only displays it.
            Form1.CurrentlySelectedGameCRCValue = (DbSelectRead1("Game CRC Value").ToString) 'Set this form variable to the proper value
        End While
        DBConn.Close()
    End Sub
End Module
