' Stand-in for the Jet OLE DB provider's OleDbCommandBuilder (System.Data.OleDb); the work is done
' by Mono.Data.Sqlite, whose schema table describes the adapter's SELECT.
Namespace Global.System.Data.OleDb

    Public Class OleDbCommandBuilder
        Inherits Global.System.Data.Common.DbCommandBuilder

        Public Sub New()
        End Sub

        Public Sub New(adapter As OleDbDataAdapter)
            DataAdapter = adapter
        End Sub

        ''' <summary>
        ''' Empty here, unlike System.Data.OleDb, which copies the column's OleDbType, precision and
        ''' scale from the schema row.
        ''' </summary>
        Protected Overrides Sub ApplyParameterInfo(parameter As Global.System.Data.Common.DbParameter, row As DataRow, statementType As StatementType, whereClause As Boolean)
        End Sub

        Protected Overloads Overrides Function GetParameterName(parameterOrdinal As Integer) As String
            Return "p" & parameterOrdinal
        End Function

        Protected Overloads Overrides Function GetParameterName(parameterName As String) As String
            Return parameterName
        End Function

        Protected Overrides Function GetParameterPlaceholder(parameterOrdinal As Integer) As String
            Return "?"
        End Function

        Protected Overrides Sub SetRowUpdatingHandler(adapter As Global.System.Data.Common.DbDataAdapter)
            Dim oleDbAdapter = CType(adapter, OleDbDataAdapter)
            If adapter Is DataAdapter Then
                If oleDbAdapter.CommandBuilder Is Me Then oleDbAdapter.CommandBuilder = Nothing
            Else
                oleDbAdapter.CommandBuilder = Me
            End If
        End Sub

        Friend Sub HandleRowUpdating(e As Global.System.Data.Common.RowUpdatingEventArgs)
            RowUpdatingHandler(e)
        End Sub

    End Class

End Namespace
