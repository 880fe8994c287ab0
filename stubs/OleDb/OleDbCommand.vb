' Stand-in for the Jet OLE DB provider's OleDbCommand (System.Data.OleDb), handing the work to
' Mono.Data.Sqlite: the SQL runs as written, its ? placeholders bound by position.
Namespace Global.System.Data.OleDb

    Public Class OleDbCommand
        Inherits Global.System.Data.Common.DbCommand

        Private ReadOnly _parameters As New OleDbParameterCollection()

        Public Sub New()
        End Sub

        Public Sub New(commandText As String, connection As OleDbConnection)
            Me.CommandText = commandText
            Me.Connection = connection
        End Sub

        Public Overrides Property CommandText As String = ""
        Public Overrides Property CommandTimeout As Integer = 30
        Public Overrides Property CommandType As CommandType = CommandType.Text
        Public Overrides Property DesignTimeVisible As Boolean = True
        Public Overrides Property UpdatedRowSource As UpdateRowSource = UpdateRowSource.Both
        Protected Overrides Property DbTransaction As Global.System.Data.Common.DbTransaction

        Public Shadows Property Connection As OleDbConnection

        Protected Overrides Property DbConnection As Global.System.Data.Common.DbConnection
            Get
                Return Connection
            End Get
            Set(value As Global.System.Data.Common.DbConnection)
                Connection = CType(value, OleDbConnection)
            End Set
        End Property

        Public Shadows ReadOnly Property Parameters As OleDbParameterCollection
            Get
                Return _parameters
            End Get
        End Property

        Protected Overrides ReadOnly Property DbParameterCollection As Global.System.Data.Common.DbParameterCollection
            Get
                Return _parameters
            End Get
        End Property

        Protected Overrides Function CreateDbParameter() As Global.System.Data.Common.DbParameter
            Return New OleDbParameter()
        End Function

        Public Overrides Function ExecuteNonQuery() As Integer
            Using command = CreateInnerCommand()
                Return command.ExecuteNonQuery()
            End Using
        End Function

        Public Overrides Function ExecuteScalar() As Object
            Using command = CreateInnerCommand()
                Return command.ExecuteScalar()
            End Using
        End Function

        Protected Overrides Function ExecuteDbDataReader(behavior As CommandBehavior) As Global.System.Data.Common.DbDataReader
            Return CreateInnerCommand().ExecuteReader(behavior)
        End Function

        ''' <summary>
        ''' Does nothing, unlike System.Data.OleDb, which prepares the command on the data source.
        ''' </summary>
        Public Overrides Sub Prepare()
        End Sub

        ''' <summary>
        ''' Does nothing, unlike System.Data.OleDb, which tries to stop a running command.
        ''' </summary>
        Public Overrides Sub Cancel()
        End Sub

        Private Function CreateInnerCommand() As Global.Mono.Data.Sqlite.SqliteCommand
            If Connection Is Nothing OrElse Connection.State <> ConnectionState.Open Then
                Throw New InvalidOperationException("The command requires an open and available Connection.")
            End If
            ' CommandType, parameter types and Direction are ignored here: the text always runs as
            ' SQL and output parameters get nothing back, unlike System.Data.OleDb.
            Dim command As New Global.Mono.Data.Sqlite.SqliteCommand(CommandText, Connection.Inner)
            command.CommandTimeout = CommandTimeout
            For Each parameter As OleDbParameter In _parameters
                Dim inner As New Global.Mono.Data.Sqlite.SqliteParameter()
                inner.Value = If(parameter.Value Is Nothing, DBNull.Value, parameter.Value)
                command.Parameters.Add(inner)
            Next
            Return command
        End Function

    End Class

End Namespace
