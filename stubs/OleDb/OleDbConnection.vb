' Stand-in for the Jet OLE DB provider's OleDbConnection (System.Data.OleDb), handing the work to
' Mono.Data.Sqlite: the .mdb named by Data Source is an SQLite database file.
Namespace Global.System.Data.OleDb

    Public Class OleDbConnection
        Inherits Global.System.Data.Common.DbConnection

        Private _connectionString As String = ""
        Private _dataSource As String = ""
        Friend Inner As Global.Mono.Data.Sqlite.SqliteConnection

        Public Sub New()
        End Sub

        Public Sub New(connectionString As String)
            Me.ConnectionString = connectionString
        End Sub

        Public Overrides Property ConnectionString As String
            Get
                Return _connectionString
            End Get
            Set(value As String)
                Dim keys As New Global.System.Data.Common.DbConnectionStringBuilder()
                keys.ConnectionString = value
                Dim source As Object = Nothing
                ' Only Data Source is kept and no Provider is needed, unlike System.Data.OleDb;
                ' the string can also be changed while the connection is open, which
                ' System.Data.OleDb refuses.
                _dataSource = If(keys.TryGetValue("Data Source", source), CStr(source), "")
                _connectionString = If(value, "")
            End Set
        End Property

        Public Overrides ReadOnly Property Database As String
            Get
                Return ""
            End Get
        End Property

        Public Overrides ReadOnly Property DataSource As String
            Get
                Return _dataSource
            End Get
        End Property

        Public Overrides ReadOnly Property ServerVersion As String
            Get
                If Inner Is Nothing Then Throw New InvalidOperationException("The connection is closed.")
                Return Inner.ServerVersion
            End Get
        End Property

        Public Overrides ReadOnly Property State As ConnectionState
            Get
                If Inner Is Nothing Then Return ConnectionState.Closed
                Return Inner.State
            End Get
        End Property

        Public Overrides Sub Open()
            If State = ConnectionState.Open Then Throw New InvalidOperationException("The connection is already open.")
            Dim keys As New Global.Mono.Data.Sqlite.SqliteConnectionStringBuilder()
            keys.DataSource = _dataSource
            keys.FailIfMissing = True
            Dim connection As New Global.Mono.Data.Sqlite.SqliteConnection(keys.ConnectionString)
            connection.Open()
            Inner = connection
        End Sub

        Public Overrides Sub Close()
            If Inner Is Nothing Then Return
            Inner.Dispose()
            Inner = Nothing
        End Sub

        Public Overrides Sub ChangeDatabase(databaseName As String)
            Throw New NotSupportedException()
        End Sub

        ''' <summary>
        ''' Always throws, unlike System.Data.OleDb, which starts a transaction.
        ''' </summary>
        Protected Overrides Function BeginDbTransaction(isolationLevel As IsolationLevel) As Global.System.Data.Common.DbTransaction
            Throw New NotSupportedException()
        End Function

        Protected Overrides Function CreateDbCommand() As Global.System.Data.Common.DbCommand
            Return New OleDbCommand("", Me)
        End Function

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing Then Close()
            MyBase.Dispose(disposing)
        End Sub

    End Class

End Namespace
