' Stands in for System.Data.OleDb.OleDbEnumerator where the Access provider is missing (builds not
' made on Windows). The root enumerator lists the one provider the stand-in serves.
Namespace Global.System.Data.OleDb

    Public NotInheritable Class OleDbEnumerator

        ' One row; column 0 is SOURCES_NAME, as with the real enumerator.
        Public Shared Function GetRootEnumerator() As OleDbDataReader
            Dim sources As New DataTable()
            sources.Columns.Add("SOURCES_NAME", GetType(String))
            sources.Columns.Add("SOURCES_DESCRIPTION", GetType(String))
            sources.Rows.Add(OleDbConnection.ProviderName, "Access data files read as SQLite databases")
            Return New OleDbDataReader(sources.CreateDataReader())
        End Function
    End Class

End Namespace
