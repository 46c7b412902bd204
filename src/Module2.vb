Module Module2

    Public Sub RefreshCodeList()
        Dim REGVRFY_CDB As String = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\Example Software Company\Project Unification", "Cheat_Database", Nothing)
        Dim strConnString As String
        Dim DBConn As New System.Data.OleDb.OleDbConnection
        Dim DBData As New System.Data.DataSet
        'Repopulate the list
        strConnString = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" & REGVRFY_CDB
        DBConn.ConnectionString = strConnString
        DBConn.Open()
        ' The selected game name is the table name, so it is bracketed to allow spaces in it.
        Dim SQLStmtShowDatabase As String = "SELECT * FROM [" & Form1.GameList.SelectedItem & "] ORDER BY ID"
        Dim DBDataShowDatabaseSelectedTable As New System.Data.OleDb.OleDbDataAdapter(SQLStmtShowDatabase, DBConn)
        DBDataShowDatabaseSelectedTable.Fill(DBData, Form1.GameList.SelectedItem)
        DBConn.Close()

        'Start checking stuff
        Form1.CheckedListBox1.Items.Clear()
        'Define the connection and select for the Database
        Dim SQLSelectCommand1 As String
        Dim DBSelectCommand1 As System.Data.OleDb.OleDbCommand
        Dim DbSelectRead1 As System.Data.OleDb.OleDbDataReader
        'Get the values in the cheat_database
        ' The same connection is reopened after being closed above.
        DBConn.Open()
        ' Rows are read in ID order, so list positions follow ID order.
        SQLSelectCommand1 = "SELECT Effect FROM [" & Form1.GameList.SelectedItem & "] ORDER BY ID"
        DBSelectCommand1 = New System.Data.OleDb.OleDbCommand(SQLSelectCommand1, DBConn)
        DbSelectRead1 = DBSelectCommand1.ExecuteReader
        'Loop through the database
        While DbSelectRead1.Read()
            Form1.CheckedListBox1.BeginUpdate()
            ' Each row's Effect value becomes one entry, in the order read.
            Form1.CheckedListBox1.Items.Add(DbSelectRead1("Effect"))
            Form1.CheckedListBox1.EndUpdate()
        End While
        'Close the connection for the dbconn
        DBConn.Close()
    End Sub
End Module
