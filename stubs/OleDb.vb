' STAND-IN for System.Data.OleDb: the Jet OLE DB provider that SystemHelper.QueryFirstValue
' opens can't be had under Mono. These classes hand the given SQL, its parameter and the
' connection string's Data Source on to SQLite through Mono.Data.Sqlite.
Imports Mono.Data.Sqlite

Namespace OleDb

    Public NotInheritable Class OleDbConnection
        Implements IDisposable

        Friend ReadOnly Connection As SqliteConnection

        ''' <summary>
        ''' Keeps only the Data Source of the connection string.
        ''' </summary>
        Public Sub New(ByVal connectionString As String)
            Dim builder As New Common.DbConnectionStringBuilder
            builder.ConnectionString = connectionString
            Connection = New SqliteConnection("Data Source=" & CStr(builder("Data Source")))
        End Sub

        Public Sub Open()
            Connection.Open()
        End Sub

        Public Sub Close()
            Connection.Close()
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            Connection.Dispose()
        End Sub

    End Class

    Public NotInheritable Class OleDbCommand

        Friend ReadOnly Command As SqliteCommand
        Public ReadOnly Parameters As OleDbParameterCollection

        Public Sub New(ByVal commandText As String, ByVal connection As OleDbConnection)
            Command = New SqliteCommand(commandText, connection.Connection)
            Parameters = New OleDbParameterCollection(Command)
        End Sub

    End Class

    Public NotInheritable Class OleDbParameterCollection

        Private ReadOnly _command As SqliteCommand

        Friend Sub New(ByVal command As SqliteCommand)
            _command = command
        End Sub

        ''' <summary>
        ''' OLE DB binds each ? by position, so the name is not handed on.
        ''' </summary>
        Public Sub AddWithValue(ByVal parameterName As String, ByVal value As Object)
            Dim parameter As New SqliteParameter
            parameter.Value = value
            _command.Parameters.Add(parameter)
        End Sub

    End Class

    Public NotInheritable Class OleDbDataAdapter
        Implements IDisposable

        Private ReadOnly _adapter As SqliteDataAdapter

        Public Sub New(ByVal selectCommand As OleDbCommand)
            _adapter = New SqliteDataAdapter(selectCommand.Command)
        End Sub

        Public Function Fill(ByVal dataSet As DataSet) As Integer
            Return _adapter.Fill(dataSet)
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
            _adapter.Dispose()
        End Sub

    End Class

End Namespace
