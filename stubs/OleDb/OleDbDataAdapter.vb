' Stand-in for the Jet OLE DB provider's OleDbDataAdapter (System.Data.OleDb); the work is done by
' Mono.Data.Sqlite through the adapter's OleDbCommands.
Namespace Global.System.Data.OleDb

    Public Class OleDbDataAdapter
        Inherits Global.System.Data.Common.DbDataAdapter

        Friend CommandBuilder As OleDbCommandBuilder

        Public Sub New()
        End Sub

        Public Sub New(selectCommand As OleDbCommand)
            Me.SelectCommand = selectCommand
        End Sub

        Protected Overrides Sub OnRowUpdating(value As Global.System.Data.Common.RowUpdatingEventArgs)
            If CommandBuilder IsNot Nothing Then CommandBuilder.HandleRowUpdating(value)
        End Sub

    End Class

End Namespace
