Imports Mono.Data.Sqlite

''' <summary>
''' Lays down a cheat database of the program's layout with Mono.Data.Sqlite (outside the program
''' the OleDb names are ambiguous) and points the settings at it, as the installer does.
''' </summary>
Friend Module CheatDatabase

    Private Const SettingsPath As String = "Software\Example Software Company\Project Unification"
    Friend Const SettingsKey As String = "HKEY_CURRENT_USER\" & SettingsPath
    Friend Folder As String

    ''' <summary>
    ''' Alpha Racer's rows were added out of ID order; Beta Quest's IDs have a gap.
    ''' </summary>
    Friend Const TwoGames As String =
        "CREATE TABLE [Alpha Racer] (ID INTEGER PRIMARY KEY, Effect varchar, Code longtext, [Game CRC Value] varchar, Comment varchar);" &
        "INSERT INTO [Alpha Racer] VALUES (3, 'Third', 'c3', NULL, NULL), (1, 'First', 'c1', 'AAAA1111', NULL), (2, 'Second', 'c2', NULL, NULL);" &
        "CREATE TABLE [Beta Quest] (ID INTEGER PRIMARY KEY, Effect varchar, Code longtext, [Game CRC Value] varchar, Comment varchar);" &
        "INSERT INTO [Beta Quest] VALUES (1, 'Health', 'h1~h2', 'BBBB2222', 'both players'), (2, 'Money', 'm1', NULL, NULL), (5, 'Levels', 'l1~l2~l3', NULL, NULL);"

    ''' <summary>
    ''' Makes a database file that holds no game yet.
    ''' </summary>
    Friend Const NoGames As String = "VACUUM"

    Friend Sub Install(Optional sql As String = TwoGames)
        Folder = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName()) & IO.Path.DirectorySeparatorChar
        IO.Directory.CreateDirectory(Folder & "Cheats")
        Query(sql)
        Microsoft.Win32.Registry.SetValue(SettingsKey, "Cheat_Database", Folder & "CheatDatabase.db")
        Microsoft.Win32.Registry.SetValue(SettingsKey, "Cheat_Directory", Folder & "Cheats")
        ' The documents are copied beside the program.
        Microsoft.Win32.Registry.SetValue(SettingsKey, "InstallPath", AppDomain.CurrentDomain.BaseDirectory)
    End Sub

    Friend Sub Forget(setting As String)
        Microsoft.Win32.Registry.CurrentUser.OpenSubKey(SettingsPath, True).DeleteValue(setting)
    End Sub

    ''' <summary>
    ''' Runs sql on the database and returns each row's values joined with "|".
    ''' </summary>
    Friend Function Query(sql As String) As List(Of String)
        Dim Rows As New List(Of String)
        Using Connection As New SqliteConnection("Data Source=" & Folder & "CheatDatabase.db")
            Connection.Open()
            Using Reader = New SqliteCommand(sql, Connection).ExecuteReader()
                While Reader.Read()
                    Rows.Add(String.Join("|", Enumerable.Range(0, Reader.FieldCount).Select(Function(Column) Reader(Column).ToString())))
                End While
            End Using
        End Using
        Return Rows
    End Function
End Module
