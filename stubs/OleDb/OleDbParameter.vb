' Stand-in for the Jet OLE DB provider's OleDbParameter (System.Data.OleDb); the work is done by
' Mono.Data.Sqlite, which gets the Value by position.
Namespace Global.System.Data.OleDb

    Public Class OleDbParameter
        Inherits Global.System.Data.Common.DbParameter

        Public Sub New()
        End Sub

        Public Sub New(name As String, value As Object)
            ParameterName = name
            Me.Value = value
        End Sub

        ''' <summary>
        ''' Precision and scale are dropped here, unlike System.Data.OleDb, which stores them.
        ''' </summary>
        Public Sub New(name As String, dataType As OleDbType, size As Integer, direction As ParameterDirection, precision As Byte, scale As Byte, sourceColumn As String, sourceVersion As DataRowVersion, sourceColumnNullMapping As Boolean, value As Object)
            ParameterName = name
            OleDbType = dataType
            Me.Size = size
            Me.Direction = direction
            Me.SourceColumn = sourceColumn
            Me.SourceVersion = sourceVersion
            Me.SourceColumnNullMapping = sourceColumnNullMapping
            Me.Value = value
        End Sub

        ''' <summary>
        ''' Stays WChar until set, unlike System.Data.OleDb, which infers the type from Value.
        ''' </summary>
        Public Property OleDbType As OleDbType = OleDbType.WChar
        Public Overrides Property ParameterName As String = ""
        Public Overrides Property Value As Object
        Public Overrides Property Direction As ParameterDirection = ParameterDirection.Input
        Public Overrides Property Size As Integer
        Public Overrides Property IsNullable As Boolean
        Public Overrides Property SourceColumn As String = ""
        Public Overrides Property SourceVersion As DataRowVersion = DataRowVersion.Current
        Public Overrides Property SourceColumnNullMapping As Boolean

        Public Overrides Property DbType As DbType
            Get
                Select Case OleDbType
                    Case OleDbType.SmallInt : Return DbType.Int16
                    Case OleDbType.Integer : Return DbType.Int32
                    Case OleDbType.Single : Return DbType.Single
                    Case OleDbType.Double : Return DbType.Double
                    Case OleDbType.Date : Return DbType.DateTime
                    Case OleDbType.Boolean : Return DbType.Boolean
                    Case OleDbType.LongVarBinary : Return DbType.Binary
                    Case Else : Return DbType.String
                End Select
            End Get
            Set(value As DbType)
                Select Case value
                    Case DbType.Int16 : OleDbType = OleDbType.SmallInt
                    Case DbType.Int32 : OleDbType = OleDbType.Integer
                    Case DbType.Single : OleDbType = OleDbType.Single
                    Case DbType.Double : OleDbType = OleDbType.Double
                    Case DbType.Date, DbType.DateTime : OleDbType = OleDbType.Date
                    Case DbType.Boolean : OleDbType = OleDbType.Boolean
                    Case DbType.Binary : OleDbType = OleDbType.LongVarBinary
                    ' Any other DbType, such as Int64 or Decimal, becomes WChar, unlike
                    ' System.Data.OleDb, which maps these to BigInt and Decimal.
                    Case Else : OleDbType = OleDbType.WChar
                End Select
            End Set
        End Property

        Public Overrides Sub ResetDbType()
            OleDbType = OleDbType.WChar
        End Sub

    End Class

End Namespace
