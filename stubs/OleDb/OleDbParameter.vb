' Stands in for System.Data.OleDb.OleDbParameter where the Access provider is missing (builds not
' made on Windows). It keeps what DbDataAdapter.Update reads (source column, version, null
' mapping) and the value handed to SQLite.

Namespace Global.System.Data.OleDb

    Public NotInheritable Class OleDbParameter
        Inherits DbParameter

        Private ReadOnly _oleDbType As OleDbType

        ' The one constructor the table adapters call. Precision and scale are not kept: SQLite
        ' stores each number as it comes.
        Public Sub New(name As String, dataType As OleDbType, size As Integer, direction As ParameterDirection, precision As Byte, scale As Byte, sourceColumn As String, sourceVersion As DataRowVersion, sourceColumnNullMapping As Boolean, value As Object)
            ParameterName = name
            _oleDbType = dataType
            Me.Size = size
            Me.Direction = direction
            Me.SourceColumn = sourceColumn
            Me.SourceVersion = sourceVersion
            Me.SourceColumnNullMapping = sourceColumnNullMapping
            Me.Value = value
        End Sub

        Public Overrides Property Value As Object

        Public Overrides Property ParameterName As String

        Public Overrides Property Size As Integer

        Public Overrides Property Direction As ParameterDirection

        Public Overrides Property SourceColumn As String

        Public Overrides Property SourceVersion As DataRowVersion

        ' True on the IsNull_ parameters: Update then sends 1 for a DBNull original and 0 otherwise.
        Public Overrides Property SourceColumnNullMapping As Boolean

        Public Overrides Property IsNullable As Boolean

        ' Follows the OleDbType given to the constructor.
        Public Overrides Property DbType As DbType
            Get
                Select Case _oleDbType
                    Case OleDbType.Integer
                        Return DbType.Int32
                    Case OleDbType.Numeric
                        Return DbType.Decimal
                    Case Else
                        Return DbType.String
                End Select
            End Get
            Set(value As DbType)
                Throw New NotSupportedException()
            End Set
        End Property

        ' Required by DbParameter; the program never calls it.
        Public Overrides Sub ResetDbType()
            Throw New NotSupportedException()
        End Sub
    End Class

End Namespace
