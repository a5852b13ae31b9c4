' Stand-in for the Windows-only OLE DB provider: the connection hands the work on to SQLite.
' The Data Source of the connection string is a SQLite database file.
Namespace System.Data.OleDb

    Public Class OleDbConnection
        Inherits DbConnection

        Private _connectionString As String = String.Empty
        Private _sqlite As SqliteConnection

        Public Sub New()
        End Sub

        Public Overrides Property ConnectionString As String
            Get
                Return _connectionString
            End Get
            Set(ByVal value As String)
                _connectionString = If(value, String.Empty)
            End Set
        End Property

        ''' <summary>
        ''' The file named by Data Source: |DataDirectory| stands for the AppDomain data "DataDirectory"
        ''' where it is set, else the application's base folder.
        ''' </summary>
        Public Overrides ReadOnly Property DataSource As String
            Get
                Dim builder As New DbConnectionStringBuilder With {.ConnectionString = _connectionString}
                Dim value As Object = Nothing
                If Not builder.TryGetValue("Data Source", value) Then Return String.Empty
                Dim dataDirectory As String = If(TryCast(AppDomain.CurrentDomain.GetData("DataDirectory"), String), AppContext.BaseDirectory)
                Return CStr(value).Replace("|DataDirectory|", dataDirectory).Replace("\"c, IO.Path.DirectorySeparatorChar)
            End Get
        End Property

        Public Overrides ReadOnly Property Database As String
            Get
                Return String.Empty
            End Get
        End Property

        Public Overrides ReadOnly Property ServerVersion As String
            Get
                Return If(_sqlite Is Nothing, String.Empty, _sqlite.ServerVersion)
            End Get
        End Property

        Public Overrides ReadOnly Property State As ConnectionState
            Get
                Return If(_sqlite Is Nothing, ConnectionState.Closed, _sqlite.State)
            End Get
        End Property

        ''' <summary>The open SQLite connection; Nothing while this connection is closed.</summary>
        Friend ReadOnly Property Sqlite As SqliteConnection
            Get
                Return _sqlite
            End Get
        End Property

        ''' <summary>
        ''' Opens the file read-write and never creates it, so a wrong path fails here as it does with Jet.
        ''' </summary>
        Public Overrides Sub Open()
            If State <> ConnectionState.Closed Then Throw New InvalidOperationException("The connection is already open.")
            Dim builder As New SqliteConnectionStringBuilder With {.DataSource = DataSource, .Mode = SqliteOpenMode.ReadWrite, .Pooling = False}
            Dim connection As New SqliteConnection(builder.ToString())
            connection.Open()
            _sqlite = connection
        End Sub

        Public Overrides Sub Close()
            If _sqlite Is Nothing Then Return
            _sqlite.Dispose()
            _sqlite = Nothing
        End Sub

        Public Overrides Sub ChangeDatabase(ByVal databaseName As String)
            Throw New NotSupportedException()
        End Sub

        Protected Overrides Function BeginDbTransaction(ByVal isolationLevel As IsolationLevel) As DbTransaction
            Throw New NotSupportedException()
        End Function

        Protected Overrides Function CreateDbCommand() As DbCommand
            Return New OleDbCommand(String.Empty, Me)
        End Function

    End Class

End Namespace
