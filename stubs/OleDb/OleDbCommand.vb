' Stands in for System.Data.OleDb.OleDbCommand where the Access provider is missing (builds not
' made on Windows). The statement text goes to SQLite unchanged; its ? markers take the values of
' Parameters in their order, as with OLE DB.

Namespace Global.System.Data.OleDb

    Public NotInheritable Class OleDbCommand
        Inherits DbCommand

        Private ReadOnly _parameters As New OleDbParameterCollection()

        Public Overrides Property CommandText As String = ""

        Public Overrides Property CommandType As CommandType = CommandType.Text

        Public Shadows Property Connection As OleDbConnection

        Public Shadows ReadOnly Property Parameters As OleDbParameterCollection
            Get
                Return _parameters
            End Get
        End Property

        ' Kept for the table adapters' Transaction property; no transaction is ever begun here.
        Public Shadows Property Transaction As OleDbTransaction

        ' DbDataAdapter.Update reads this: Both runs Insert and Update through ExecuteReader.
        Public Overrides Property UpdatedRowSource As UpdateRowSource = UpdateRowSource.Both

        Public Overrides Function ExecuteNonQuery() As Integer
            Using command As SqliteCommand = CreateSqliteCommand()
                Return command.ExecuteNonQuery()
            End Using
        End Function

        ' Fill and Update come here through DbCommand.ExecuteReader. The SQLite command lives on
        ' with the reader it returns and goes when that reader is closed.
        Protected Overrides Function ExecuteDbDataReader(behavior As CommandBehavior) As DbDataReader
            Return CreateSqliteCommand().ExecuteReader(behavior)
        End Function

        ' The SQLite command for this text on the open connection, with one unnamed value per ?
        ' in the order of Parameters.
        Private Function CreateSqliteCommand() As SqliteCommand
            If Connection Is Nothing OrElse Connection.State <> ConnectionState.Open Then
                Throw New InvalidOperationException("The command needs an open connection.")
            End If
            Dim command As New SqliteCommand(CommandText, Connection.Sqlite)
            For Each parameter As OleDbParameter In _parameters
                command.Parameters.Add(New SqliteParameter(parameter.DbType, parameter.Value))
            Next
            Return command
        End Function

        Protected Overrides Property DbConnection As DbConnection
            Get
                Return Connection
            End Get
            Set(value As DbConnection)
                Connection = DirectCast(value, OleDbConnection)
            End Set
        End Property

        Protected Overrides ReadOnly Property DbParameterCollection As DbParameterCollection
            Get
                Return _parameters
            End Get
        End Property

        Protected Overrides Property DbTransaction As DbTransaction
            Get
                Return Nothing
            End Get
            Set(value As DbTransaction)
                If value IsNot Nothing Then Throw New NotSupportedException()
            End Set
        End Property

        ' Required by DbCommand; the program never calls these.
        Public Overrides Property CommandTimeout As Integer

        Public Overrides Property DesignTimeVisible As Boolean

        Public Overrides Sub Cancel()
            Throw New NotSupportedException()
        End Sub

        Public Overrides Sub Prepare()
            Throw New NotSupportedException()
        End Sub

        Public Overrides Function ExecuteScalar() As Object
            Throw New NotSupportedException()
        End Function

        Protected Overrides Function CreateDbParameter() As DbParameter
            Throw New NotSupportedException()
        End Function
    End Class

End Namespace
