Partial Public Class cleanersmateDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class plInvoiceSourceRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsplSourceValueNull() As Boolean
            Return Me.IsNull(Me.tableplInvoiceSource.plSourceValueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetplSourceValueNull()
            Me(Me.tableplInvoiceSource.plSourceValueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsplSourceOrderNull() As Boolean
            Return Me.IsNull(Me.tableplInvoiceSource.plSourceOrderColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetplSourceOrderNull()
            Me(Me.tableplInvoiceSource.plSourceOrderColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsplSourceArchiveNull() As Boolean
            Return Me.IsNull(Me.tableplInvoiceSource.plSourceArchiveColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetplSourceArchiveNull()
            Me(Me.tableplInvoiceSource.plSourceArchiveColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblInvoiceRows() As tblInvoiceRow()
            If (Me.Table.ChildRelations("plInvoiceSourcetblInvoice") Is Nothing) Then
                Return New tblInvoiceRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("plInvoiceSourcetblInvoice")),tblInvoiceRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class qryInvoiceSourcesRow
        Inherits Global.System.Data.DataRow
        
        Private tableqryInvoiceSources As qryInvoiceSourcesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableqryInvoiceSources = CType(Me.Table,qryInvoiceSourcesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property invClientID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableqryInvoiceSources.invClientIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'invClientID' in table 'qryInvoiceSources' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryInvoiceSources.invClientIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property invInvoiceSourceID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableqryInvoiceSources.invInvoiceSourceIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'invInvoiceSourceID' in table 'qryInvoiceSources' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableqryInvoiceSources.invInvoiceSourceIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsinvClientIDNull() As Boolean
            Return Me.IsNull(Me.tableqryInvoiceSources.invClientIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetinvClientIDNull()
            Me(Me.tableqryInvoiceSources.invClientIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsinvInvoiceSourceIDNull() As Boolean
            Return Me.IsNull(Me.tableqryInvoiceSources.invInvoiceSourceIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetinvInvoiceSourceIDNull()
            Me(Me.tableqryInvoiceSources.invInvoiceSourceIDColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class qryMarketingSummaryRow
        Inherits Global.System.Data.DataRow
        
        Private tableqryMarketingSummary As qryMarketingSummaryDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableqryMarketingSummary = CType(Me.Table,qryMarketingSummaryDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mrkMarketingID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableqryMarketingSummary.mrkMarketingIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mrkMarketingID' in table 'qryMarketingSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryMarketingSummary.mrkMarketingIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lnkCliMrkClientID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableqryMarketingSummary.lnkCliMrkClientIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lnkCliMrkClientID' in table 'qryMarketingSummary' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryMarketingSummary.lnkCliMrkClientIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Type() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryMarketingSummary.TypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Type' in table 'qryMarketingSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryMarketingSummary.TypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryMarketingSummary.NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Name' in table 'qryMarketingSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryMarketingSummary.NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _Date() As Date
            Get
                Try 
                    Return CType(Me(Me.tableqryMarketingSummary.DateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Date' in table 'qryMarketingSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryMarketingSummary.DateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Merge_Document() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryMarketingSummary.Merge_DocumentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Merge Document' in table 'qryMarketingSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryMarketingSummary.Merge_DocumentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Email_Template() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryMarketingSummary.Email_TemplateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Email Template' in table 'qryMarketingSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryMarketingSummary.Email_TemplateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsmrkMarketingIDNull() As Boolean
            Return Me.IsNull(Me.tableqryMarketingSummary.mrkMarketingIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetmrkMarketingIDNull()
            Me(Me.tableqryMarketingSummary.mrkMarketingIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IslnkCliMrkClientIDNull() As Boolean
            Return Me.IsNull(Me.tableqryMarketingSummary.lnkCliMrkClientIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetlnkCliMrkClientIDNull()
            Me(Me.tableqryMarketingSummary.lnkCliMrkClientIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTypeNull() As Boolean
            Return Me.IsNull(Me.tableqryMarketingSummary.TypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTypeNull()
            Me(Me.tableqryMarketingSummary.TypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNameNull() As Boolean
            Return Me.IsNull(Me.tableqryMarketingSummary.NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNameNull()
            Me(Me.tableqryMarketingSummary.NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_DateNull() As Boolean
            Return Me.IsNull(Me.tableqryMarketingSummary.DateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_DateNull()
            Me(Me.tableqryMarketingSummary.DateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMerge_DocumentNull() As Boolean
            Return Me.IsNull(Me.tableqryMarketingSummary.Merge_DocumentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMerge_DocumentNull()
            Me(Me.tableqryMarketingSummary.Merge_DocumentColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEmail_TemplateNull() As Boolean
            Return Me.IsNull(Me.tableqryMarketingSummary.Email_TemplateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEmail_TemplateNull()
            Me(Me.tableqryMarketingSummary.Email_TemplateColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class repInvoiceTotalsRow
        Inherits Global.System.Data.DataRow
        
        Private tablerepInvoiceTotals As repInvoiceTotalsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablerepInvoiceTotals = CType(Me.Table,repInvoiceTotalsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property invInvoiceID() As Integer
            Get
                Return CType(Me(Me.tablerepInvoiceTotals.invInvoiceIDColumn),Integer)
            End Get
            Set
                Me(Me.tablerepInvoiceTotals.invInvoiceIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property invClientID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablerepInvoiceTotals.invClientIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'invClientID' in table 'repInvoiceTotals' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerepInvoiceTotals.invClientIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property invInvoiceCreated_dt() As Date
            Get
                Try 
                    Return CType(Me(Me.tablerepInvoiceTotals.invInvoiceCreated_dtColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'invInvoiceCreated_dt' in table 'repInvoiceTotals' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablerepInvoiceTotals.invInvoiceCreated_dtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property invInvoiceTotal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerepInvoiceTotals.invInvoiceTotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'invInvoiceTotal' in table 'repInvoiceTotals' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerepInvoiceTotals.invInvoiceTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property invDay() As Short
            Get
                Try 
                    Return CType(Me(Me.tablerepInvoiceTotals.invDayColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'invDay' in table 'repInvoiceTotals' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerepInvoiceTotals.invDayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property invMonth() As Short
            Get
                Try 
                    Return CType(Me(Me.tablerepInvoiceTotals.invMonthColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'invMonth' in table 'repInvoiceTotals' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerepInvoiceTotals.invMonthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property invYear() As Short
            Get
                Try 
                    Return CType(Me(Me.tablerepInvoiceTotals.invYearColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'invYear' in table 'repInvoiceTotals' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerepInvoiceTotals.invYearColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property invInvoiceSourceID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablerepInvoiceTotals.invInvoiceSourceIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'invInvoiceSourceID' in table 'repInvoiceTotals' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablerepInvoiceTotals.invInvoiceSourceIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property invInvoiceSubTotal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerepInvoiceTotals.invInvoiceSubTotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'invInvoiceSubTotal' in table 'repInvoiceTotals' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tablerepInvoiceTotals.invInvoiceSubTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property invVatTotal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablerepInvoiceTotals.invVatTotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'invVatTotal' in table 'repInvoiceTotals' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerepInvoiceTotals.invVatTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Status() As String
            Get
                Try 
                    Return CType(Me(Me.tablerepInvoiceTotals.StatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Status' in table 'repInvoiceTotals' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerepInvoiceTotals.StatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property plSourceArchive() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablerepInvoiceTotals.plSourceArchiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'plSourceArchive' in table 'repInvoiceTotals' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablerepInvoiceTotals.plSourceArchiveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsinvClientIDNull() As Boolean
            Return Me.IsNull(Me.tablerepInvoiceTotals.invClientIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetinvClientIDNull()
            Me(Me.tablerepInvoiceTotals.invClientIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsinvInvoiceCreated_dtNull() As Boolean
            Return Me.IsNull(Me.tablerepInvoiceTotals.invInvoiceCreated_dtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetinvInvoiceCreated_dtNull()
            Me(Me.tablerepInvoiceTotals.invInvoiceCreated_dtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsinvInvoiceTotalNull() As Boolean
            Return Me.IsNull(Me.tablerepInvoiceTotals.invInvoiceTotalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetinvInvoiceTotalNull()
            Me(Me.tablerepInvoiceTotals.invInvoiceTotalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsinvDayNull() As Boolean
            Return Me.IsNull(Me.tablerepInvoiceTotals.invDayColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetinvDayNull()
            Me(Me.tablerepInvoiceTotals.invDayColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsinvMonthNull() As Boolean
            Return Me.IsNull(Me.tablerepInvoiceTotals.invMonthColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetinvMonthNull()
            Me(Me.tablerepInvoiceTotals.invMonthColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsinvYearNull() As Boolean
            Return Me.IsNull(Me.tablerepInvoiceTotals.invYearColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetinvYearNull()
            Me(Me.tablerepInvoiceTotals.invYearColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsinvInvoiceSourceIDNull() As Boolean
            Return Me.IsNull(Me.tablerepInvoiceTotals.invInvoiceSourceIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetinvInvoiceSourceIDNull()
            Me(Me.tablerepInvoiceTotals.invInvoiceSourceIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsinvInvoiceSubTotalNull() As Boolean
            Return Me.IsNull(Me.tablerepInvoiceTotals.invInvoiceSubTotalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetinvInvoiceSubTotalNull()
            Me(Me.tablerepInvoiceTotals.invInvoiceSubTotalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsinvVatTotalNull() As Boolean
            Return Me.IsNull(Me.tablerepInvoiceTotals.invVatTotalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetinvVatTotalNull()
            Me(Me.tablerepInvoiceTotals.invVatTotalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStatusNull() As Boolean
            Return Me.IsNull(Me.tablerepInvoiceTotals.StatusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStatusNull()
            Me(Me.tablerepInvoiceTotals.StatusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsplSourceArchiveNull() As Boolean
            Return Me.IsNull(Me.tablerepInvoiceTotals.plSourceArchiveColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetplSourceArchiveNull()
            Me(Me.tablerepInvoiceTotals.plSourceArchiveColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class tblFranchiseRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblFranchise As tblFranchiseDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblFranchise = CType(Me.Table,tblFranchiseDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblFranchiseID() As Integer
            Get
                Return CType(Me(Me.tabletblFranchise.tblFranchiseIDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblFranchise.tblFranchiseIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblFranchiseEmail() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblFranchise.tblFranchiseEmailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tblFranchiseEmail' in table 'tblFranchise' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblFranchise.tblFranchiseEmailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblFranchiseReport() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletblFranchise.tblFranchiseReportColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tblFranchiseReport' in table 'tblFranchise' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblFranchise.tblFranchiseReportColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblFranchiseSubject() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblFranchise.tblFranchiseSubjectColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tblFranchiseSubject' in table 'tblFranchise' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblFranchise.tblFranchiseSubjectColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstblFranchiseEmailNull() As Boolean
            Return Me.IsNull(Me.tabletblFranchise.tblFranchiseEmailColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettblFranchiseEmailNull()
            Me(Me.tabletblFranchise.tblFranchiseEmailColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
