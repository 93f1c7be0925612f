' Stand-in for System.Data.OleDb.OleDbCommand (Mono has no OleDb, and no Jet engine runs here): the
' Jet SQL is translated (JetSql.vb) and run by SQLite on the connection's database, the ?
' parameters bound by position; on a Text driver connection, SELECT * FROM [file.csv] reads the file.

Imports System.Data.Common
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public NotInheritable Class OleDbCommand
        Inherits DbCommand

        Private _text As String = ""
        Private _connection As OleDbConnection
        Private _transaction As OleDbTransaction
        Private ReadOnly _parameters As New OleDbParameterCollection
        Private _type As CommandType = CommandType.Text
        Private _timeout As Integer = 30
        Private _rowSource As UpdateRowSource = UpdateRowSource.Both
        Private _visible As Boolean = True

        Public Sub New()
        End Sub

        Public Sub New(ByVal cmdText As String)
            _text = cmdText
        End Sub

        Public Sub New(ByVal cmdText As String, ByVal connection As OleDbConnection)
            _text = cmdText
            _connection = connection
        End Sub

        Public Sub New(ByVal cmdText As String, ByVal connection As OleDbConnection, ByVal transaction As OleDbTransaction)
            Me.New(cmdText, connection)
            _transaction = transaction
        End Sub

        Public Overrides Property CommandText() As String
            Get
                Return _text
            End Get
            Set(ByVal value As String)
                _text = value
            End Set
        End Property

        Public Overrides Property CommandTimeout() As Integer
            Get
                Return _timeout
            End Get
            Set(ByVal value As Integer)
                _timeout = value
            End Set
        End Property

        Public Overrides Property CommandType() As CommandType
            Get
                Return _type
            End Get
            Set(ByVal value As CommandType)
                _type = value
            End Set
        End Property

        Public Shadows Property Connection() As OleDbConnection
            Get
                Return _connection
            End Get
            Set(ByVal value As OleDbConnection)
                _connection = value
            End Set
        End Property

        Protected Overrides Property DbConnection() As DbConnection
            Get
                Return _connection
            End Get
            Set(ByVal value As DbConnection)
                _connection = DirectCast(value, OleDbConnection)
            End Set
        End Property

        Public Shadows ReadOnly Property Parameters() As OleDbParameterCollection
            Get
                Return _parameters
            End Get
        End Property

        Protected Overrides ReadOnly Property DbParameterCollection() As DbParameterCollection
            Get
                Return _parameters
            End Get
        End Property

        Public Shadows Property Transaction() As OleDbTransaction
            Get
                Return _transaction
            End Get
            Set(ByVal value As OleDbTransaction)
                _transaction = value
            End Set
        End Property

        Protected Overrides Property DbTransaction() As DbTransaction
            Get
                Return _transaction
            End Get
            Set(ByVal value As DbTransaction)
                _transaction = DirectCast(value, OleDbTransaction)
            End Set
        End Property

        Public Overrides Property DesignTimeVisible() As Boolean
            Get
                Return _visible
            End Get
            Set(ByVal value As Boolean)
                _visible = value
            End Set
        End Property

        Public Overrides Property UpdatedRowSource() As UpdateRowSource
            Get
                Return _rowSource
            End Get
            Set(ByVal value As UpdateRowSource)
                _rowSource = value
            End Set
        End Property

        ''' <summary>
        ''' Does nothing here, whereas OleDb asks the provider to cancel a command that is running.
        ''' </summary>
        Public Overrides Sub Cancel()
        End Sub

        ''' <summary>
        ''' Does nothing here, not even check the connection, whereas OleDb prepares the statement
        ''' on the provider and throws when the connection is closed.
        ''' </summary>
        Public Overrides Sub Prepare()
        End Sub

        Public Shadows Function CreateParameter() As OleDbParameter
            Return New OleDbParameter()
        End Function

        Protected Overrides Function CreateDbParameter() As DbParameter
            Return CreateParameter()
        End Function

        ''' <summary>The SQLite command for this statement, its parameters bound.</summary>
        Private Function Sqlite() As SqliteCommand
            If _connection Is Nothing Then Throw New InvalidOperationException("Connection property has not been initialized.")
            If _connection.State <> ConnectionState.Open Then Throw New InvalidOperationException("The command requires an open and available Connection. The connection's current state is closed.")
            ' CommandType is never read, so StoredProcedure and TableDirect commands run as plain
            ' text here, unlike OleDb.
            Dim cmd As New SqliteCommand(JetSql.Translate(_text), _connection.Sqlite)
            cmd.CommandTimeout = _timeout
            If _transaction IsNot Nothing Then cmd.Transaction = _transaction.Sqlite
            For i As Integer = 0 To _parameters.Count - 1
                ' Each parameter goes in as an input value whatever its Direction, so output and
                ' return-value parameters never get a value back, unlike OleDb.
                cmd.Parameters.Add(New SqliteParameter("@p" & i.ToString(Globalization.CultureInfo.InvariantCulture), _parameters(i).StoredValue()))
            Next
            Return cmd
        End Function

        Public Overrides Function ExecuteNonQuery() As Integer
            If _connection IsNot Nothing AndAlso _connection.TextFolder IsNot Nothing Then Throw New NotSupportedException("The Text driver reads only.")
            Using cmd As SqliteCommand = Sqlite()
                Return cmd.ExecuteNonQuery()
            End Using
        End Function

        Public Overrides Function ExecuteScalar() As Object
            Using reader As OleDbDataReader = ExecuteReader()
                If reader.FieldCount > 0 AndAlso reader.Read() Then Return reader.GetValue(0)
                Return Nothing
            End Using
        End Function

        Public Shadows Function ExecuteReader() As OleDbDataReader
            Return ExecuteReader(CommandBehavior.Default)
        End Function

        Public Shadows Function ExecuteReader(ByVal behavior As CommandBehavior) As OleDbDataReader
            ' CloseConnection is the only behavior flag acted on; SingleRow, SchemaOnly and the
            ' rest, which OleDb passes to the provider, change nothing here.
            Dim closing As OleDbConnection = If((behavior And CommandBehavior.CloseConnection) <> 0, _connection, Nothing)
            Dim folder As String = If(_connection Is Nothing, Nothing, _connection.TextFolder)
            If folder IsNot Nothing Then
                If _connection.State <> ConnectionState.Open Then Throw New InvalidOperationException("The connection's current state is closed.")
                Return New OleDbDataReader(JetText.Read(folder, _text).CreateDataReader(), Nothing, closing)
            End If
            Dim cmd As SqliteCommand = Sqlite()
            Return New OleDbDataReader(cmd.ExecuteReader(), cmd, closing)
        End Function

        Protected Overrides Function ExecuteDbDataReader(ByVal behavior As CommandBehavior) As DbDataReader
            Return ExecuteReader(behavior)
        End Function

    End Class

End Namespace
