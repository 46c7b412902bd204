' Edits one cheat entry in an Access database whose path comes from the registry value
' Cheat_Database. On load, it reads the table named by the game selected in Form1.GameList and
' finds the entry's ID. It then fills the current-value boxes with that entry's Effect, Comment
' and Code. Saving repeats the same ID lookup and writes the three new values. Closing the form,
' after a save or otherwise, calls RefreshCodeList.
Imports System.Data.OleDb

Public Class ModCode
    Public Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Only code and effect are required; an empty comment is written as an empty string.
        If TXTBoxUpdateCode.Text = "" Or TXTBoxUpdateEffect.Text = "" Then
            MessageBox.Show("You must provide both a code (PNACH) and provide the code/cheat effect.", "Unable To Edit Code", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Else
            ' The registry path is placed unquoted into the connection string as Data Source.
            Dim regValueDB As String = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\Example Software Company\Project Unification", "Cheat_Database", Nothing)
            Dim CurrentMDBConn As OleDbConnection
            Dim ds As New DataSet
            Dim da As OleDbDataAdapter
            Dim classcheatvalID As Integer
            Dim con As String = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" & regValueDB
            CurrentMDBConn = New OleDbConnection()
            CurrentMDBConn.ConnectionString = con
            CurrentMDBConn.Open()
            Dim DatabaseReadString As String = "SELECT * FROM [" & Form1.GameList.SelectedItem & "] ORDER BY ID"
            da = New OleDbDataAdapter(DatabaseReadString, CurrentMDBConn)
            da.Fill(ds, Form1.GameList.SelectedItem)
            ' selectedcheatindexval is a position in ID order, not an ID. For example, with IDs 3,
            ' 7 and 12, index 1 gives ID 7. Column 0 is taken as the ID column.
            classcheatvalID = ds.Tables(Form1.GameList.SelectedItem).Rows(Form1.selectedcheatindexval).Item(0)
            ' New values are bound through ? placeholders. OleDb matches them by position, so the
            ' @ names are not used for matching. The table name and ID are concatenated in.
            Dim Databaseeffectupdate As String = "UPDATE [" & Form1.GameList.SelectedItem & "] SET [Effect]=? WHERE ID=" & classcheatvalID
            Dim Databasecodeupdate As String = "UPDATE [" & Form1.GameList.SelectedItem & "] SET [Code]=? WHERE ID=" & classcheatvalID
            Dim Databasecommentupdate As String = "UPDATE [" & Form1.GameList.SelectedItem & "] SET [Comment]=? WHERE ID=" & classcheatvalID
            Dim CommandDatabaseEffect As OleDbCommand = New OleDbCommand(Databaseeffectupdate, CurrentMDBConn)
            CommandDatabaseEffect.Parameters.AddWithValue("@Effect", TXTBoxUpdateEffect.Text)
            Dim CommandDatabaseCode As OleDbCommand = New OleDbCommand(Databasecodeupdate, CurrentMDBConn)
            CommandDatabaseCode.Parameters.AddWithValue("@Code", TXTBoxUpdateCode.Text)
            Dim CommandDatabaseComment As OleDbCommand = New OleDbCommand(Databasecommentupdate, CurrentMDBConn)
            CommandDatabaseComment.Parameters.AddWithValue("@Comment", TXTBoxUpdateComment.Text)
            ' The three updates run as separate statements. If a later one throws, the earlier
            ' ones stay written and the connection is left open.
            CommandDatabaseEffect.ExecuteNonQuery()
            CommandDatabaseCode.ExecuteNonQuery()
            CommandDatabaseComment.ExecuteNonQuery()
            CurrentMDBConn.Close()
            MessageBox.Show("The code has been edited successfully!", "Code Update Successful", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ' Closing raises FormClosed, which refreshes the code list.
            Me.Close()
        End If


    End Sub
    Private Sub ModCode_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim regValueDB As String = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\Example Software Company\Project Unification", "Cheat_Database", Nothing)
        Dim CurrentMDBConn As OleDbConnection
        Dim ds As New DataSet
        Dim da As OleDbDataAdapter
        Dim classcheatvalID As Integer
        Dim con As String = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" & regValueDB
        CurrentMDBConn = New OleDbConnection()
        CurrentMDBConn.ConnectionString = con
        CurrentMDBConn.Open()
        Dim DatabaseReadString As String = "SELECT * FROM [" & Form1.GameList.SelectedItem & "] ORDER BY ID"
        da = New OleDbDataAdapter(DatabaseReadString, CurrentMDBConn)
        da.Fill(ds, Form1.GameList.SelectedItem)
        ' Same lookup as in Button1_Click, so both handlers resolve the same entry only while
        ' Form1's selection is unchanged.
        classcheatvalID = ds.Tables(Form1.GameList.SelectedItem).Rows(Form1.selectedcheatindexval).Item(0)
        Dim DatabaseReadCheatEffectString As String = "SELECT [Effect] FROM [" & Form1.GameList.SelectedItem & "]" & " WHERE ID=" & classcheatvalID
        Dim DatabaseReadCheatComString As String = "SELECT [Comment] FROM [" & Form1.GameList.SelectedItem & "]" & " WHERE ID=" & classcheatvalID
        Dim DatabaseReadCheatCodeString As String = "SELECT [Code] FROM [" & Form1.GameList.SelectedItem & "]" & " WHERE ID=" & classcheatvalID
        Dim CommandCurEffect As OleDbCommand = New OleDbCommand(DatabaseReadCheatEffectString, CurrentMDBConn)
        Dim CommandCurCom As OleDbCommand = New OleDbCommand(DatabaseReadCheatComString, CurrentMDBConn)
        Dim CommandCurCode As OleDbCommand = New OleDbCommand(DatabaseReadCheatCodeString, CurrentMDBConn)
        Dim Reader As OleDbDataReader
        Reader = CommandCurEffect.ExecuteReader
        ' If several rows match, the last one read is shown. If none match, the box keeps its
        ' earlier text.
        While Reader.Read
            ' A database null becomes an empty string through ToString.
            TXTBoxCurEffect.Text = Reader.Item("Effect").ToString()
        End While
        ' The reader must be closed before the next ExecuteReader on the same connection.
        Reader.Close()
        Reader = CommandCurCom.ExecuteReader
        While Reader.Read
            TXTBoxCurCom.Text = Reader.Item("Comment").ToString()
        End While
        Reader.Close()
        Reader = CommandCurCode.ExecuteReader
        While Reader.Read
            TXTBoxCurCode.Text = Reader.Item("Code").ToString()
        End While
        Reader.Close()
        CurrentMDBConn.Close()
    End Sub
    Private Sub ModCode_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        ' Runs on any close, including one with no edit saved.
        RefreshCodeList()
    End Sub
    Private Sub BtnExample_Click(sender As Object, e As EventArgs) Handles BtnExample.Click
        ' Shown modally, so this form waits until Example is closed.
        Example.ShowDialog()
    End Sub
End Class
