' STAND-IN for the Access database engine (Provider=Microsoft.ACE.OLEDB.12.0) that the program
' reaches through System.Data.OleDb. That engine cannot be had here and Mono's own OleDb is not
' implemented, so these classes are compiled into the program in its place. They hand the work to
' SQLite through Mono.Data.Sqlite; the connection string's Data Source is the database file.
' Only the members that the program calls are here.
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Class OleDbConnection
        Friend ReadOnly Engine As New SqliteConnection

        Property ConnectionString As String
            Get
                Return Engine.ConnectionString
            End Get
            Set(value As String)
                Engine.ConnectionString = value
            End Set
        End Property

        Sub Open()
            Engine.Open()
        End Sub

        Sub Close()
            Engine.Close()
        End Sub

        ''' <summary>
        ''' For "Tables" with the table type restriction "Table", one row per user table, its name in
        ''' column 2 as in the OLE DB schema.
        ''' </summary>
        Function GetSchema(collectionName As String, restrictionValues As String()) As DataTable
            Return Engine.GetSchema(collectionName, restrictionValues)
        End Function
    End Class

    Class OleDbParameter
        Friend ReadOnly Value As Object

        Sub New(name As String, value As Object)
            Me.Value = value
        End Sub
    End Class

    Class OleDbParameterCollection
        Friend ReadOnly Items As New List(Of OleDbParameter)

        Sub Add(parameter As OleDbParameter)
            Items.Add(parameter)
        End Sub

        Sub AddWithValue(name As String, value As Object)
            Items.Add(New OleDbParameter(name, value))
        End Sub
    End Class

    Class OleDbCommand
        ReadOnly Engine As SqliteCommand
        ReadOnly Property Parameters As New OleDbParameterCollection

        Sub New(commandText As String, connection As OleDbConnection)
            ' Access's AutoNumber type Counter, on the first column of a new table, becomes SQLite's
            ' auto-numbered integer key: 1, 2, 3 ... in insert order.
            Engine = New SqliteCommand(Regex.Replace(commandText, "^(CREATE TABLE (\[[^\]]*\]|\S+) \(\w+ )Counter\b", "$1INTEGER PRIMARY KEY", RegexOptions.IgnoreCase), connection.Engine)
        End Sub

        Function ExecuteNonQuery() As Integer
            BindParameters()
            Return Engine.ExecuteNonQuery()
        End Function

        Function ExecuteReader() As OleDbDataReader
            BindParameters()
            Return New OleDbDataReader(Engine.ExecuteReader())
        End Function

        ''' <summary>
        ''' OLE DB binds the "?" markers by position, not by name, so the values go to SQLite
        ''' unnamed and in the order they were added.
        ''' </summary>
        Private Sub BindParameters()
            Engine.Parameters.Clear()
            For Each Parameter In Parameters.Items
                Engine.Parameters.Add(New SqliteParameter With {.Value = Parameter.Value})
            Next
        End Sub
    End Class

    Class OleDbDataReader
        ReadOnly Engine As SqliteDataReader

        Sub New(engine As SqliteDataReader)
            Me.Engine = engine
        End Sub

        Function Read() As Boolean
            Return Engine.Read()
        End Function

        Sub Close()
            Engine.Close()
        End Sub

        Default ReadOnly Property Item(name As String) As Object
            Get
                Return Engine(name)
            End Get
        End Property
    End Class

    Class OleDbDataAdapter
        ReadOnly Engine As SqliteDataAdapter

        Sub New(selectCommandText As String, selectConnection As OleDbConnection)
            Engine = New SqliteDataAdapter(selectCommandText, selectConnection.Engine)
        End Sub

        Function Fill(dataSet As DataSet, srcTable As String) As Integer
            Return Engine.Fill(dataSet, srcTable)
        End Function
    End Class
End Namespace
