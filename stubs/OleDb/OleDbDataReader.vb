' Stands in for System.Data.OleDb.OleDbDataReader where the Access provider is missing (builds not
' made on Windows). Only the enumerator returns one, and the program reads it row by row with
' Read and GetString inside a Using block.

Namespace Global.System.Data.OleDb

    Public NotInheritable Class OleDbDataReader
        Implements IDisposable

        Private ReadOnly _reader As DbDataReader

        Friend Sub New(reader As DbDataReader)
            _reader = reader
        End Sub

        Public Function Read() As Boolean
            Return _reader.Read()
        End Function

        Public Function GetString(ordinal As Integer) As String
            Return _reader.GetString(ordinal)
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
            _reader.Dispose()
        End Sub
    End Class

End Namespace
