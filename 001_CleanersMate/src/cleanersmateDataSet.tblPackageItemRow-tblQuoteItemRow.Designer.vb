Option Strict Off
Option Explicit On

Partial Public Class cleanersmateDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblPackageItemRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property plPackageItemAmt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblPackageItem.plPackageItemAmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'plPackageItemAmt' in table 'tblPackageItem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPackageItem.plPackageItemAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property plPackageItemTypeID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblPackageItem.plPackageItemTypeIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'plPackageItemTypeID' in table 'tblPackageItem' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPackageItem.plPackageItemTypeIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property plPackageItemPlace() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblPackageItem.plPackageItemPlaceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'plPackageItemPlace' in table 'tblPackageItem' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPackageItem.plPackageItemPlaceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property plPackageItemBase() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblPackageItem.plPackageItemBaseColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'plPackageItemBase' in table 'tblPackageItem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPackageItem.plPackageItemBaseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property plPackageItemBack() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblPackageItem.plPackageItemBackColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'plPackageItemBack' in table 'tblPackageItem' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPackageItem.plPackageItemBackColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property plPackageItemWidth() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblPackageItem.plPackageItemWidthColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'plPackageItemWidth' in table 'tblPackageItem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPackageItem.plPackageItemWidthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property plPackageItemLength() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblPackageItem.plPackageItemLengthColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'plPackageItemLength' in table 'tblPackageItem' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPackageItem.plPackageItemLengthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property plPackageItemStairs() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblPackageItem.plPackageItemStairsColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'plPackageItemStairs' in table 'tblPackageItem' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPackageItem.plPackageItemStairsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsplPackageItemValueNull() As Boolean
            Return Me.IsNull(Me.tabletblPackageItem.plPackageItemValueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetplPackageItemValueNull()
            Me(Me.tabletblPackageItem.plPackageItemValueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsplPackageItemOrderNull() As Boolean
            Return Me.IsNull(Me.tabletblPackageItem.plPackageItemOrderColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetplPackageItemOrderNull()
            Me(Me.tabletblPackageItem.plPackageItemOrderColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsplPackageItemAmtNull() As Boolean
            Return Me.IsNull(Me.tabletblPackageItem.plPackageItemAmtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetplPackageItemAmtNull()
            Me(Me.tabletblPackageItem.plPackageItemAmtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsplPackageItemTypeIDNull() As Boolean
            Return Me.IsNull(Me.tabletblPackageItem.plPackageItemTypeIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetplPackageItemTypeIDNull()
            Me(Me.tabletblPackageItem.plPackageItemTypeIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsplPackageItemPlaceNull() As Boolean
            Return Me.IsNull(Me.tabletblPackageItem.plPackageItemPlaceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetplPackageItemPlaceNull()
            Me(Me.tabletblPackageItem.plPackageItemPlaceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsplPackageItemBaseNull() As Boolean
            Return Me.IsNull(Me.tabletblPackageItem.plPackageItemBaseColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetplPackageItemBaseNull()
            Me(Me.tabletblPackageItem.plPackageItemBaseColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsplPackageItemBackNull() As Boolean
            Return Me.IsNull(Me.tabletblPackageItem.plPackageItemBackColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetplPackageItemBackNull()
            Me(Me.tabletblPackageItem.plPackageItemBackColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsplPackageItemWidthNull() As Boolean
            Return Me.IsNull(Me.tabletblPackageItem.plPackageItemWidthColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetplPackageItemWidthNull()
            Me(Me.tabletblPackageItem.plPackageItemWidthColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsplPackageItemLengthNull() As Boolean
            Return Me.IsNull(Me.tabletblPackageItem.plPackageItemLengthColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetplPackageItemLengthNull()
            Me(Me.tabletblPackageItem.plPackageItemLengthColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsplPackageItemStairsNull() As Boolean
            Return Me.IsNull(Me.tabletblPackageItem.plPackageItemStairsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetplPackageItemStairsNull()
            Me(Me.tabletblPackageItem.plPackageItemStairsColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblQuoteRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblQuote As tblQuoteDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblQuote = CType(Me.Table,tblQuoteDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property quoQuoteID() As Integer
            Get
                Return CType(Me(Me.tabletblQuote.quoQuoteIDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblQuote.quoQuoteIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property quoClientID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblQuote.quoClientIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'quoClientID' in table 'tblQuote' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblQuote.quoClientIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property quoTypeID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblQuote.quoTypeIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'quoTypeID' in table 'tblQuote' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblQuote.quoTypeIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property quoQuoteCreated_dt() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblQuote.quoQuoteCreated_dtColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'quoQuoteCreated_dt' in table 'tblQuote' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblQuote.quoQuoteCreated_dtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property quoQuoteJob_dt() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblQuote.quoQuoteJob_dtColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'quoQuoteJob_dt' in table 'tblQuote' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblQuote.quoQuoteJob_dtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property quoQuoteAddress() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblQuote.quoQuoteAddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'quoQuoteAddress' in table 'tblQuote' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblQuote.quoQuoteAddressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property quoQuoteNotes() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblQuote.quoQuoteNotesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'quoQuoteNotes' in table 'tblQuote' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblQuote.quoQuoteNotesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property quoSeqQuo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblQuote.quoSeqQuoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'quoSeqQuo' in table 'tblQuote' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblQuote.quoSeqQuoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property quoMaintPlans() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblQuote.quoMaintPlansColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'quoMaintPlans' in table 'tblQuote' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblQuote.quoMaintPlansColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property quoBulkDiscounts() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblQuote.quoBulkDiscountsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'quoBulkDiscounts' in table 'tblQuote' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblQuote.quoBulkDiscountsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property quoQuoteNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblQuote.quoQuoteNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'quoQuoteNumber' in table 'tblQuote' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblQuote.quoQuoteNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property quoPackages() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblQuote.quoPackagesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'quoPackages' in table 'tblQuote' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblQuote.quoPackagesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsquoClientIDNull() As Boolean
            Return Me.IsNull(Me.tabletblQuote.quoClientIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetquoClientIDNull()
            Me(Me.tabletblQuote.quoClientIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsquoTypeIDNull() As Boolean
            Return Me.IsNull(Me.tabletblQuote.quoTypeIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetquoTypeIDNull()
            Me(Me.tabletblQuote.quoTypeIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsquoQuoteCreated_dtNull() As Boolean
            Return Me.IsNull(Me.tabletblQuote.quoQuoteCreated_dtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetquoQuoteCreated_dtNull()
            Me(Me.tabletblQuote.quoQuoteCreated_dtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsquoQuoteJob_dtNull() As Boolean
            Return Me.IsNull(Me.tabletblQuote.quoQuoteJob_dtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetquoQuoteJob_dtNull()
            Me(Me.tabletblQuote.quoQuoteJob_dtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsquoQuoteAddressNull() As Boolean
            Return Me.IsNull(Me.tabletblQuote.quoQuoteAddressColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetquoQuoteAddressNull()
            Me(Me.tabletblQuote.quoQuoteAddressColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsquoQuoteNotesNull() As Boolean
            Return Me.IsNull(Me.tabletblQuote.quoQuoteNotesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetquoQuoteNotesNull()
            Me(Me.tabletblQuote.quoQuoteNotesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsquoSeqQuoNull() As Boolean
            Return Me.IsNull(Me.tabletblQuote.quoSeqQuoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetquoSeqQuoNull()
            Me(Me.tabletblQuote.quoSeqQuoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsquoMaintPlansNull() As Boolean
            Return Me.IsNull(Me.tabletblQuote.quoMaintPlansColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetquoMaintPlansNull()
            Me(Me.tabletblQuote.quoMaintPlansColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsquoBulkDiscountsNull() As Boolean
            Return Me.IsNull(Me.tabletblQuote.quoBulkDiscountsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetquoBulkDiscountsNull()
            Me(Me.tabletblQuote.quoBulkDiscountsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsquoQuoteNumberNull() As Boolean
            Return Me.IsNull(Me.tabletblQuote.quoQuoteNumberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetquoQuoteNumberNull()
            Me(Me.tabletblQuote.quoQuoteNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsquoPackagesNull() As Boolean
            Return Me.IsNull(Me.tabletblQuote.quoPackagesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetquoPackagesNull()
            Me(Me.tabletblQuote.quoPackagesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblQuoteItemRows() As tblQuoteItemRow()
            If (Me.Table.ChildRelations("tblQuote_tblQuoteItem") Is Nothing) Then
                Return New tblQuoteItemRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("tblQuote_tblQuoteItem")),tblQuoteItemRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class tblQuoteItemRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblQuoteItem As tblQuoteItemDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblQuoteItem = CType(Me.Table,tblQuoteItemDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property qitItemID() As Integer
            Get
                Return CType(Me(Me.tabletblQuoteItem.qitItemIDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblQuoteItem.qitItemIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property qitQuoteID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblQuoteItem.qitQuoteIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qitQuoteID' in table 'tblQuoteItem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblQuoteItem.qitQuoteIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property qitPackageLocationID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblQuoteItem.qitPackageLocationIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qitPackageLocationID' in table 'tblQuoteItem' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tabletblQuoteItem.qitPackageLocationIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property qitLength() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblQuoteItem.qitLengthColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qitLength' in table 'tblQuoteItem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblQuoteItem.qitLengthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property qitWidth() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblQuoteItem.qitWidthColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qitWidth' in table 'tblQuoteItem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblQuoteItem.qitWidthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property qitDiameter() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblQuoteItem.qitDiameterColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qitDiameter' in table 'tblQuoteItem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblQuoteItem.qitDiameterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property qitPackageItemID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblQuoteItem.qitPackageItemIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qitPackageItemID' in table 'tblQuoteItem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblQuoteItem.qitPackageItemIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property qitNotes() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblQuoteItem.qitNotesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qitNotes' in table 'tblQuoteItem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblQuoteItem.qitNotesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property qitPlaces() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblQuoteItem.qitPlacesColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qitPlaces' in table 'tblQuoteItem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblQuoteItem.qitPlacesColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
