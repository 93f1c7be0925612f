Partial Public Class cleanersmateDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class qryMainInvoiceListRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property invInvoiceNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryMainInvoiceList.invInvoiceNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'invInvoiceNumber' in table 'qryMainInvoiceList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryMainInvoiceList.invInvoiceNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LastInsert() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableqryMainInvoiceList.LastInsertColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LastInsert' in table 'qryMainInvoiceList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryMainInvoiceList.LastInsertColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property invInvoiceSourceID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableqryMainInvoiceList.invInvoiceSourceIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'invInvoiceSourceID' in table 'qryMainInvoiceList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryMainInvoiceList.invInvoiceSourceIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property invVATValue() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqryMainInvoiceList.invVATValueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'invVATValue' in table 'qryMainInvoiceList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryMainInvoiceList.invVATValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property invPrintDelivery() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableqryMainInvoiceList.invPrintDeliveryColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'invPrintDelivery' in table 'qryMainInvoiceList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryMainInvoiceList.invPrintDeliveryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property invSeqInv() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableqryMainInvoiceList.invSeqInvColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'invSeqInv' in table 'qryMainInvoiceList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryMainInvoiceList.invSeqInvColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property invSeqQuo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableqryMainInvoiceList.invSeqQuoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'invSeqQuo' in table 'qryMainInvoiceList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryMainInvoiceList.invSeqQuoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property invInvoicePaid_dt() As Date
            Get
                Try 
                    Return CType(Me(Me.tableqryMainInvoiceList.invInvoicePaid_dtColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'invInvoicePaid_dt' in table 'qryMainInvoiceList' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryMainInvoiceList.invInvoicePaid_dtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cliHomeTel() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryMainInvoiceList.cliHomeTelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cliHomeTel' in table 'qryMainInvoiceList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryMainInvoiceList.cliHomeTelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cliWorkTel() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryMainInvoiceList.cliWorkTelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cliWorkTel' in table 'qryMainInvoiceList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryMainInvoiceList.cliWorkTelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cliMobile() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryMainInvoiceList.cliMobileColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cliMobile' in table 'qryMainInvoiceList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryMainInvoiceList.cliMobileColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsinvInvoiceIDNull() As Boolean
            Return Me.IsNull(Me.tableqryMainInvoiceList.invInvoiceIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetinvInvoiceIDNull()
            Me(Me.tableqryMainInvoiceList.invInvoiceIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsinvClientIDNull() As Boolean
            Return Me.IsNull(Me.tableqryMainInvoiceList.invClientIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetinvClientIDNull()
            Me(Me.tableqryMainInvoiceList.invClientIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsinvInvoiceOurRefNull() As Boolean
            Return Me.IsNull(Me.tableqryMainInvoiceList.invInvoiceOurRefColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetinvInvoiceOurRefNull()
            Me(Me.tableqryMainInvoiceList.invInvoiceOurRefColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsinvInvoiceTheirRefNull() As Boolean
            Return Me.IsNull(Me.tableqryMainInvoiceList.invInvoiceTheirRefColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetinvInvoiceTheirRefNull()
            Me(Me.tableqryMainInvoiceList.invInvoiceTheirRefColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsinvInvoiceCreated_dtNull() As Boolean
            Return Me.IsNull(Me.tableqryMainInvoiceList.invInvoiceCreated_dtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetinvInvoiceCreated_dtNull()
            Me(Me.tableqryMainInvoiceList.invInvoiceCreated_dtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsinvInvoiceSent_dtNull() As Boolean
            Return Me.IsNull(Me.tableqryMainInvoiceList.invInvoiceSent_dtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetinvInvoiceSent_dtNull()
            Me(Me.tableqryMainInvoiceList.invInvoiceSent_dtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsinvInvoiceCommentsNull() As Boolean
            Return Me.IsNull(Me.tableqryMainInvoiceList.invInvoiceCommentsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetinvInvoiceCommentsNull()
            Me(Me.tableqryMainInvoiceList.invInvoiceCommentsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsinvInvoiceNotesNull() As Boolean
            Return Me.IsNull(Me.tableqryMainInvoiceList.invInvoiceNotesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetinvInvoiceNotesNull()
            Me(Me.tableqryMainInvoiceList.invInvoiceNotesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsinvInvoiceDeliveryChargeNull() As Boolean
            Return Me.IsNull(Me.tableqryMainInvoiceList.invInvoiceDeliveryChargeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetinvInvoiceDeliveryChargeNull()
            Me(Me.tableqryMainInvoiceList.invInvoiceDeliveryChargeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsinvInvoiceTypeIDNull() As Boolean
            Return Me.IsNull(Me.tableqryMainInvoiceList.invInvoiceTypeIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetinvInvoiceTypeIDNull()
            Me(Me.tableqryMainInvoiceList.invInvoiceTypeIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsinvInvoiceTermsIDNull() As Boolean
            Return Me.IsNull(Me.tableqryMainInvoiceList.invInvoiceTermsIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetinvInvoiceTermsIDNull()
            Me(Me.tableqryMainInvoiceList.invInvoiceTermsIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsinvInvoiceTotalNull() As Boolean
            Return Me.IsNull(Me.tableqryMainInvoiceList.invInvoiceTotalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetinvInvoiceTotalNull()
            Me(Me.tableqryMainInvoiceList.invInvoiceTotalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsinvVatTotalNull() As Boolean
            Return Me.IsNull(Me.tableqryMainInvoiceList.invVatTotalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetinvVatTotalNull()
            Me(Me.tableqryMainInvoiceList.invVatTotalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsinvInvoiceSubTotalNull() As Boolean
            Return Me.IsNull(Me.tableqryMainInvoiceList.invInvoiceSubTotalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetinvInvoiceSubTotalNull()
            Me(Me.tableqryMainInvoiceList.invInvoiceSubTotalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsinvInvoiceAddressNull() As Boolean
            Return Me.IsNull(Me.tableqryMainInvoiceList.invInvoiceAddressColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetinvInvoiceAddressNull()
            Me(Me.tableqryMainInvoiceList.invInvoiceAddressColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsinvServicesSummaryNull() As Boolean
            Return Me.IsNull(Me.tableqryMainInvoiceList.invServicesSummaryColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetinvServicesSummaryNull()
            Me(Me.tableqryMainInvoiceList.invServicesSummaryColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsinvInvoiceNumberNull() As Boolean
            Return Me.IsNull(Me.tableqryMainInvoiceList.invInvoiceNumberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetinvInvoiceNumberNull()
            Me(Me.tableqryMainInvoiceList.invInvoiceNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLastInsertNull() As Boolean
            Return Me.IsNull(Me.tableqryMainInvoiceList.LastInsertColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLastInsertNull()
            Me(Me.tableqryMainInvoiceList.LastInsertColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsinvInvoiceSourceIDNull() As Boolean
            Return Me.IsNull(Me.tableqryMainInvoiceList.invInvoiceSourceIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetinvInvoiceSourceIDNull()
            Me(Me.tableqryMainInvoiceList.invInvoiceSourceIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsinvVATValueNull() As Boolean
            Return Me.IsNull(Me.tableqryMainInvoiceList.invVATValueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetinvVATValueNull()
            Me(Me.tableqryMainInvoiceList.invVATValueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsinvPrintDeliveryNull() As Boolean
            Return Me.IsNull(Me.tableqryMainInvoiceList.invPrintDeliveryColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetinvPrintDeliveryNull()
            Me(Me.tableqryMainInvoiceList.invPrintDeliveryColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsinvSeqInvNull() As Boolean
            Return Me.IsNull(Me.tableqryMainInvoiceList.invSeqInvColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetinvSeqInvNull()
            Me(Me.tableqryMainInvoiceList.invSeqInvColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsinvSeqQuoNull() As Boolean
            Return Me.IsNull(Me.tableqryMainInvoiceList.invSeqQuoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetinvSeqQuoNull()
            Me(Me.tableqryMainInvoiceList.invSeqQuoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsinvInvoicePaid_dtNull() As Boolean
            Return Me.IsNull(Me.tableqryMainInvoiceList.invInvoicePaid_dtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetinvInvoicePaid_dtNull()
            Me(Me.tableqryMainInvoiceList.invInvoicePaid_dtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscliHomeTelNull() As Boolean
            Return Me.IsNull(Me.tableqryMainInvoiceList.cliHomeTelColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcliHomeTelNull()
            Me(Me.tableqryMainInvoiceList.cliHomeTelColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscliWorkTelNull() As Boolean
            Return Me.IsNull(Me.tableqryMainInvoiceList.cliWorkTelColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcliWorkTelNull()
            Me(Me.tableqryMainInvoiceList.cliWorkTelColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscliMobileNull() As Boolean
            Return Me.IsNull(Me.tableqryMainInvoiceList.cliMobileColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcliMobileNull()
            Me(Me.tableqryMainInvoiceList.cliMobileColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class plSubtractionReasonRow
        Inherits Global.System.Data.DataRow
        
        Private tableplSubtractionReason As plSubtractionReasonDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableplSubtractionReason = CType(Me.Table,plSubtractionReasonDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property plSubtractionReasonID() As Integer
            Get
                Return CType(Me(Me.tableplSubtractionReason.plSubtractionReasonIDColumn),Integer)
            End Get
            Set
                Me(Me.tableplSubtractionReason.plSubtractionReasonIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property plSubtractionReasonValue() As String
            Get
                Try 
                    Return CType(Me(Me.tableplSubtractionReason.plSubtractionReasonValueColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'plSubtractionReasonValue' in table 'plSubtractionReason"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableplSubtractionReason.plSubtractionReasonValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property plSubtractionReasonOrder() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableplSubtractionReason.plSubtractionReasonOrderColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'plSubtractionReasonOrder' in table 'plSubtractionReason"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableplSubtractionReason.plSubtractionReasonOrderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsplSubtractionReasonValueNull() As Boolean
            Return Me.IsNull(Me.tableplSubtractionReason.plSubtractionReasonValueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetplSubtractionReasonValueNull()
            Me(Me.tableplSubtractionReason.plSubtractionReasonValueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsplSubtractionReasonOrderNull() As Boolean
            Return Me.IsNull(Me.tableplSubtractionReason.plSubtractionReasonOrderColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetplSubtractionReasonOrderNull()
            Me(Me.tableplSubtractionReason.plSubtractionReasonOrderColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class plClientTypeRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As plClientTypeRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As plClientTypeRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As plClientTypeRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class plPaymentTermsRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As plPaymentTermsRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As plPaymentTermsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As plPaymentTermsRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class plServiceRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As plServiceRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As plServiceRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As plServiceRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class plSourceRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As plSourceRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As plSourceRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As plSourceRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class plTitleRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As plTitleRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As plTitleRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As plTitleRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblClientRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As tblClientRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As tblClientRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As tblClientRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblInvoiceRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As tblInvoiceRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As tblInvoiceRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As tblInvoiceRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class tblInvoiceDetailsRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As tblInvoiceDetailsRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As tblInvoiceDetailsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
    End Class
    
End Class
