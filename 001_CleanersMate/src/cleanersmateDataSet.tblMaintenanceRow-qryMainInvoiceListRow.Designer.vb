Partial Public Class cleanersmateDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblMaintenanceRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblMaintenanceName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblMaintenance.tblMaintenanceNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tblMaintenanceName' in table 'tblMaintenance' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblMaintenance.tblMaintenanceNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblPackageTypeID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblMaintenance.tblPackageTypeIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tblPackageTypeID' in table 'tblMaintenance' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblMaintenance.tblPackageTypeIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblMaintenanceDefault() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblMaintenance.tblMaintenanceDefaultColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tblMaintenanceDefault' in table 'tblMaintenance' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblMaintenance.tblMaintenanceDefaultColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblPackageTypeRow() As tblPackageTypeRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("tblPackageType_tblMaintenance")),tblPackageTypeRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("tblPackageType_tblMaintenance"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstblMaintenanceNameNull() As Boolean
            Return Me.IsNull(Me.tabletblMaintenance.tblMaintenanceNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettblMaintenanceNameNull()
            Me(Me.tabletblMaintenance.tblMaintenanceNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstblPackageTypeIDNull() As Boolean
            Return Me.IsNull(Me.tabletblMaintenance.tblPackageTypeIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettblPackageTypeIDNull()
            Me(Me.tabletblMaintenance.tblPackageTypeIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstblMaintenanceDefaultNull() As Boolean
            Return Me.IsNull(Me.tabletblMaintenance.tblMaintenanceDefaultColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettblMaintenanceDefaultNull()
            Me(Me.tabletblMaintenance.tblMaintenanceDefaultColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblMaintenanceItemRows() As tblMaintenanceItemRow()
            If (Me.Table.ChildRelations("tblMaintenance_tblMaintenanceItem") Is Nothing) Then
                Return New tblMaintenanceItemRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("tblMaintenance_tblMaintenanceItem")),tblMaintenanceItemRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblMaintenanceItemRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblMaintenanceItem As tblMaintenanceItemDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblMaintenanceItem = CType(Me.Table,tblMaintenanceItemDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblMaintenanceItemID() As Integer
            Get
                Return CType(Me(Me.tabletblMaintenanceItem.tblMaintenanceItemIDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblMaintenanceItem.tblMaintenanceItemIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblMaintenanceItemMaintenanceID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblMaintenanceItem.tblMaintenanceItemMaintenanceIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tblMaintenanceItemMaintenanceID' in table 'tblMaintenanceItem' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblMaintenanceItem.tblMaintenanceItemMaintenanceIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblMaintenanceItemName() As String
            Get
                Return CType(Me(Me.tabletblMaintenanceItem.tblMaintenanceItemNameColumn),String)
            End Get
            Set
                Me(Me.tabletblMaintenanceItem.tblMaintenanceItemNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblMaintenanceItemSplit() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblMaintenanceItem.tblMaintenanceItemSplitColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tblMaintenanceItemSplit' in table 'tblMaintenanceItem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblMaintenanceItem.tblMaintenanceItemSplitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblMaintenanceItemPercent() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblMaintenanceItem.tblMaintenanceItemPercentColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tblMaintenanceItemPercent' in table 'tblMaintenanceItem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblMaintenanceItem.tblMaintenanceItemPercentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblMaintenanceItemPackageID() As Integer
            Get
                Return CType(Me(Me.tabletblMaintenanceItem.tblMaintenanceItemPackageIDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblMaintenanceItem.tblMaintenanceItemPackageIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblMaintenanceRow() As tblMaintenanceRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("tblMaintenance_tblMaintenanceItem")),tblMaintenanceRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("tblMaintenance_tblMaintenanceItem"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstblMaintenanceItemMaintenanceIDNull() As Boolean
            Return Me.IsNull(Me.tabletblMaintenanceItem.tblMaintenanceItemMaintenanceIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettblMaintenanceItemMaintenanceIDNull()
            Me(Me.tabletblMaintenanceItem.tblMaintenanceItemMaintenanceIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstblMaintenanceItemSplitNull() As Boolean
            Return Me.IsNull(Me.tabletblMaintenanceItem.tblMaintenanceItemSplitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettblMaintenanceItemSplitNull()
            Me(Me.tabletblMaintenanceItem.tblMaintenanceItemSplitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstblMaintenanceItemPercentNull() As Boolean
            Return Me.IsNull(Me.tabletblMaintenanceItem.tblMaintenanceItemPercentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettblMaintenanceItemPercentNull()
            Me(Me.tabletblMaintenanceItem.tblMaintenanceItemPercentColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblBulkDiscountRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblBulkDiscount As tblBulkDiscountDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblBulkDiscount = CType(Me.Table,tblBulkDiscountDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblBulkDiscountID() As Integer
            Get
                Return CType(Me(Me.tabletblBulkDiscount.tblBulkDiscountIDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblBulkDiscount.tblBulkDiscountIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblBulkDiscountName() As String
            Get
                Return CType(Me(Me.tabletblBulkDiscount.tblBulkDiscountNameColumn),String)
            End Get
            Set
                Me(Me.tabletblBulkDiscount.tblBulkDiscountNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblBulkDiscountMore() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblBulkDiscount.tblBulkDiscountMoreColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tblBulkDiscountMore' in table 'tblBulkDiscount' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblBulkDiscount.tblBulkDiscountMoreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblBulkDiscountLess() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblBulkDiscount.tblBulkDiscountLessColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tblBulkDiscountLess' in table 'tblBulkDiscount' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblBulkDiscount.tblBulkDiscountLessColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblBulkDiscountAmt() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblBulkDiscount.tblBulkDiscountAmtColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tblBulkDiscountAmt' in table 'tblBulkDiscount' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblBulkDiscount.tblBulkDiscountAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblBulkDiscountTypeID() As Integer
            Get
                Return CType(Me(Me.tabletblBulkDiscount.tblBulkDiscountTypeIDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblBulkDiscount.tblBulkDiscountTypeIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblBulkDiscountArchive() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblBulkDiscount.tblBulkDiscountArchiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tblBulkDiscountArchive' in table 'tblBulkDiscount' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblBulkDiscount.tblBulkDiscountArchiveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblPackageTypeRow() As tblPackageTypeRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("tblPackageType_tblBulkDiscount")),tblPackageTypeRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("tblPackageType_tblBulkDiscount"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstblBulkDiscountMoreNull() As Boolean
            Return Me.IsNull(Me.tabletblBulkDiscount.tblBulkDiscountMoreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettblBulkDiscountMoreNull()
            Me(Me.tabletblBulkDiscount.tblBulkDiscountMoreColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstblBulkDiscountLessNull() As Boolean
            Return Me.IsNull(Me.tabletblBulkDiscount.tblBulkDiscountLessColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettblBulkDiscountLessNull()
            Me(Me.tabletblBulkDiscount.tblBulkDiscountLessColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstblBulkDiscountAmtNull() As Boolean
            Return Me.IsNull(Me.tabletblBulkDiscount.tblBulkDiscountAmtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettblBulkDiscountAmtNull()
            Me(Me.tabletblBulkDiscount.tblBulkDiscountAmtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstblBulkDiscountArchiveNull() As Boolean
            Return Me.IsNull(Me.tabletblBulkDiscount.tblBulkDiscountArchiveColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettblBulkDiscountArchiveNull()
            Me(Me.tabletblBulkDiscount.tblBulkDiscountArchiveColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class qryMainInvoiceListRow
        Inherits Global.System.Data.DataRow
        
        Private tableqryMainInvoiceList As qryMainInvoiceListDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableqryMainInvoiceList = CType(Me.Table,qryMainInvoiceListDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property invInvoiceID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableqryMainInvoiceList.invInvoiceIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'invInvoiceID' in table 'qryMainInvoiceList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryMainInvoiceList.invInvoiceIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property invClientID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableqryMainInvoiceList.invClientIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'invClientID' in table 'qryMainInvoiceList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryMainInvoiceList.invClientIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property invInvoiceOurRef() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryMainInvoiceList.invInvoiceOurRefColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'invInvoiceOurRef' in table 'qryMainInvoiceList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryMainInvoiceList.invInvoiceOurRefColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property invInvoiceTheirRef() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryMainInvoiceList.invInvoiceTheirRefColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'invInvoiceTheirRef' in table 'qryMainInvoiceList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryMainInvoiceList.invInvoiceTheirRefColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property invInvoiceCreated_dt() As Date
            Get
                Try 
                    Return CType(Me(Me.tableqryMainInvoiceList.invInvoiceCreated_dtColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'invInvoiceCreated_dt' in table 'qryMainInvoiceList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryMainInvoiceList.invInvoiceCreated_dtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property invInvoiceSent_dt() As Date
            Get
                Try 
                    Return CType(Me(Me.tableqryMainInvoiceList.invInvoiceSent_dtColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'invInvoiceSent_dt' in table 'qryMainInvoiceList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryMainInvoiceList.invInvoiceSent_dtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property invInvoiceComments() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryMainInvoiceList.invInvoiceCommentsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'invInvoiceComments' in table 'qryMainInvoiceList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryMainInvoiceList.invInvoiceCommentsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property invInvoiceNotes() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryMainInvoiceList.invInvoiceNotesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'invInvoiceNotes' in table 'qryMainInvoiceList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryMainInvoiceList.invInvoiceNotesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property invInvoiceDeliveryCharge() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqryMainInvoiceList.invInvoiceDeliveryChargeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'invInvoiceDeliveryCharge' in table 'qryMainInvoiceList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryMainInvoiceList.invInvoiceDeliveryChargeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property invInvoiceTypeID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableqryMainInvoiceList.invInvoiceTypeIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'invInvoiceTypeID' in table 'qryMainInvoiceList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryMainInvoiceList.invInvoiceTypeIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property invInvoiceTermsID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableqryMainInvoiceList.invInvoiceTermsIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'invInvoiceTermsID' in table 'qryMainInvoiceList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryMainInvoiceList.invInvoiceTermsIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property invInvoiceTotal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqryMainInvoiceList.invInvoiceTotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'invInvoiceTotal' in table 'qryMainInvoiceList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryMainInvoiceList.invInvoiceTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property invVatTotal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqryMainInvoiceList.invVatTotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'invVatTotal' in table 'qryMainInvoiceList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryMainInvoiceList.invVatTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property invInvoiceSubTotal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqryMainInvoiceList.invInvoiceSubTotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'invInvoiceSubTotal' in table 'qryMainInvoiceList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryMainInvoiceList.invInvoiceSubTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property invInvoiceAddress() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryMainInvoiceList.invInvoiceAddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'invInvoiceAddress' in table 'qryMainInvoiceList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryMainInvoiceList.invInvoiceAddressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property invServicesSummary() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryMainInvoiceList.invServicesSummaryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'invServicesSummary' in table 'qryMainInvoiceList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryMainInvoiceList.invServicesSummaryColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
