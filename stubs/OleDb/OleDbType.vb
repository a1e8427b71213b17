' Stands for System.Data.OleDb.OleDbType (same values): the OLE DB types the table adapters give
' their parameters.
Namespace Global.System.Data.OleDb

    Public Enum OleDbType
        SmallInt = 2
        [Integer] = 3
        [Double] = 5
        [Date] = 7
        [Boolean] = 11
        UnsignedTinyInt = 17
        WChar = 130
        LongVarWChar = 203
    End Enum

End Namespace
