' STAND-IN for the program's Windows installer. It lays down here what that installer laid down
' on Windows: the folder InstallPath (~/ProjectUnification/) with the Readme, FAQ and Contribute
' documents, the cheats folder, the cheat database (made from StarterDatabase.sql when there is
' none yet, so that edits and imports are kept), and the settings Cheat_Database,
' Cheat_Directory and InstallPath that the program reads. Under Mono the registry is files under
' ~/.mono/registry. ProMode is left unset.
Imports Mono.Data.Sqlite

Module Installer

    Sub Main()
        Dim InstallPath As String = IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.Personal), "ProjectUnification") & IO.Path.DirectorySeparatorChar
        Dim CheatDatabase As String = InstallPath & "CheatDatabase.db"
        Dim CheatDirectory As String = InstallPath & "Cheats"
        Dim SetupFiles As String = AppDomain.CurrentDomain.BaseDirectory

        IO.Directory.CreateDirectory(CheatDirectory)
        For Each Document In {"Readme.rtf", "FAQ.rtf", "Contribute.rtf"}
            IO.File.Copy(IO.Path.Combine(SetupFiles, Document), InstallPath & Document, True)
        Next
        If Not IO.File.Exists(CheatDatabase) Then
            Using Connection As New SqliteConnection("Data Source=" & CheatDatabase)
                Connection.Open()
                Using Script As New SqliteCommand(IO.File.ReadAllText(IO.Path.Combine(SetupFiles, "StarterDatabase.sql")), Connection)
                    Script.ExecuteNonQuery()
                End Using
            End Using
        End If

        Dim SettingsKey As String = "HKEY_CURRENT_USER\Software\Example Software Company\Project Unification"
        Microsoft.Win32.Registry.SetValue(SettingsKey, "Cheat_Database", CheatDatabase)
        Microsoft.Win32.Registry.SetValue(SettingsKey, "Cheat_Directory", CheatDirectory)
        Microsoft.Win32.Registry.SetValue(SettingsKey, "InstallPath", InstallPath)
        Console.WriteLine("Installed in " & InstallPath)
    End Sub
End Module
