''' <summary>
''' Holds two small data classes, each loading one row over OleDb from a package table and exposing
''' its columns as read/write properties. The shared GetData loaders build the object through the
''' DataRow constructor and return Nothing when the query finds zero rows or more than one. They
''' also return Nothing after showing an error box if anything throws, including a failed column
''' cast in a constructor. The Get methods copy the fields back into a caller's DataRow whose
''' columns use the short property names.
''' </summary>
Public Class DataTypes

    Public Class QuoteType
        ''' <summary>
        ''' Fields start as "" and 0, so an instance made with the empty constructor reads as blank
        ''' rather than Nothing.
        ''' </summary>
        Private _Type As String = ""
        Private _Details As String = ""
        Private _FeaturesID As Integer = 0

        Public Sub New()
        End Sub

        ''' <summary>
        ''' Column names must match tblPackageType. A DBNull in the value or features column makes
        ''' CStr or CInt throw; an empty details label reads as "".
        ''' </summary>
        Public Sub New(ByVal DataRow As DataRow)
            _Type = CStr(DataRow("plPackageTypeValue"))
            _Details = CStr(CheckDBNull(DataRow("plPackageTypeDetailsLabel"), enumObjectType.StrType))
            _FeaturesID = CInt(DataRow("plPackageTypeFeaturesID"))
        End Sub

        Public Property Type() As String
            Get
                Return _Type
            End Get
            Set(ByVal Value As String)
                _Type = Value
            End Set
        End Property

        Public Property Details() As String
            Get
                Return _Details
            End Get
            Set(ByVal Value As String)
                _Details = Value
            End Set
        End Property

        Public Property FeaturesID() As Integer
            Get
                Return _FeaturesID
            End Get
            Set(ByVal Value As Integer)
                _FeaturesID = Value
            End Set
        End Property

        ''' <summary>
        ''' Writes the three fields into the caller's row; its table must define columns Type,
        ''' Details and FeaturesID, or the row indexer throws.
        ''' </summary>
        Public Sub [Get](ByRef DataRow As DataRow)
            DataRow("Type") = _Type
            DataRow("Details") = _Details
            DataRow("FeaturesID") = _FeaturesID
        End Sub

        ''' <summary>
        ''' Reads one package type by its ID and wraps it in a QuoteType.
        ''' </summary>
        Public Shared Function GetData(ByVal QuoteTypeID As Integer) As QuoteType
            Dim dt As New DataTable
            ' This starting value is replaced on every path below, so callers receive either a
            ' loaded instance or Nothing.
            GetData = New QuoteType

            Try
                Dim connstring As String = My.Settings.cleanersmateConnectionString
                ' The integer is appended as its digits, so an ID of 42 yields a WHERE clause
                ' ending in "= 42".
                Dim sql As String = "SELECT * FROM tblPackageType WHERE plPackageTypeID = " & CStr(QuoteTypeID)
                Dim oledbDa As System.Data.OleDb.OleDbDataAdapter = New System.Data.OleDb.OleDbDataAdapter(sql, connstring)
                ' Fill opens and closes the connection itself, so no explicit Open or Close is
                ' needed here.
                oledbDa.Fill(dt)

                ' Only an exact single match is accepted; no match, or duplicate IDs giving two
                ' rows, returns Nothing without any message.
                If dt.Rows.Count = 1 Then
                    GetData = New QuoteType(dt.Rows(0))
                Else
                    GetData = Nothing
                End If
                oledbDa.Dispose()

                connstring = Nothing
            Catch ex As Exception
                GetData = Nothing
                MessageBox.Show(ex.Message, "Error Retrieving Quote Type", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        End Function
    End Class

    Public Class QuoteFeatures
        Private _Value As String = ""
        Private _Features As Integer = 0

        Public Sub New()
        End Sub

        ''' <summary>
        ''' Neither column passes through CheckDBNull here, so a DBNull in either one makes CStr or
        ''' CInt throw.
        ''' </summary>
        Public Sub New(ByVal DataRow As DataRow)
            _Value = CStr(DataRow("plPackageFeaturesValue"))
            _Features = CInt(DataRow("plPackageFeatures"))
        End Sub

        Public Property Value() As String
            Get
                Return _Value
            End Get
            Set(ByVal Value As String)
                _Value = Value
            End Set
        End Property

        Public Property Features() As Integer
            Get
                Return _Features
            End Get
            Set(ByVal Value As Integer)
                _Features = Value
            End Set
        End Property

        ''' <summary>
        ''' The target row's table must have Value and Features columns, or the indexer throws.
        ''' </summary>
        Public Sub [Get](ByRef DataRow As DataRow)
            DataRow("Value") = _Value
            DataRow("Features") = _Features
        End Sub

        ''' <summary>
        ''' Same lookup pattern as QuoteType.GetData, keyed on plPackageFeaturesID in
        ''' splPackageFeatures.
        ''' </summary>
        Public Shared Function GetData(ByVal FeaturesID As Integer) As QuoteFeatures
            Dim dt As New DataTable
            GetData = New QuoteFeatures

            Try
                Dim connstring As String = My.Settings.cleanersmateConnectionString
                Dim sql As String = "SELECT * FROM splPackageFeatures WHERE plPackageFeaturesID = " & CStr(FeaturesID)
                Dim oledbDa As System.Data.OleDb.OleDbDataAdapter = New System.Data.OleDb.OleDbDataAdapter(sql, connstring)
                oledbDa.Fill(dt)

                If dt.Rows.Count = 1 Then
                    GetData = New QuoteFeatures(dt.Rows(0))
                Else
                    GetData = Nothing
                End If
                oledbDa.Dispose()

                connstring = Nothing
            Catch ex As Exception
                GetData = Nothing
                MessageBox.Show(ex.Message, "Error Retrieving Quote Type", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        End Function
    End Class

End Class
