' Stand-in for System.Data.OleDb.OleDbConnection (Mono has no OleDb, and no Jet engine runs here).
' The connection string's Data Source names the database, an SQLite file (|DataDirectory| taken from
' the AppDomain's "DataDirectory" data, as ADO.NET does); with Extended Properties=Text it names a
' folder whose .csv files are read as tables (JetText.vb). Dates and Yes/No values: see JetSql.vb.

Imports System.Data.Common
Imports System.IO
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public NotInheritable Class OleDbConnection
        Inherits DbConnection

        Private _connectionString As String = ""
        Private _state As ConnectionState = ConnectionState.Closed
        Private _sqlite As SqliteConnection

        Public Sub New()
        End Sub

        Public Sub New(ByVal connectionString As String)
            _connectionString = connectionString
        End Sub

        Public Overrides Property ConnectionString() As String
            Get
                Return _connectionString
            End Get
            Set(ByVal value As String)
                _connectionString = value
            End Set
        End Property

        Private Function Setting(ByVal key As String) As String
            Dim builder As New DbConnectionStringBuilder()
            builder.ConnectionString = _connectionString
            Dim value As Object = Nothing
            If builder.TryGetValue(key, value) Then Return Convert.ToString(value)
            Return ""
        End Function

        Public Overrides ReadOnly Property DataSource() As String
            Get
                Return Setting("Data Source")
            End Get
        End Property

        Public Overrides ReadOnly Property Database() As String
            Get
                Return ""
            End Get
        End Property

        Public Overrides ReadOnly Property ServerVersion() As String
            Get
                ' Gives the SQLite engine's version, not a Jet provider's.
                Return _sqlite.ServerVersion
            End Get
        End Property

        Public Overrides ReadOnly Property State() As ConnectionState
            Get
                Return _state
            End Get
        End Property

        ''' <summary>The folder of a Text driver connection, or Nothing for a database.</summary>
        Friend ReadOnly Property TextFolder() As String
            Get
                If Not Setting("Extended Properties").Trim().StartsWith("text", StringComparison.OrdinalIgnoreCase) Then Return Nothing
                Return LocalPath(DataSource)
            End Get
        End Property

        Friend ReadOnly Property Sqlite() As SqliteConnection
            Get
                Return _sqlite
            End Get
        End Property

        ''' <summary>Data Source as a path of this machine: |DataDirectory| resolved, \ made /.</summary>
        Private Shared Function LocalPath(ByVal source As String) As String
            Const DATA_DIRECTORY As String = "|DataDirectory|"
            If source.StartsWith(DATA_DIRECTORY, StringComparison.OrdinalIgnoreCase) Then
                Dim folder As String = TryCast(AppDomain.CurrentDomain.GetData("DataDirectory"), String)
                If String.IsNullOrEmpty(folder) Then folder = AppDomain.CurrentDomain.BaseDirectory
                source = folder.TrimEnd("\"c, "/"c) & "\" & source.Substring(DATA_DIRECTORY.Length).TrimStart("\"c, "/"c)
            End If
            If Path.DirectorySeparatorChar = "/"c Then source = source.Replace("\"c, "/"c)
            Return source
        End Function

        ''' <summary>
        ''' Neither Open nor Close raises StateChange here, unlike OleDb.
        ''' </summary>
        Public Overrides Sub Open()
            If _state = ConnectionState.Open Then Throw New InvalidOperationException("The connection is already open.")
            Dim folder As String = TextFolder
            If folder IsNot Nothing Then
                If Not Directory.Exists(folder) Then Throw New DirectoryNotFoundException("'" & folder & "' is not a valid path.")
            Else
                Dim file As String = LocalPath(DataSource)
                If Not IO.File.Exists(file) Then Throw New FileNotFoundException("Could not find file '" & file & "'.", file)
                JetSql.Register()
                Dim builder As New SqliteConnectionStringBuilder()
                builder.DataSource = file
                builder.FailIfMissing = True
                _sqlite = New SqliteConnection(builder.ConnectionString)
                _sqlite.Open()
            End If
            _state = ConnectionState.Open
        End Sub

        Public Overrides Sub Close()
            If _sqlite IsNot Nothing Then
                _sqlite.Dispose()
                _sqlite = Nothing
            End If
            _state = ConnectionState.Closed
        End Sub

        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing Then Close()
            MyBase.Dispose(disposing)
        End Sub

        Public Overrides Sub ChangeDatabase(ByVal databaseName As String)
            Throw New NotSupportedException()
        End Sub

        Public Shadows Function BeginTransaction() As OleDbTransaction
            Return New OleDbTransaction(Me, _sqlite.BeginTransaction())
        End Function

        ''' <summary>
        ''' The isolation level is ignored here, whereas OleDb passes it to the provider.
        ''' </summary>
        Protected Overrides Function BeginDbTransaction(ByVal isolationLevel As IsolationLevel) As DbTransaction
            Return BeginTransaction()
        End Function

        Public Shadows Function CreateCommand() As OleDbCommand
            Return New OleDbCommand(Nothing, Me)
        End Function

        Protected Overrides Function CreateDbCommand() As DbCommand
            Return CreateCommand()
        End Function

    End Class

End Namespace
