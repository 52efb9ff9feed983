' Stands in for System.Data.OleDb (OLE DB with the Jet provider), which Mono does not implement.
' These classes are compiled into the program, so Visual Basic takes them in place of System.Data's.
' They hand the SQL to SQLite through Mono.Data.Sqlite: the .mdb files named by the Jet connection
' strings are SQLite databases made from src/Database by scripts/make-data.sh.
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Class OleDbConnection
        Friend ReadOnly Connection As SqliteConnection

        ''' <summary>
        ''' Takes a Jet connection string and opens the file named by its Data Source. The provider
        ''' and the database password are not used. SQLite's native open does not read backslashes as
        ''' separators, so they are turned into slashes. Like Jet, opening a missing file fails.
        ''' </summary>
        Public Sub New(ByVal connectionString As String)
            Dim builder As New Common.DbConnectionStringBuilder
            builder.ConnectionString = connectionString
            Dim dataSource As String = CStr(builder("Data Source")).Replace("\", "/")
            Connection = New SqliteConnection("Data Source=" & dataSource & ";FailIfMissing=True")
        End Sub

        Public ReadOnly Property State() As ConnectionState
            Get
                Return Connection.State
            End Get
        End Property

        Public Sub Open()
            Connection.Open()
        End Sub
    End Class

    Public Class OleDbParameterCollection
        Private ReadOnly Command As SqliteCommand

        Friend Sub New(ByVal command As SqliteCommand)
            Me.Command = command
        End Sub

        ''' <summary>
        ''' OLE DB binds "?" parameters by position: the name is ignored and the value is added
        ''' unnamed, so SQLite binds it to the next "?".
        ''' </summary>
        Public Sub AddWithValue(ByVal parameterName As String, ByVal value As Object)
            Dim parameter As New SqliteParameter
            parameter.Value = value
            Command.Parameters.Add(parameter)
        End Sub
    End Class

    Public Class OleDbCommand
        Friend ReadOnly Command As SqliteCommand
        Private ReadOnly parametersValue As OleDbParameterCollection

        Public Sub New(ByVal cmdText As String, ByVal connection As OleDbConnection)
            Command = New SqliteCommand(cmdText, connection.Connection)
            parametersValue = New OleDbParameterCollection(Command)
        End Sub

        Public ReadOnly Property Parameters() As OleDbParameterCollection
            Get
                Return parametersValue
            End Get
        End Property

        Public Function ExecuteScalar() As Object
            Return Command.ExecuteScalar()
        End Function
    End Class

    Public Class OleDbDataAdapter
        Private selectCommandValue As OleDbCommand

        Public Sub New()
        End Sub

        Public Sub New(ByVal selectCommandText As String, ByVal selectConnection As OleDbConnection)
            selectCommandValue = New OleDbCommand(selectCommandText, selectConnection)
        End Sub

        Public ReadOnly Property SelectCommand() As OleDbCommand
            Get
                Return selectCommandValue
            End Get
        End Property

        ''' <summary>
        ''' Fills the named table of the data set with the rows of SelectCommand. A closed
        ''' connection is opened for the fill and closed again, as OLE DB does.
        ''' </summary>
        Public Function Fill(ByVal dataSet As DataSet, ByVal srcTable As String) As Integer
            Using adapter As New SqliteDataAdapter(selectCommandValue.Command)
                Return adapter.Fill(dataSet, srcTable)
            End Using
        End Function
    End Class

End Namespace
