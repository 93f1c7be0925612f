Option Strict Off
Option Explicit On

Partial Public Class cleanersmateDataSet
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tblQuoteItemRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property qitSeats() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblQuoteItem.qitSeatsColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qitSeats' in table 'tblQuoteItem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblQuoteItem.qitSeatsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property qitBacks() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblQuoteItem.qitBacksColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qitBacks' in table 'tblQuoteItem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblQuoteItem.qitBacksColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property qitLocation() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblQuoteItem.qitLocationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qitLocation' in table 'tblQuoteItem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblQuoteItem.qitLocationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property qitSteps() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblQuoteItem.qitStepsColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qitSteps' in table 'tblQuoteItem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblQuoteItem.qitStepsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property qitIsStairs() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblQuoteItem.qitIsStairsColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qitIsStairs' in table 'tblQuoteItem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblQuoteItem.qitIsStairsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property qitHidePrint() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblQuoteItem.qitHidePrintColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qitHidePrint' in table 'tblQuoteItem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblQuoteItem.qitHidePrintColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property qitSubLength() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblQuoteItem.qitSubLengthColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qitSubLength' in table 'tblQuoteItem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblQuoteItem.qitSubLengthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property qitSubWidth() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblQuoteItem.qitSubWidthColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qitSubWidth' in table 'tblQuoteItem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblQuoteItem.qitSubWidthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property qitSubType() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblQuoteItem.qitSubTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qitSubType' in table 'tblQuoteItem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblQuoteItem.qitSubTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblQuoteRow() As tblQuoteRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("tblQuote_tblQuoteItem")),tblQuoteRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("tblQuote_tblQuoteItem"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsqitQuoteIDNull() As Boolean
            Return Me.IsNull(Me.tabletblQuoteItem.qitQuoteIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetqitQuoteIDNull()
            Me(Me.tabletblQuoteItem.qitQuoteIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsqitPackageLocationIDNull() As Boolean
            Return Me.IsNull(Me.tabletblQuoteItem.qitPackageLocationIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetqitPackageLocationIDNull()
            Me(Me.tabletblQuoteItem.qitPackageLocationIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsqitLengthNull() As Boolean
            Return Me.IsNull(Me.tabletblQuoteItem.qitLengthColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetqitLengthNull()
            Me(Me.tabletblQuoteItem.qitLengthColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsqitWidthNull() As Boolean
            Return Me.IsNull(Me.tabletblQuoteItem.qitWidthColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetqitWidthNull()
            Me(Me.tabletblQuoteItem.qitWidthColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsqitDiameterNull() As Boolean
            Return Me.IsNull(Me.tabletblQuoteItem.qitDiameterColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetqitDiameterNull()
            Me(Me.tabletblQuoteItem.qitDiameterColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsqitPackageItemIDNull() As Boolean
            Return Me.IsNull(Me.tabletblQuoteItem.qitPackageItemIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetqitPackageItemIDNull()
            Me(Me.tabletblQuoteItem.qitPackageItemIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsqitNotesNull() As Boolean
            Return Me.IsNull(Me.tabletblQuoteItem.qitNotesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetqitNotesNull()
            Me(Me.tabletblQuoteItem.qitNotesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsqitPlacesNull() As Boolean
            Return Me.IsNull(Me.tabletblQuoteItem.qitPlacesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetqitPlacesNull()
            Me(Me.tabletblQuoteItem.qitPlacesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsqitSeatsNull() As Boolean
            Return Me.IsNull(Me.tabletblQuoteItem.qitSeatsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetqitSeatsNull()
            Me(Me.tabletblQuoteItem.qitSeatsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsqitBacksNull() As Boolean
            Return Me.IsNull(Me.tabletblQuoteItem.qitBacksColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetqitBacksNull()
            Me(Me.tabletblQuoteItem.qitBacksColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsqitLocationNull() As Boolean
            Return Me.IsNull(Me.tabletblQuoteItem.qitLocationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetqitLocationNull()
            Me(Me.tabletblQuoteItem.qitLocationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsqitStepsNull() As Boolean
            Return Me.IsNull(Me.tabletblQuoteItem.qitStepsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetqitStepsNull()
            Me(Me.tabletblQuoteItem.qitStepsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsqitIsStairsNull() As Boolean
            Return Me.IsNull(Me.tabletblQuoteItem.qitIsStairsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetqitIsStairsNull()
            Me(Me.tabletblQuoteItem.qitIsStairsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsqitHidePrintNull() As Boolean
            Return Me.IsNull(Me.tabletblQuoteItem.qitHidePrintColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetqitHidePrintNull()
            Me(Me.tabletblQuoteItem.qitHidePrintColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsqitSubLengthNull() As Boolean
            Return Me.IsNull(Me.tabletblQuoteItem.qitSubLengthColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetqitSubLengthNull()
            Me(Me.tabletblQuoteItem.qitSubLengthColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsqitSubWidthNull() As Boolean
            Return Me.IsNull(Me.tabletblQuoteItem.qitSubWidthColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetqitSubWidthNull()
            Me(Me.tabletblQuoteItem.qitSubWidthColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsqitSubTypeNull() As Boolean
            Return Me.IsNull(Me.tabletblQuoteItem.qitSubTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetqitSubTypeNull()
            Me(Me.tabletblQuoteItem.qitSubTypeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class splPackageFeaturesRow
        Inherits Global.System.Data.DataRow
        
        Private tablesplPackageFeatures As splPackageFeaturesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablesplPackageFeatures = CType(Me.Table,splPackageFeaturesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property plPackageFeaturesID() As Integer
            Get
                Return CType(Me(Me.tablesplPackageFeatures.plPackageFeaturesIDColumn),Integer)
            End Get
            Set
                Me(Me.tablesplPackageFeatures.plPackageFeaturesIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property plPackageFeaturesValue() As String
            Get
                Try 
                    Return CType(Me(Me.tablesplPackageFeatures.plPackageFeaturesValueColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'plPackageFeaturesValue' in table 'splPackageFeatures' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesplPackageFeatures.plPackageFeaturesValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property plPackageFeatures() As Short
            Get
                Try 
                    Return CType(Me(Me.tablesplPackageFeatures.plPackageFeaturesColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'plPackageFeatures' in table 'splPackageFeatures' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesplPackageFeatures.plPackageFeaturesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsplPackageFeaturesValueNull() As Boolean
            Return Me.IsNull(Me.tablesplPackageFeatures.plPackageFeaturesValueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetplPackageFeaturesValueNull()
            Me(Me.tablesplPackageFeatures.plPackageFeaturesValueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsplPackageFeaturesNull() As Boolean
            Return Me.IsNull(Me.tablesplPackageFeatures.plPackageFeaturesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetplPackageFeaturesNull()
            Me(Me.tablesplPackageFeatures.plPackageFeaturesColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblPackageLocationRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblPackageLocation As tblPackageLocationDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblPackageLocation = CType(Me.Table,tblPackageLocationDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property plPackageLocationID() As Integer
            Get
                Return CType(Me(Me.tabletblPackageLocation.plPackageLocationIDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblPackageLocation.plPackageLocationIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property plPackageLocationValue() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblPackageLocation.plPackageLocationValueColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'plPackageLocationValue' in table 'tblPackageLocation' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPackageLocation.plPackageLocationValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property plPackageLocationOrder() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblPackageLocation.plPackageLocationOrderColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'plPackageLocationOrder' in table 'tblPackageLocation' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPackageLocation.plPackageLocationOrderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property plPackageLocationTypeID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblPackageLocation.plPackageLocationTypeIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'plPackageLocationTypeID' in table 'tblPackageLocation' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPackageLocation.plPackageLocationTypeIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property plPackageLocationPcnt() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblPackageLocation.plPackageLocationPcntColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'plPackageLocationPcnt' in table 'tblPackageLocation' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPackageLocation.plPackageLocationPcntColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblPackageTypeRow() As tblPackageTypeRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("tblPackageType_tblPackageLocation")),tblPackageTypeRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("tblPackageType_tblPackageLocation"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsplPackageLocationValueNull() As Boolean
            Return Me.IsNull(Me.tabletblPackageLocation.plPackageLocationValueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetplPackageLocationValueNull()
            Me(Me.tabletblPackageLocation.plPackageLocationValueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsplPackageLocationOrderNull() As Boolean
            Return Me.IsNull(Me.tabletblPackageLocation.plPackageLocationOrderColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetplPackageLocationOrderNull()
            Me(Me.tabletblPackageLocation.plPackageLocationOrderColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsplPackageLocationTypeIDNull() As Boolean
            Return Me.IsNull(Me.tabletblPackageLocation.plPackageLocationTypeIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetplPackageLocationTypeIDNull()
            Me(Me.tabletblPackageLocation.plPackageLocationTypeIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsplPackageLocationPcntNull() As Boolean
            Return Me.IsNull(Me.tabletblPackageLocation.plPackageLocationPcntColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetplPackageLocationPcntNull()
            Me(Me.tabletblPackageLocation.plPackageLocationPcntColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblPackageTypeRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblPackageType As tblPackageTypeDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblPackageType = CType(Me.Table,tblPackageTypeDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property plPackageTypeID() As Integer
            Get
                Return CType(Me(Me.tabletblPackageType.plPackageTypeIDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblPackageType.plPackageTypeIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property plPackageTypeValue() As String
            Get
                Return CType(Me(Me.tabletblPackageType.plPackageTypeValueColumn),String)
            End Get
            Set
                Me(Me.tabletblPackageType.plPackageTypeValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property plPackageTypeOrder() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblPackageType.plPackageTypeOrderColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'plPackageTypeOrder' in table 'tblPackageType' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPackageType.plPackageTypeOrderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property plPackageTypeFeaturesID() As Integer
            Get
                Return CType(Me(Me.tabletblPackageType.plPackageTypeFeaturesIDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblPackageType.plPackageTypeFeaturesIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property plPackageTypeDetailsLabel() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblPackageType.plPackageTypeDetailsLabelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'plPackageTypeDetailsLabel' in table 'tblPackageType' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPackageType.plPackageTypeDetailsLabelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsplPackageTypeOrderNull() As Boolean
            Return Me.IsNull(Me.tabletblPackageType.plPackageTypeOrderColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetplPackageTypeOrderNull()
            Me(Me.tabletblPackageType.plPackageTypeOrderColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsplPackageTypeDetailsLabelNull() As Boolean
            Return Me.IsNull(Me.tabletblPackageType.plPackageTypeDetailsLabelColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetplPackageTypeDetailsLabelNull()
            Me(Me.tabletblPackageType.plPackageTypeDetailsLabelColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblPackageRows() As tblPackageRow()
            If (Me.Table.ChildRelations("tblPackageType_tblPackage") Is Nothing) Then
                Return New tblPackageRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("tblPackageType_tblPackage")),tblPackageRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblPackageLocationRows() As tblPackageLocationRow()
            If (Me.Table.ChildRelations("tblPackageType_tblPackageLocation") Is Nothing) Then
                Return New tblPackageLocationRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("tblPackageType_tblPackageLocation")),tblPackageLocationRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblBulkDiscountRows() As tblBulkDiscountRow()
            If (Me.Table.ChildRelations("tblPackageType_tblBulkDiscount") Is Nothing) Then
                Return New tblBulkDiscountRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("tblPackageType_tblBulkDiscount")),tblBulkDiscountRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblMaintenanceRows() As tblMaintenanceRow()
            If (Me.Table.ChildRelations("tblPackageType_tblMaintenance") Is Nothing) Then
                Return New tblMaintenanceRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("tblPackageType_tblMaintenance")),tblMaintenanceRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class tblMaintenanceRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblMaintenance As tblMaintenanceDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblMaintenance = CType(Me.Table,tblMaintenanceDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblMaintenanceID() As Integer
            Get
                Return CType(Me(Me.tabletblMaintenance.tblMaintenanceIDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblMaintenance.tblMaintenanceIDColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
