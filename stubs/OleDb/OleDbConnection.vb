' Stands in for System.Data.OleDb.OleDbConnection where the Access provider is missing (builds not
' made on Windows). The connection string keeps its Access form; Open opens the file that Data
' Source names as a SQLite database through Mono.Data.Sqlite.

Namespace Global.System.Data.OleDb

    Public NotInheritable Class OleDbConnection
        Inherits DbConnection

        ' The one provider this stand-in serves. A connection string naming another one fails to
        ' open, and OleDbEnumerator lists this name.
        Friend Const ProviderName As String = "Microsoft.ACE.OLEDB.12.0"

        Private _connectionString As String = ""
        Private _sqlite As SqliteConnection

        Public Overrides Property ConnectionString As String
            Get
                Return _connectionString
            End Get
            Set(value As String)
                _connectionString = If(value, "")
            End Set
        End Property

        ' Closed until Open succeeds and again after Close.
        Public Overrides ReadOnly Property State As ConnectionState
            Get
                If _sqlite Is Nothing Then Return ConnectionState.Closed
                Return _sqlite.State
            End Get
        End Property

        ' The SQLite connection the commands run on while this one is open.
        Friend ReadOnly Property Sqlite As SqliteConnection
            Get
                Return _sqlite
            End Get
        End Property

        Public Overrides Sub Open()
            If State <> ConnectionState.Closed Then
                Throw New InvalidOperationException("The connection is already open.")
            End If
            Dim settings As New DbConnectionStringBuilder()
            settings.ConnectionString = _connectionString
            If Not String.Equals(CStr(settings("Provider")), ProviderName, StringComparison.OrdinalIgnoreCase) Then
                Throw New InvalidOperationException("The '" & CStr(settings("Provider")) & "' provider is not registered on the local machine.")
            End If
            ' A missing file is an error, as with Access; SQLite would create an empty one.
            Dim fileName As String = DataFilePath(CStr(settings("Data Source")))
            If Not File.Exists(fileName) Then
                Throw New FileNotFoundException("Could not find file '" & fileName & "'.", fileName)
            End If
            Dim sqliteSettings As New SqliteConnectionStringBuilder()
            sqliteSettings.DataSource = fileName
            Dim connection As New SqliteConnection(sqliteSettings.ConnectionString)
            connection.Open()
            _sqlite = connection
        End Sub

        Public Overrides Sub Close()
            If _sqlite IsNot Nothing Then
                _sqlite.Dispose()
                _sqlite = Nothing
            End If
        End Sub

        ' Data Source as the Access connection string writes it: |DataDirectory| stands for the
        ' AppDomain's DataDirectory (the program's folder when unset), and "\" separates folders.
        Private Shared Function DataFilePath(dataSource As String) As String
            Const DataDirectoryMacro As String = "|DataDirectory|"
            Dim fileName As String = dataSource.Replace("\"c, Path.DirectorySeparatorChar)
            If fileName.StartsWith(DataDirectoryMacro, StringComparison.OrdinalIgnoreCase) Then
                Dim dataDirectory As String = TryCast(AppDomain.CurrentDomain.GetData("DataDirectory"), String)
                If String.IsNullOrEmpty(dataDirectory) Then dataDirectory = AppDomain.CurrentDomain.BaseDirectory
                fileName = Path.Combine(dataDirectory, fileName.Substring(DataDirectoryMacro.Length).TrimStart(Path.DirectorySeparatorChar))
            End If
            Return Path.GetFullPath(fileName)
        End Function

        ' Required by DbConnection; the program never calls these.
        Public Overrides ReadOnly Property Database As String
            Get
                Return ""
            End Get
        End Property

        Public Overrides ReadOnly Property DataSource As String
            Get
                Return ""
            End Get
        End Property

        Public Overrides ReadOnly Property ServerVersion As String
            Get
                Throw New NotSupportedException()
            End Get
        End Property

        Public Overrides Sub ChangeDatabase(databaseName As String)
            Throw New NotSupportedException()
        End Sub

        Protected Overrides Function BeginDbTransaction(isolationLevel As IsolationLevel) As DbTransaction
            Throw New NotSupportedException()
        End Function

        Protected Overrides Function CreateDbCommand() As DbCommand
            Throw New NotSupportedException()
        End Function
    End Class

End Namespace
