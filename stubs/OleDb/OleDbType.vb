' Stands in for System.Data.OleDb.OleDbType where the Access provider is missing (builds not made on
' Windows): the three types the table adapters' parameters use, with their OLE DB numbers.
Namespace Global.System.Data.OleDb

    Public Enum OleDbType
        [Integer] = 3
        Numeric = 131
        VarWChar = 202
    End Enum

End Namespace
