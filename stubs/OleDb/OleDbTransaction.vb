' Stands in for System.Data.OleDb.OleDbTransaction where the Access provider is missing (builds not
' made on Windows). Only the type is needed: the table adapters declare fields and properties of
' it, but nothing begins a transaction.
Namespace Global.System.Data.OleDb

    Public NotInheritable Class OleDbTransaction

        Private Sub New()
        End Sub
    End Class

End Namespace
