Imports System.IO
Imports System.Data.OleDb

Public Class CodeConversion

    ''' <summary>
    ''' Path of the cheat database, read from the registry in CodeConversion_Load. Every connection
    ''' string in this form is built from it.
    ''' </summary>
    Dim RegistryReadCheatDBValue As String
    ''' <summary>
    ''' Set only after a new game table is created, so the lists refreshed on closing are reloaded
    ''' only in that case.
    ''' </summary>
    Dim ChangesMade As Boolean = False


    Private Sub BTNOpnPNACH_Click(sender As Object, e As EventArgs) Handles BTNOpnPNACH.Click

        'Display dialog box to have user look for PNACH file to open:
        Dim iStreamReader As IO.StreamReader
        Dim ofdOpenPNACH As New OpenFileDialog
        ofdOpenPNACH.Filter = ".PNACH Files|*.PNACH|.txt Text Files|*.txt"
        ofdOpenPNACH.Title = "Open PNACH File"
        ' With no stored Cheat_Directory value this is Nothing, and the dialog opens at its
        ' default folder.
        ofdOpenPNACH.InitialDirectory = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\Example Software Company\Project Unification", "Cheat_Directory", Nothing)
        ofdOpenPNACH.CheckFileExists = True
        ofdOpenPNACH.CheckPathExists = True
        ofdOpenPNACH.DefaultExt = "PNACH"
        ofdOpenPNACH.Multiselect = False

        'If the user clicks "OK" in the open file dialog box, then open the cheat file in the main window:
        If ofdOpenPNACH.ShowDialog() = DialogResult.OK Then
            ' True lets a byte order mark pick the encoding. Without one, the reader uses UTF-8.
            iStreamReader = New IO.StreamReader(ofdOpenPNACH.FileName, True)
            'replace the textbox text for the cheat file with the newly opened text:
            TextBox1.Text = iStreamReader.ReadToEnd()
            iStreamReader.Close()

            'Automatically get CRC value from document name and also the game name from gametitle field:
            TXTGameCRC.Text = Path.GetFileNameWithoutExtension(ofdOpenPNACH.FileName)
            For Each line In TextBox1.Lines
                ' If several lines contain "gametitle=", the last one wins.
                If line.Contains("gametitle=") Then
                    TXTGameName.Text = line
                    ' Drops the first 10 characters, the length of "gametitle=". The name is only
                    ' right when the key starts the line: "gametitle=Some Game" gives "Some Game".
                    TXTGameName.Text = TXTGameName.Text.Remove(0, 10)
                End If
            Next
        End If

    End Sub

    ''' <summary>
    ''' Preview-only conversion that adds an "Effect;Code" header row. The same loop runs in
    ''' BtnBeginImport_Click without the header, so change both together or the saved file and the
    ''' import will differ.
    ''' </summary>
    Private Sub BtnConvertOnly_Click(sender As Object, e As EventArgs) Handles BtnConvertOnly.Click

        'The convert only button won't do anything more than make the cheats in the proper format for Access to import them
        'without actually doing anything with a database.  It is just convenient in case the user knows how to use Access and
        'wants to manually do the import themselves.

        TextBox2.Text = "Effect;Code" & Environment.NewLine

        'Convert case text from PNACH dialect to a format we can import from .CSV format to MS Access:
        For Each line In TextBox1.Lines
            ' Worked example: the input lines "//Infinite Health", "patch=1,EE,0010,word,1",
            ' "patch=0,EE,0020,word,2" and "" become the single line "Infinite
            ' Health;patch=1,EE,0010,word,1~patch=1,EE,0020,word,2". Only a blank input line
            ' starts a new output line, so entries must be separated by blank lines or they merge.
            line = line.Trim
            ' Any line holding "//" becomes an effect name ending in ";", even if it also holds
            ' code.
            If line.Contains("//") Then
                'if the line contains comments (indicated with double slashes //) and has nothing but comments, then put a semi
                'colon at the end of the line so that all the text leading up to the semicolon becomes the effect in MS Access
                'and there is no code present to become the code entry in the row of the table that the effect name will be in:
                TextBox2.AppendText(line & ";")
            ElseIf line = Nothing Then
                'if there is a space between lines of code or if we are at the end of the lines of code, then 
                'we need to create a space in the document to account for this:
                TextBox2.AppendText(Environment.NewLine)
            Else
                'if there is a normal line of code with an effect name, then put a tilde at the end of the line; then later we
                'will be able to cleanly find and remove only the last tilde in the strings held in a TextBox1 array of strings:
                TextBox2.AppendText(line + "~")
            End If

            ' Runs after every appended line and strips every "//" in the whole output so far,
            ' including any inside code text.
            If TextBox2.Text.Contains("//") Then
                TextBox2.Text = TextBox2.Text.Replace("//", "")
            End If

            ' Rewrites every "patch=0" anywhere in the output, including inside effect names.
            If TextBox2.Text.Contains("patch=0") Then
                'Switch value from zero to one in every case.
                TextBox2.Text = TextBox2.Text.Replace("patch=0", "patch=1")
            End If
        Next

        'Use a string array to trim trailing tildes from ends of code entryline and to place each needed line of code, effect
        'name, CRC value, etc. into their own line by replacing the newline id that was stripped from the text by whatever
        'control we were using.  Then store those lines in a new string array:
        Dim Lines() As String
        Lines = TextBox2.Lines

        'Since the text of each line is currently stripped of the carriage return that delimits the line, we need to add each
        'line into the text box and add a carriage return to the very end of each line text:
        TextBox2.Clear()

        'iterate through the modifed text string saved in a string array and make a change to the text in the box:
        For Each line In Lines
            ' TrimEnd removes all trailing tildes. The tildes between code lines stay and act as
            ' separators inside the Code field.
            TextBox2.AppendText(line.TrimEnd("~") + Environment.NewLine)
        Next

    End Sub

    Private Sub TextBox1_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox1.KeyPress

        ' Ctrl+A arrives in KeyPress as character code 1. Marking it handled keeps that character
        ' from reaching the text box after the selection.
        If e.KeyChar = Convert.ToChar(1) Then
            CType(sender, TextBox).SelectAll()
            e.Handled = True
        End If

    End Sub

    Private Sub TextBox2_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox2.KeyPress

        ' Same Ctrl+A select-all handling as TextBox1.
        If e.KeyChar = Convert.ToChar(1) Then
            CType(sender, TextBox).SelectAll()
            e.Handled = True
        End If

    End Sub

    Private Sub BTNClearTXT1_Click(sender As Object, e As EventArgs) Handles BTNClearTXT1.Click

        'clear the text box:
        TextBox1.Clear()

    End Sub

    Private Sub BTNClearTXT2_Click(sender As Object, e As EventArgs) Handles BTNClearTXT2.Click

        'clear the text box:
        TextBox2.Clear()

    End Sub

    Private Sub CodeConversion_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' A missing ProMode value counts as 1 and shows the two convert-only buttons. Values other
        ' than 0 or 1 leave the designer setting, which hides them.
        If My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\Example Software Company\Project Unification", "ProMode", 1) = 1 Then
            BtnSavAccsImport.Visible = True
            BtnConvertOnly.Visible = True
        End If
        If My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\Example Software Company\Project Unification", "ProMode", 1) = 0 Then
            BtnSavAccsImport.Visible = False
            BtnConvertOnly.Visible = False
        End If

        'Other file related tasks:
        Label1.ForeColor = Color.Blue
        TXTGameCRC.Clear()
        TXTGameName.Clear()
        TextBox1.Clear()
        TextBox2.Clear()

        'Get the location of the cheat database from the registry:
        RegistryReadCheatDBValue = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\Example Software Company\Project Unification", "Cheat_Database", Nothing)

        'I want to grab all the table names from the database and put them into the combo box so that the user can
        'only select one that is available to them.  First thing we need to do is refresh the list so that we get rid of any
        'stale items that might hang below the items that we are going to add to the drop down list.

        'Now we need to load the database values from the project unification code database into this code conversion dropdown
        'so that the user provides only existing game names when wanting to add codes to a game which has previously been
        'imported to the database.
        'Dimension variables so that we can store the game and code information in the database:
        ComboImportGameList.Items.Clear()
        Dim dbConnectCode As New OleDbConnection
        Dim CheatTables As DataTable = Nothing

        'Then, connect to the database specified by the user:
        dbConnectCode.ConnectionString = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" + RegistryReadCheatDBValue

        'Restrict the schema to tables only:
        Dim SchemaRestrictions(3) As String
        ' The four restrictions are catalog, schema, table name and table type. Only the type is
        ' set, so system tables and views are left out and each listed entry is one game table.
        SchemaRestrictions(3) = "Table"

        'get the schema from the database (This means for xls, mdb, etc. the names of tabs, query names, table names, macro
        'names, module names, etc.):
        dbConnectCode.Open()
        CheatTables = dbConnectCode.GetSchema("Tables", SchemaRestrictions)
        dbConnectCode.Close()

        'The table names are held in the third column of the data table, so I loop through rows of the data table and add
        'items to the combo box until I have added them all.  I decrement by one because I started my row variable at zero
        'and I want to stop when I get to the last row rather than the amount of rows that are present.
        For row = 0 To CheatTables.Rows.Count - 1 Step 1
            ' Column 2 of the OLE DB Tables schema is TABLE_NAME.
            ComboImportGameList.Items.Add(CheatTables.Rows(row).Item(2).ToString)
        Next row

        'default the DB choices to the first item in the game listing box, when there is one:
        If ComboImportGameList.Items.Count > 0 Then ComboImportGameList.SelectedIndex = 0
    End Sub

    Private Sub BtnSavAccsImport_Click(sender As Object, e As EventArgs) Handles BtnSavAccsImport.Click

        Dim svdSaveImportables As New SaveFileDialog
        svdSaveImportables.Filter = ".txt Text Files|*.txt"
        svdSaveImportables.Title = "Save MS Access Delimited Text File"
        svdSaveImportables.InitialDirectory = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\Example Software Company\Project Unification", "Cheat_Directory", Nothing)
        svdSaveImportables.OverwritePrompt = True

        'If the user clicks "OK" in the save file dialog box, then this section will save the file to the document with the name
        'entered by the user in the save file dialog box by writing all text from the text box to a newly created text file:
        If svdSaveImportables.ShowDialog = DialogResult.OK Then
            ' Overwrites any existing file with the text box contents exactly as shown, header row
            ' included.
            File.WriteAllText(svdSaveImportables.FileName, TextBox2.Text)
        End If

    End Sub

    ''' <summary>
    ''' Validates input, converts TextBox1 into TextBox2, creates a game table when a new game is
    ''' chosen, inserts one row per effect, then stores the CRC for a new game.
    ''' </summary>
    Private Sub BtnBeginImport_Click(sender As Object, e As EventArgs) Handles BtnBeginImport.Click

        Dim CheatCode As String
        Dim CheatEffect As String
        Dim CodeLines() As String
        Dim ToTheDB As String

        'Error checking section:
        If TextBox1.Text = "" Then
            MessageBox.Show("You must provide a PNACH file or PNACH file text to import into the Project Unification code database.", "No PNACH Text", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        If RadioMergeCodes.Checked = False And RadioNewGameCodes.Checked = False Then
            MessageBox.Show("You must choose whether you want to add the PNACH file codes to an existing game in the database or create a new game in the database.", "Selection Needed", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        If RadioNewGameCodes.Checked = True Then
            If TXTGameCRC.Text = "" Or TXTGameName.Text = "" Then
                MessageBox.Show("You must provide both a game name and game CRC value for the new game codes that you are importing to the Project Unification code database.", "Game Name & CRC Required", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Exit Sub
            End If
            ' The name is placed between square brackets as the table name in every SQL statement,
            ' so a bracket inside it would end the identifier early.
            If TXTGameName.Text.Contains("[") Or TXTGameName.Text.Contains("]") Then
                MessageBox.Show("The game name may not contain square brackets.", "Invalid Game Name", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Exit Sub
            End If
        End If

        'Convert code text from PNACH dialect to MS Access dialect and remove extra carriage returns:
        TextBox2.Clear()

        'Convert case text from PNACH dialect to a format we can import from .CSV format to MS Access:
        For Each line In TextBox1.Lines
            line = line.Trim
            If line.Contains("//") Then
                'if the line contains comments (indicated with double slashes //) and has nothing but comments, then put a semi
                'colon at the end of the line so that all the text leading up to the semicolon becomes the effect in MS Access
                'and there is no code present to become the code entry in the row of the table that the effect name will be in:
                TextBox2.AppendText(line & ";")
            ElseIf line = Nothing Then
                'if there is a space between lines of code or if we are at the end of the lines of code, then 
                'we need to create a space in the document to account for this:
                TextBox2.AppendText(Environment.NewLine)
            Else
                'if there is a normal line of code with an effect name, then put a tilde at the end of the line; then later we
                'will be able to cleanly find and remove only the last tilde in the strings held in a TextBox1 array of strings:
                TextBox2.AppendText(line + "~")
            End If

            If TextBox2.Text.Contains("//") Then
                TextBox2.Text = TextBox2.Text.Replace("//", "")
            End If

            If TextBox2.Text.Contains("patch=0") Then
                'Switch value from zero to one in every case.
                TextBox2.Text = TextBox2.Text.Replace("patch=0", "patch=1")
            End If
        Next

        'Use a string array to trim trailing tildes from ends of code entry lines and to place each needed line of code, effect
        'name, CRC value, etc. into their own line by replacing the newline id that was stripped from the text by whatever
        'control we were using.  Then store those lines in a new string array:
        Dim Lines() As String
        Lines = TextBox2.Lines

        'Since the text of each line is currently stripped of the carriage return that delimits the line, we need to add each
        'line into the text box and add a carriage return to the very end of each line text:
        TextBox2.Clear()

        'Iterate through the modifed text string saved in a string array and make a change to the text in the box:
        For Each line In Lines
            TextBox2.AppendText(line.TrimEnd("~") + Environment.NewLine)
        Next

        'Keep the converted lines so that they can be written into the database below:
        CodeLines = TextBox2.Lines

        'Now it is time to write a database related to the cheat name and import the values:
        'if game name data doesn't already exist in it, then we need to first add a
        'new table procedure with the needed game name entry.  Then, we can perform
        'the same tasks that we would with any other cheat import data after we have
        'ensured that the correct table exists.  So, the first step is to create the
        'new table if it does not already exist.

        'Table name is based on game name provided:
        'This code section will create a new table if one is needed for the code entries to exist within it:
        Dim varCodeDBString As String
        If RadioNewGameCodes.Checked = True Then
            Dim codeDatabaseConnect As New OleDbConnection()
            varCodeDBString = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source =" & RegistryReadCheatDBValue
            codeDatabaseConnect.ConnectionString = varCodeDBString
            ' Each game is its own table. ID is an Access AutoNumber, so rows are numbered in
            ' insert order. Comment is never written by this form.
            Dim sqlcodeCreateTable As String = "CREATE TABLE [" + TXTGameName.Text + "] (ID Counter, Effect varchar, Code longtext, [Game CRC Value] varchar, Comment varchar)"
            Dim TableCreateCommand As New OleDbCommand(sqlcodeCreateTable, codeDatabaseConnect)
            codeDatabaseConnect.Open()
            ' If the table cannot be created, for example because it already exists, the method
            ' exits before any code is inserted.
            Try
                TableCreateCommand.ExecuteNonQuery()
                codeDatabaseConnect.Close()
                MessageBox.Show("The new game entry was added to the database successfully!  The code importation process will now begin.  Please be patient.", "New Game Entry Created!", MessageBoxButtons.OK, MessageBoxIcon.Information)

                'Changes were made to the code database, so its value has been set to TRUE and the database will refresh:
                ChangesMade = True

                'I want to grab all the table names from the database and put them into the combo box so that the user can
                'only select one that is available to them.  First thing we need to do is refresh the list so that we get rid of any
                'stale items that might hang below the items that we are going to add to the drop down list.

                'First, we need to clear the contents of the combo box so that we don't get double ups and incorrect names when new
                'imports have been added to the database without the program having been closed:
                ComboImportGameList.Items.Clear()
                ' Reloads the game list the same way CodeConversion_Load does, so the new table
                ' can be picked for later merges.
                Dim dbConnectCheat As New OleDbConnection
                Dim CheatTables As DataTable = Nothing

                'Then, connect to the database specified by the user:
                dbConnectCheat.ConnectionString = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" + RegistryReadCheatDBValue

                'Restrict the schema to tables only:
                Dim SchemaRestrictions(3) As String
                SchemaRestrictions(3) = "Table"

                'get the schema from the database (This means for xls, mdb, etc. the names of tabs, query names, table names, macro
                'names, module names, etc.):
                dbConnectCheat.Open()
                CheatTables = dbConnectCheat.GetSchema("Tables", SchemaRestrictions)
                dbConnectCheat.Close()

                'The table names are held in the third column of the data table, so I loop through rows of the data table and add
                'items to the combo box until I have added them all.  I decrement by one because I started my row variable at zero
                'and I want to stop when I get to the last row rather than the amount of rows that are present.
                For row = 0 To CheatTables.Rows.Count - 1 Step 1
                    ComboImportGameList.Items.Add(CheatTables.Rows(row).Item(2).ToString)
                Next row

                'default the DB choices to the first item in the game listing box:
                ComboImportGameList.SelectedIndex = 0

            Catch Ex As Exception
                MessageBox.Show("Something went wrong!  It is possible that this same game name may already exist in the database, or you are using characters in the name that are not allowed.", "Code Import Process Failed", MessageBoxButtons.OK, MessageBoxIcon.Error)
                codeDatabaseConnect.Close()
                Exit Sub
            End Try
        End If

        'This code section will write the game code information into the table:
        Dim Scode As String
        Dim FullGameCode() As String
        Dim CodeDBConnection As String
        Try
            ' Empty lines, which two blank lines in a row in the PNACH text or a blank first line
            ' leave, are skipped. Import stops at a line that is only ";", which is what a bare
            ' "//" line converts to.
            For Each code In CodeLines
                If code = "" Then
                    Continue For
                End If
                code = code.Trim()
                If code = ";" Then
                    Exit For
                End If
                ' For a merge, the target is whatever game is selected in the combo box.
                If RadioMergeCodes.Checked = True Then
                    ToTheDB = ComboImportGameList.Text
                Else
                    ToTheDB = TXTGameName.Text
                End If
                ' Gametitle and comment lines are swapped for the "dummy;code" marker and skipped.
                ' If a gametitle line has no blank line after it, the effect joined to it is
                ' skipped too.
                If code.Contains("gametitle=") Then
                    'do nothing with the value:
                    code = "dummy;code"
                End If
                If code.Contains("comment:") Then
                    'do nothing with the value:
                    code = "dummy;code"
                End If
                If code <> "dummy;code" Then
                    ' Text before the first ";" is the effect, and the text after it, up to any
                    ' second ";", is the code. A line with no ";" throws here; the outer Catch
                    ' then shows the format error, and rows already inserted remain.
                    FullGameCode = code.Split(";")
                    CheatEffect = FullGameCode(0)
                    CheatCode = FullGameCode(1)

                    'Now, make the addition to the database:
                    Dim codeDatabaseConnect As New OleDbConnection()
                    CodeDBConnection = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source =" & RegistryReadCheatDBValue
                    codeDatabaseConnect.ConnectionString = CodeDBConnection
                    Scode = "INSERT INTO [" + ToTheDB + "] (Effect, Code) values (?, ?)"
                    Dim CodeInsertCommand As New OleDbCommand(Scode, codeDatabaseConnect)

                    ' OLE DB binds "?" placeholders by position, so these must be added in the
                    ' same order as the columns in the statement.
                    CodeInsertCommand.Parameters.Add(New OleDbParameter("Effect", CheatEffect))
                    CodeInsertCommand.Parameters.Add(New OleDbParameter("Code", CheatCode))
                    codeDatabaseConnect.Open()
                    Try
                        CodeInsertCommand.ExecuteNonQuery()
                    Finally
                        codeDatabaseConnect.Close()
                    End Try
                End If
            Next
            ' Reached only if every row was inserted.
            MessageBox.Show("The code importation process was successful!", "Success!", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Catch Ex As Exception
            MessageBox.Show("Something went wrong!  Are you sure you have your PNACH file in the correct format as shown in the example?", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

        'Write the game CRC value to the cheat database:
        'Add the CRC value to the proper table in the database if the user imported
        'PNACH data to the database by using a new game entry:
        If RadioNewGameCodes.Checked = True Then
            Dim CRCDatabaseConnect As New OleDbConnection
            Dim CRCCheatDataSet As New DataSet
            Dim CRCDBConnect As String
            Dim CRCDBAdaptor As OleDbDataAdapter

            'Set the database connection and get the necessary columns from the 
            'database if the table for the cheat already exists:
            CRCDBConnect = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" & RegistryReadCheatDBValue
            CRCDatabaseConnect.ConnectionString = CRCDBConnect
            CRCDatabaseConnect.Open()

            Dim CRCDBSelect As String
            CRCDBSelect = "SELECT * FROM [" & TXTGameName.Text & "] ORDER BY ID"
            CRCDBAdaptor = New OleDbDataAdapter(CRCDBSelect, CRCDatabaseConnect)
            CRCDBAdaptor.Fill(CRCCheatDataSet, TXTGameName.Text)

            'Now that the needed data is available, set the CRC value for the game and
            'close the database connection:
            Dim CRCIDVal As Integer
            ' Column 0 is ID and rows are ordered by it, so the CRC goes only on the first
            ' inserted row of the new table. With no rows the ID stays 0, which no row has, so
            ' nothing is updated.
            If CRCCheatDataSet.Tables(TXTGameName.Text).Rows.Count > 0 Then CRCIDVal = CRCCheatDataSet.Tables(TXTGameName.Text).Rows(0).Item(0)
            Dim CRCDBUpdate As String
            ' The ID is an Integer read from the table, while the CRC text itself is passed as a
            ' parameter.
            CRCDBUpdate = "UPDATE [" & TXTGameName.Text & "] SET [Game CRC Value]=? WHERE ID=" & CRCIDVal
            Dim CRCDBCommand As New OleDbCommand(CRCDBUpdate, CRCDatabaseConnect)
            CRCDBCommand.Parameters.Add(New OleDbParameter("GameCRC", TXTGameCRC.Text))
            CRCDBCommand.ExecuteNonQuery()
            CRCDatabaseConnect.Close()
        End If

    End Sub

    Private Sub CodeConversion_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing

        ' Both refreshes run only when this form created a table.
        If ChangesMade = True Then
            Call Module3.RefreshGameList1()
        End If

        If ChangesMade = True Then
            Call Module2.RefreshCodeList()
        End If

    End Sub

    ''' <summary>
    ''' Choosing a new game enables name and CRC and disables the existing-game list.
    ''' RadioMergeCodes_CheckedChanged applies the mirror image, so both handlers leave the same
    ''' state whichever fires.
    ''' </summary>
    Private Sub RadioNewGameCodes_CheckedChanged(sender As Object, e As EventArgs) Handles RadioNewGameCodes.CheckedChanged
        If RadioNewGameCodes.Checked = True Then
            ComboImportGameList.Enabled = False
            TXTGameCRC.Enabled = True
            TXTGameName.Enabled = True
        End If

        If RadioNewGameCodes.Checked = False Then
            ComboImportGameList.Enabled = True
            TXTGameCRC.Enabled = False
            TXTGameName.Enabled = False
        End If
    End Sub

    Private Sub RadioMergeCodes_CheckedChanged(sender As Object, e As EventArgs) Handles RadioMergeCodes.CheckedChanged
        If RadioMergeCodes.Checked = True Then
            ComboImportGameList.Enabled = True
            TXTGameCRC.Enabled = False
            TXTGameName.Enabled = False
        End If

        If RadioMergeCodes.Checked = False Then
            ComboImportGameList.Enabled = False
            TXTGameCRC.Enabled = True
            TXTGameName.Enabled = True
        End If
    End Sub
End Class
