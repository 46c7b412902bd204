''' <summary>
''' Rebuilds Form1.GameList from the Access database whose path is read from the Cheat_Database
''' registry value. The "Table" restriction on the fourth schema column (TABLE_TYPE) keeps only user
''' tables. Column 2 of each schema row (TABLE_NAME) becomes one game entry. The first game is
''' selected only when at least one table exists.
''' </summary>
Module Module3

    Public Sub RefreshGameList1()
        Form1.GameList.Items.Clear()
        Dim REGVRFY_CDB As String = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\Example Software Company\Project Unification", "Cheat_Database", Nothing)
        Dim strConnString As String
        Dim DBConn As New System.Data.OleDb.OleDbConnection
        Dim dt As DataTable = Nothing
        Dim restrictionValues(3) As String
        restrictionValues(3) = "Table"
        strConnString = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" & REGVRFY_CDB
        DBConn.ConnectionString = strConnString
        DBConn.Open()
        dt = DBConn.GetSchema("Tables", restrictionValues)
        DBConn.Close()
        Dim i As Integer
        For i = 0 To dt.Rows.Count - 1
            Form1.GameList.Items.Add(dt.Rows(i)(2).ToString)
        Next i
        'Choose default datagrid view, when the database holds a game:
        If Form1.GameList.Items.Count > 0 Then Form1.GameList.SelectedIndex = 0
    End Sub
End Module
