' Stand-in for System.Data.OleDb.OleDbType (Mono has no OleDb): the parameter types the code and the
' typed dataset's TableAdapters name, with OleDb's own values. See JetSql.vb for how each is stored.

Namespace Global.System.Data.OleDb

    Public Enum OleDbType
        Empty = 0
        SmallInt = 2
        [Integer] = 3
        [Single] = 4
        [Double] = 5
        Currency = 6
        [Date] = 7
        BSTR = 8
        [Boolean] = 11
        [Variant] = 12
        [Decimal] = 14
        TinyInt = 16
        UnsignedTinyInt = 17
        BigInt = 20
        Guid = 72
        Binary = 128
        [Char] = 129
        WChar = 130
        Numeric = 131
        DBDate = 133
        DBTimeStamp = 135
        VarChar = 200
        LongVarChar = 201
        VarWChar = 202
        LongVarWChar = 203
        VarBinary = 204
        LongVarBinary = 205
    End Enum

End Namespace
