Option Strict Off
Option Explicit On

Partial Public Class cleanersmateDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblInvoiceRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property invInvoiceAddress() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblInvoice.invInvoiceAddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'invInvoiceAddress' in table 'tblInvoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblInvoice.invInvoiceAddressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property invServicesSummary() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblInvoice.invServicesSummaryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'invServicesSummary' in table 'tblInvoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblInvoice.invServicesSummaryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property invInvoiceNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblInvoice.invInvoiceNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'invInvoiceNumber' in table 'tblInvoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblInvoice.invInvoiceNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property invLastInsert() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblInvoice.invLastInsertColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'invLastInsert' in table 'tblInvoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblInvoice.invLastInsertColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property invInvoiceSourceID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblInvoice.invInvoiceSourceIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'invInvoiceSourceID' in table 'tblInvoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblInvoice.invInvoiceSourceIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LastInsert() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblInvoice.LastInsertColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LastInsert' in table 'tblInvoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblInvoice.LastInsertColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property invVATValue() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblInvoice.invVATValueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'invVATValue' in table 'tblInvoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblInvoice.invVATValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property invPrintDelivery() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblInvoice.invPrintDeliveryColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'invPrintDelivery' in table 'tblInvoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblInvoice.invPrintDeliveryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property invSeqInv() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblInvoice.invSeqInvColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'invSeqInv' in table 'tblInvoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblInvoice.invSeqInvColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property invSeqQuo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblInvoice.invSeqQuoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'invSeqQuo' in table 'tblInvoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblInvoice.invSeqQuoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property invInvoicePaid_dt() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblInvoice.invInvoicePaid_dtColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'invInvoicePaid_dt' in table 'tblInvoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblInvoice.invInvoicePaid_dtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property plInvoiceTypeRow() As plInvoiceTypeRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("plInvoiceTypetblInvoice")),plInvoiceTypeRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("plInvoiceTypetblInvoice"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property plPaymentTermsRow() As plPaymentTermsRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("plPaymentTermstblInvoice")),plPaymentTermsRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("plPaymentTermstblInvoice"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblClientRow() As tblClientRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("tblClienttblInvoice")),tblClientRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("tblClienttblInvoice"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property plInvoiceSourceRow() As plInvoiceSourceRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("plInvoiceSourcetblInvoice")),plInvoiceSourceRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("plInvoiceSourcetblInvoice"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsinvClientIDNull() As Boolean
            Return Me.IsNull(Me.tabletblInvoice.invClientIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetinvClientIDNull()
            Me(Me.tabletblInvoice.invClientIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsinvInvoiceOurRefNull() As Boolean
            Return Me.IsNull(Me.tabletblInvoice.invInvoiceOurRefColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetinvInvoiceOurRefNull()
            Me(Me.tabletblInvoice.invInvoiceOurRefColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsinvInvoiceTheirRefNull() As Boolean
            Return Me.IsNull(Me.tabletblInvoice.invInvoiceTheirRefColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetinvInvoiceTheirRefNull()
            Me(Me.tabletblInvoice.invInvoiceTheirRefColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsinvInvoiceCreated_dtNull() As Boolean
            Return Me.IsNull(Me.tabletblInvoice.invInvoiceCreated_dtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetinvInvoiceCreated_dtNull()
            Me(Me.tabletblInvoice.invInvoiceCreated_dtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsinvInvoiceSent_dtNull() As Boolean
            Return Me.IsNull(Me.tabletblInvoice.invInvoiceSent_dtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetinvInvoiceSent_dtNull()
            Me(Me.tabletblInvoice.invInvoiceSent_dtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsinvInvoiceCommentsNull() As Boolean
            Return Me.IsNull(Me.tabletblInvoice.invInvoiceCommentsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetinvInvoiceCommentsNull()
            Me(Me.tabletblInvoice.invInvoiceCommentsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsinvInvoiceNotesNull() As Boolean
            Return Me.IsNull(Me.tabletblInvoice.invInvoiceNotesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetinvInvoiceNotesNull()
            Me(Me.tabletblInvoice.invInvoiceNotesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsinvInvoiceDeliveryChargeNull() As Boolean
            Return Me.IsNull(Me.tabletblInvoice.invInvoiceDeliveryChargeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetinvInvoiceDeliveryChargeNull()
            Me(Me.tabletblInvoice.invInvoiceDeliveryChargeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsinvInvoiceTypeIDNull() As Boolean
            Return Me.IsNull(Me.tabletblInvoice.invInvoiceTypeIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetinvInvoiceTypeIDNull()
            Me(Me.tabletblInvoice.invInvoiceTypeIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsinvInvoiceTermsIDNull() As Boolean
            Return Me.IsNull(Me.tabletblInvoice.invInvoiceTermsIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetinvInvoiceTermsIDNull()
            Me(Me.tabletblInvoice.invInvoiceTermsIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsinvInvoiceTotalNull() As Boolean
            Return Me.IsNull(Me.tabletblInvoice.invInvoiceTotalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetinvInvoiceTotalNull()
            Me(Me.tabletblInvoice.invInvoiceTotalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsinvInvoiceSubTotalNull() As Boolean
            Return Me.IsNull(Me.tabletblInvoice.invInvoiceSubTotalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetinvInvoiceSubTotalNull()
            Me(Me.tabletblInvoice.invInvoiceSubTotalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsinvVatTotalNull() As Boolean
            Return Me.IsNull(Me.tabletblInvoice.invVatTotalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetinvVatTotalNull()
            Me(Me.tabletblInvoice.invVatTotalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsinvInvoiceAddressNull() As Boolean
            Return Me.IsNull(Me.tabletblInvoice.invInvoiceAddressColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetinvInvoiceAddressNull()
            Me(Me.tabletblInvoice.invInvoiceAddressColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsinvServicesSummaryNull() As Boolean
            Return Me.IsNull(Me.tabletblInvoice.invServicesSummaryColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetinvServicesSummaryNull()
            Me(Me.tabletblInvoice.invServicesSummaryColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsinvInvoiceNumberNull() As Boolean
            Return Me.IsNull(Me.tabletblInvoice.invInvoiceNumberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetinvInvoiceNumberNull()
            Me(Me.tabletblInvoice.invInvoiceNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsinvLastInsertNull() As Boolean
            Return Me.IsNull(Me.tabletblInvoice.invLastInsertColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetinvLastInsertNull()
            Me(Me.tabletblInvoice.invLastInsertColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsinvInvoiceSourceIDNull() As Boolean
            Return Me.IsNull(Me.tabletblInvoice.invInvoiceSourceIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetinvInvoiceSourceIDNull()
            Me(Me.tabletblInvoice.invInvoiceSourceIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLastInsertNull() As Boolean
            Return Me.IsNull(Me.tabletblInvoice.LastInsertColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLastInsertNull()
            Me(Me.tabletblInvoice.LastInsertColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsinvVATValueNull() As Boolean
            Return Me.IsNull(Me.tabletblInvoice.invVATValueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetinvVATValueNull()
            Me(Me.tabletblInvoice.invVATValueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsinvPrintDeliveryNull() As Boolean
            Return Me.IsNull(Me.tabletblInvoice.invPrintDeliveryColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetinvPrintDeliveryNull()
            Me(Me.tabletblInvoice.invPrintDeliveryColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsinvSeqInvNull() As Boolean
            Return Me.IsNull(Me.tabletblInvoice.invSeqInvColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetinvSeqInvNull()
            Me(Me.tabletblInvoice.invSeqInvColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsinvSeqQuoNull() As Boolean
            Return Me.IsNull(Me.tabletblInvoice.invSeqQuoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetinvSeqQuoNull()
            Me(Me.tabletblInvoice.invSeqQuoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsinvInvoicePaid_dtNull() As Boolean
            Return Me.IsNull(Me.tabletblInvoice.invInvoicePaid_dtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetinvInvoicePaid_dtNull()
            Me(Me.tabletblInvoice.invInvoicePaid_dtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblInvoiceDetailsRows() As tblInvoiceDetailsRow()
            If (Me.Table.ChildRelations("tblInvoicetblInvoiceDetails") Is Nothing) Then
                Return New tblInvoiceDetailsRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("tblInvoicetblInvoiceDetails")),tblInvoiceDetailsRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class tblInvoiceDetailsRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblInvoiceDetails As tblInvoiceDetailsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblInvoiceDetails = CType(Me.Table,tblInvoiceDetailsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property detDetailsID() As Integer
            Get
                Return CType(Me(Me.tabletblInvoiceDetails.detDetailsIDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblInvoiceDetails.detDetailsIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property detInvoiceID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblInvoiceDetails.detInvoiceIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'detInvoiceID' in table 'tblInvoiceDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblInvoiceDetails.detInvoiceIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property detDetailsServiceID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblInvoiceDetails.detDetailsServiceIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'detDetailsServiceID' in table 'tblInvoiceDetails' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblInvoiceDetails.detDetailsServiceIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property detDetailsServiceDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblInvoiceDetails.detDetailsServiceDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'detDetailsServiceDesc' in table 'tblInvoiceDetails' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblInvoiceDetails.detDetailsServiceDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property detDetailsServicePrice() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblInvoiceDetails.detDetailsServicePriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'detDetailsServicePrice' in table 'tblInvoiceDetails' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblInvoiceDetails.detDetailsServicePriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property detDetailsQuantity() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblInvoiceDetails.detDetailsQuantityColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'detDetailsQuantity' in table 'tblInvoiceDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblInvoiceDetails.detDetailsQuantityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property detVat() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblInvoiceDetails.detVatColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'detVat' in table 'tblInvoiceDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblInvoiceDetails.detVatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property detDetailsVAT() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblInvoiceDetails.detDetailsVATColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'detDetailsVAT' in table 'tblInvoiceDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblInvoiceDetails.detDetailsVATColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property detDetailsTotal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblInvoiceDetails.detDetailsTotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'detDetailsTotal' in table 'tblInvoiceDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblInvoiceDetails.detDetailsTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property detDetailsVATValue() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblInvoiceDetails.detDetailsVATValueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'detDetailsVATValue' in table 'tblInvoiceDetails' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tabletblInvoiceDetails.detDetailsVATValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property plServiceRow() As plServiceRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("plServicetblInvoiceDetails")),plServiceRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("plServicetblInvoiceDetails"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblInvoiceRow() As tblInvoiceRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("tblInvoicetblInvoiceDetails")),tblInvoiceRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("tblInvoicetblInvoiceDetails"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdetInvoiceIDNull() As Boolean
            Return Me.IsNull(Me.tabletblInvoiceDetails.detInvoiceIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdetInvoiceIDNull()
            Me(Me.tabletblInvoiceDetails.detInvoiceIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdetDetailsServiceIDNull() As Boolean
            Return Me.IsNull(Me.tabletblInvoiceDetails.detDetailsServiceIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdetDetailsServiceIDNull()
            Me(Me.tabletblInvoiceDetails.detDetailsServiceIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdetDetailsServiceDescNull() As Boolean
            Return Me.IsNull(Me.tabletblInvoiceDetails.detDetailsServiceDescColumn)
        End Function
        
    End Class
    
End Class
