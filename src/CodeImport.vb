Imports System.Data.OleDb
Imports System.IO
Imports Microsoft.Win32
''' <summary>
''' Lets the user load a PNACH file for viewing and write a game's checksum value into that game's
''' table in the cheat database.
''' </summary>
Public Class CodeImport
    Dim RegistryReadCheatDBValue As String
    'EXPERIMENTAL FEATURE ONLY. DISABLED FORM.
    Private Sub CodeImport_Load(sender As Object, e As EventArgs) Handles Me.Load
        'Read Registry Key for Cheat Database file location and then read out the last saved location
        Dim RegistryReadCheatDBValue As String
        ' The database path is read fresh from the per-user registry value "Cheat_Database" each
        ' time the form loads.
        RegistryReadCheatDBValue = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\Example Software Company\Project Unification", "Cheat_Database", Nothing)
        'Empty List so it to avoid a massive duplicate list if user canncels the file dialog
        ComboImportGameList.Items.Clear()
        'Create Database connection
        Dim objconnection As System.Data.OleDb.OleDbConnection = New System.Data.OleDb.OleDbConnection
        Dim dt As DataTable = Nothing

        objconnection.ConnectionString = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" & RegistryReadCheatDBValue
        ' The fourth schema restriction is the table type, so "Table" keeps system tables and
        ' views out of the game list.
        Dim restrict() As String = New String() {Nothing, Nothing, Nothing, "Table"}
        objconnection.Open()
        dt = objconnection.GetSchema("Tables", restrict)
        objconnection.Close()
        For i = 0 To dt.Rows.Count - 1
            ' Column 2 of a Tables schema row is the table name, and each game has its own table.
            ComboImportGameList.Items.Add(dt.Rows(i).Item(2).ToString)
        Next
        ' With no tables in the database, the list stays empty and nothing is selected.
        If ComboImportGameList.Items.Count > 0 Then ComboImportGameList.SelectedIndex = 0
    End Sub

    Private Sub BtnSelectPNACH_Click(sender As Object, e As EventArgs) Handles BtnSelectPNACH.Click
        'Create New Open File Dialog
        Dim OFD As New OpenFileDialog
        'Provide filter for file extension types
        OFD.Filter = ".PNACH Files|*.PNACH|.txt Text Files|*.txt"

        'Give the Open File Dialog a title
        OFD.Title = "Open PNACH File"
        'Provide the initial directory to search in ("C:\" = C drive)
        OFD.InitialDirectory = "C:\"
        'You cannot select any file that doesn't exists
        OFD.CheckFileExists = True
        'You cannot select a path that is invalid
        OFD.CheckPathExists = True
        'Assign the default extension to be used (do not use the period)
        OFD.DefaultExt = "PNACH"
        OFD.Multiselect = False

        'Did the user click OK in the Open File Dialog?
        If OFD.ShowDialog() = Windows.Forms.DialogResult.OK Then
            'Create new file stream and await rendering
            Dim PNACHStream As New StreamReader(OFD.FileName, True)
            ' The reader detects a byte-order mark, and the whole file is shown at once.
            Me.TxtBoxPnach.Text = PNACHStream.ReadToEnd
            PNACHStream.Close()
        End If
    End Sub

    Private Sub BtnBeginImport_Click(sender As Object, e As EventArgs) Handles BtnBeginImport.Click
        'Read Registry Key for Cheat Database file location
        RegistryReadCheatDBValue = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\Example Software Company\Project Unification", "Cheat_Database", Nothing)
        'Establish a new OLE Database connection
        Dim objconnection As System.Data.OleDb.OleDbConnection = New System.Data.OleDb.OleDbConnection
        Dim objConnectionString As String = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source =" & RegistryReadCheatDBValue
        objconnection.ConnectionString = objConnectionString

        ' A table name cannot be a parameter, so the game name is spliced in with "]" removed to
        ' keep it one bracketed identifier. Only the row with ID 1 is updated.
        Dim RowUpdate As String = "UPDATE [" & TXTGameName.Text.Replace("]", "") & "] SET [Game CRC Value] = ? WHERE ID= 1"

        Dim cmdWrite As OleDbCommand = New OleDbCommand(RowUpdate, objconnection)
        ' OleDb binds parameters by position to the "?" marker, not by this name.
        cmdWrite.Parameters.Add(New OleDbParameter("[Game CRC Value]", TXTGameCRC.Text))

        ' An open failure happens before the Try, so it skips the error message below.
        objconnection.Open()
        Try
            cmdWrite.ExecuteNonQuery()
        Catch ex As Exception
            MessageBox.Show("Something went wrong!", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            MsgBox(ex.ToString())
        Finally
            objconnection.Close()
        End Try
    End Sub
End Class
