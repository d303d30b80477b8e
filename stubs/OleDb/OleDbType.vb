' Stand-in for System.Data.OleDb over SQLite (Mono.Data.Sqlite): Mono has no OleDb provider.
' The parameter types the designer code declares, with the values of the framework's enum.

Namespace Global.System.Data.OleDb

    Friend Enum OleDbType
        SmallInt = 2
        [Integer] = 3
        [Single] = 4
        [Double] = 5
        [Decimal] = 14
        WChar = 130
        VarWChar = 202
        LongVarWChar = 203
    End Enum

End Namespace
