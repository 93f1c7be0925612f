' Stand-in for System.Data.OleDb.OleDbParameter (Mono has no OleDb). Bound by position to the ?
' markers of its command; the value is stored as JetSql.vb describes (dates as text, True as -1).

Imports System.Data.Common

Namespace Global.System.Data.OleDb

    Public NotInheritable Class OleDbParameter
        Inherits DbParameter

        Private _name As String = ""
        Private _type As OleDbType = OleDbType.Empty
        Private _value As Object
        Private _size As Integer
        Private _direction As ParameterDirection = ParameterDirection.Input
        Private _nullable As Boolean
        Private _sourceColumn As String = ""
        Private _sourceVersion As DataRowVersion = DataRowVersion.Current
        Private _nullMapping As Boolean

        Public Sub New()
        End Sub

        Public Sub New(ByVal name As String, ByVal value As Object)
            _name = name
            _value = value
        End Sub

        Public Sub New(ByVal name As String, ByVal dataType As OleDbType)
            _name = name
            _type = dataType
        End Sub

        Public Sub New(ByVal name As String, ByVal dataType As OleDbType, ByVal size As Integer)
            Me.New(name, dataType)
            _size = size
        End Sub

        Public Sub New(ByVal name As String, ByVal dataType As OleDbType, ByVal size As Integer, ByVal srcColumn As String)
            Me.New(name, dataType, size)
            _sourceColumn = srcColumn
        End Sub

        ''' <summary>
        ''' Precision and scale are dropped in this and the next constructor, whereas OleDb keeps
        ''' them in Precision and Scale.
        ''' </summary>
        Public Sub New(ByVal parameterName As String, ByVal dbType As OleDbType, ByVal size As Integer, ByVal direction As ParameterDirection, ByVal isNullable As Boolean, ByVal precision As Byte, ByVal scale As Byte, ByVal srcColumn As String, ByVal srcVersion As DataRowVersion, ByVal value As Object)
            Me.New(parameterName, dbType, size, srcColumn)
            _direction = direction
            _nullable = isNullable
            _sourceVersion = srcVersion
            _value = value
        End Sub

        Public Sub New(ByVal parameterName As String, ByVal dbType As OleDbType, ByVal size As Integer, ByVal direction As ParameterDirection, ByVal precision As Byte, ByVal scale As Byte, ByVal sourceColumn As String, ByVal sourceVersion As DataRowVersion, ByVal sourceColumnNullMapping As Boolean, ByVal value As Object)
            Me.New(parameterName, dbType, size, sourceColumn)
            _direction = direction
            _sourceVersion = sourceVersion
            _nullMapping = sourceColumnNullMapping
            _value = value
        End Sub

        Public Property OleDbType() As OleDbType
            Get
                If _type = OleDbType.Empty Then Return Inferred(_value)
                Return _type
            End Get
            Set(ByVal value As OleDbType)
                _type = value
            End Set
        End Property

        Public Overrides Property DbType() As Global.System.Data.DbType
            Get
                Select Case OleDbType
                    Case OleDbType.Boolean : Return Global.System.Data.DbType.Boolean
                    Case OleDbType.Integer : Return Global.System.Data.DbType.Int32
                    Case OleDbType.SmallInt : Return Global.System.Data.DbType.Int16
                    Case OleDbType.UnsignedTinyInt : Return Global.System.Data.DbType.Byte
                    Case OleDbType.BigInt : Return Global.System.Data.DbType.Int64
                    Case OleDbType.Double : Return Global.System.Data.DbType.Double
                    Case OleDbType.Single : Return Global.System.Data.DbType.Single
                    Case OleDbType.Currency : Return Global.System.Data.DbType.Currency
                    Case OleDbType.Decimal, OleDbType.Numeric : Return Global.System.Data.DbType.Decimal
                    Case OleDbType.Date, OleDbType.DBDate, OleDbType.DBTimeStamp : Return Global.System.Data.DbType.DateTime
                    Case OleDbType.Binary, OleDbType.VarBinary, OleDbType.LongVarBinary : Return Global.System.Data.DbType.Binary
                    ' Types not listed, such as Guid or VarChar, map to String here, whereas OleDb
                    ' gives Guid and AnsiString.
                    Case Else : Return Global.System.Data.DbType.String
                End Select
            End Get
            Set(ByVal value As Global.System.Data.DbType)
                Select Case value
                    Case Global.System.Data.DbType.Boolean : _type = OleDbType.Boolean
                    Case Global.System.Data.DbType.Int32 : _type = OleDbType.Integer
                    Case Global.System.Data.DbType.Int16 : _type = OleDbType.SmallInt
                    Case Global.System.Data.DbType.Byte : _type = OleDbType.UnsignedTinyInt
                    Case Global.System.Data.DbType.Int64 : _type = OleDbType.BigInt
                    Case Global.System.Data.DbType.Double : _type = OleDbType.Double
                    Case Global.System.Data.DbType.Single : _type = OleDbType.Single
                    Case Global.System.Data.DbType.Currency : _type = OleDbType.Currency
                    Case Global.System.Data.DbType.Decimal : _type = OleDbType.Decimal
                    ' Date and DateTime both give Date here, whereas OleDb maps them to DBDate and
                    ' DBTimeStamp; AnsiString and Guid fall to VarWChar.
                    Case Global.System.Data.DbType.Date, Global.System.Data.DbType.DateTime : _type = OleDbType.Date
                    Case Global.System.Data.DbType.Binary : _type = OleDbType.LongVarBinary
                    Case Else : _type = OleDbType.VarWChar
                End Select
            End Set
        End Property

        Public Overrides Sub ResetDbType()
            _type = OleDbType.Empty
        End Sub

        ''' <summary>
        ''' Inference differs from OleDb's: a Decimal gives Currency (OleDb: Decimal), a Date gives
        ''' Date (OleDb: DBTimeStamp), and a Long, Short, Single, Byte or Guid falls to VarWChar
        ''' where OleDb infers BigInt, SmallInt, Single, UnsignedTinyInt or Guid.
        ''' </summary>
        Private Shared Function Inferred(ByVal value As Object) As OleDbType
            If TypeOf value Is Boolean Then Return OleDbType.Boolean
            If TypeOf value Is Date Then Return OleDbType.Date
            If TypeOf value Is Decimal Then Return OleDbType.Currency
            If TypeOf value Is Double Then Return OleDbType.Double
            If TypeOf value Is Integer Then Return OleDbType.Integer
            If TypeOf value Is Byte() Then Return OleDbType.LongVarBinary
            Return OleDbType.VarWChar
        End Function

        Public Overrides Property Direction() As ParameterDirection
            Get
                Return _direction
            End Get
            Set(ByVal value As ParameterDirection)
                _direction = value
            End Set
        End Property

        Public Overrides Property IsNullable() As Boolean
            Get
                Return _nullable
            End Get
            Set(ByVal value As Boolean)
                _nullable = value
            End Set
        End Property

        Public Overrides Property ParameterName() As String
            Get
                Return _name
            End Get
            Set(ByVal value As String)
                _name = value
            End Set
        End Property

        Public Overrides Property Size() As Integer
            Get
                Return _size
            End Get
            Set(ByVal value As Integer)
                _size = value
            End Set
        End Property

        Public Overrides Property SourceColumn() As String
            Get
                Return _sourceColumn
            End Get
            Set(ByVal value As String)
                _sourceColumn = value
            End Set
        End Property

        Public Overrides Property SourceColumnNullMapping() As Boolean
            Get
                Return _nullMapping
            End Get
            Set(ByVal value As Boolean)
                _nullMapping = value
            End Set
        End Property

        Public Overrides Property SourceVersion() As DataRowVersion
            Get
                Return _sourceVersion
            End Get
            Set(ByVal value As DataRowVersion)
                _sourceVersion = value
            End Set
        End Property

        Public Overrides Property Value() As Object
            Get
                Return _value
            End Get
            Set(ByVal value As Object)
                _value = value
            End Set
        End Property

        ''' <summary>The value as SQLite stores it.</summary>
        Friend Function StoredValue() As Object
            Return JetSql.ToStorage(_value, OleDbType)
        End Function

    End Class

End Namespace
