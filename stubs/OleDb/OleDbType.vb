' Stand-in for the Jet OLE DB provider's OleDbType (System.Data.OleDb); the work is done by Mono.Data.Sqlite.
Namespace Global.System.Data.OleDb

    Public Enum OleDbType
        SmallInt = 2
        [Integer] = 3
        [Single] = 4
        [Double] = 5
        [Date] = 7
        [Boolean] = 11
        WChar = 130
        LongVarBinary = 205
    End Enum

End Namespace
