Option Strict Off
Option Explicit On

Partial Public Class cleanersmateDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class qryInvoiceReportRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblSetQuoPrefix() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryInvoiceReport.tblSetQuoPrefixColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tblSetQuoPrefix' in table 'qryInvoiceReport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryInvoiceReport.tblSetQuoPrefixColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblSetQuoStartNum() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableqryInvoiceReport.tblSetQuoStartNumColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tblSetQuoStartNum' in table 'qryInvoiceReport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryInvoiceReport.tblSetQuoStartNumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblSetQuoNotes() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryInvoiceReport.tblSetQuoNotesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tblSetQuoNotes' in table 'qryInvoiceReport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryInvoiceReport.tblSetQuoNotesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblSetQuoFooter() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryInvoiceReport.tblSetQuoFooterColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tblSetQuoFooter' in table 'qryInvoiceReport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryInvoiceReport.tblSetQuoFooterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblSetInvEmailSubject() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryInvoiceReport.tblSetInvEmailSubjectColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tblSetInvEmailSubject' in table 'qryInvoiceReport' is" & _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryInvoiceReport.tblSetInvEmailSubjectColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblSetInvEmailBody() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryInvoiceReport.tblSetInvEmailBodyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tblSetInvEmailBody' in table 'qryInvoiceReport' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryInvoiceReport.tblSetInvEmailBodyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblSetQuoEmailSubject() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryInvoiceReport.tblSetQuoEmailSubjectColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tblSetQuoEmailSubject' in table 'qryInvoiceReport' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryInvoiceReport.tblSetQuoEmailSubjectColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblSetQuoEmailBody() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryInvoiceReport.tblSetQuoEmailBodyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tblSetQuoEmailBody' in table 'qryInvoiceReport' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableqryInvoiceReport.tblSetQuoEmailBodyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblSetInvShowZero() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableqryInvoiceReport.tblSetInvShowZeroColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tblSetInvShowZero' in table 'qryInvoiceReport' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableqryInvoiceReport.tblSetInvShowZeroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblSetSMTPHost() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryInvoiceReport.tblSetSMTPHostColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tblSetSMTPHost' in table 'qryInvoiceReport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryInvoiceReport.tblSetSMTPHostColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblSetSMPTUser() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryInvoiceReport.tblSetSMPTUserColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tblSetSMPTUser' in table 'qryInvoiceReport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryInvoiceReport.tblSetSMPTUserColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblSetSMTPPass() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryInvoiceReport.tblSetSMTPPassColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tblSetSMTPPass' in table 'qryInvoiceReport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryInvoiceReport.tblSetSMTPPassColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblSetSMTPFrom() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryInvoiceReport.tblSetSMTPFromColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tblSetSMTPFrom' in table 'qryInvoiceReport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryInvoiceReport.tblSetSMTPFromColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblSetSMTPMessDelay() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableqryInvoiceReport.tblSetSMTPMessDelayColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tblSetSMTPMessDelay' in table 'qryInvoiceReport' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryInvoiceReport.tblSetSMTPMessDelayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblSetSMTPBlock() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableqryInvoiceReport.tblSetSMTPBlockColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tblSetSMTPBlock' in table 'qryInvoiceReport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryInvoiceReport.tblSetSMTPBlockColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblSetSMTPBlockDelay() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableqryInvoiceReport.tblSetSMTPBlockDelayColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tblSetSMTPBlockDelay' in table 'qryInvoiceReport' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryInvoiceReport.tblSetSMTPBlockDelayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblSetExtra() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryInvoiceReport.tblSetExtraColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tblSetExtra' in table 'qryInvoiceReport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryInvoiceReport.tblSetExtraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblSetSingLettLoc() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryInvoiceReport.tblSetSingLettLocColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tblSetSingLettLoc' in table 'qryInvoiceReport' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableqryInvoiceReport.tblSetSingLettLocColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblSetTaxLabel() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryInvoiceReport.tblSetTaxLabelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tblSetTaxLabel' in table 'qryInvoiceReport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryInvoiceReport.tblSetTaxLabelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblSetTaxValue() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqryInvoiceReport.tblSetTaxValueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tblSetTaxValue' in table 'qryInvoiceReport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryInvoiceReport.tblSetTaxValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblSetVersion() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableqryInvoiceReport.tblSetVersionColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tblSetVersion' in table 'qryInvoiceReport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryInvoiceReport.tblSetVersionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property invPrintDelivery() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableqryInvoiceReport.invPrintDeliveryColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'invPrintDelivery' in table 'qryInvoiceReport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryInvoiceReport.invPrintDeliveryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblSetCalWorkStart() As Date
            Get
                Try 
                    Return CType(Me(Me.tableqryInvoiceReport.tblSetCalWorkStartColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tblSetCalWorkStart' in table 'qryInvoiceReport' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableqryInvoiceReport.tblSetCalWorkStartColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblSetCalWorkEnd() As Date
            Get
                Try 
                    Return CType(Me(Me.tableqryInvoiceReport.tblSetCalWorkEndColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tblSetCalWorkEnd' in table 'qryInvoiceReport' is DBNull.",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tableqryInvoiceReport.tblSetCalWorkEndColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblSetCalView() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableqryInvoiceReport.tblSetCalViewColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tblSetCalView' in table 'qryInvoiceReport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryInvoiceReport.tblSetCalViewColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblSetRegionID() As Short
            Get
                Try 
                    Return CType(Me(Me.tableqryInvoiceReport.tblSetRegionIDColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tblSetRegionID' in table 'qryInvoiceReport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryInvoiceReport.tblSetRegionIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property invSeqInv() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableqryInvoiceReport.invSeqInvColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'invSeqInv' in table 'qryInvoiceReport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryInvoiceReport.invSeqInvColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property invSeqQuo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableqryInvoiceReport.invSeqQuoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'invSeqQuo' in table 'qryInvoiceReport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryInvoiceReport.invSeqQuoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property plPaymentTermsID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableqryInvoiceReport.plPaymentTermsIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'plPaymentTermsID' in table 'qryInvoiceReport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryInvoiceReport.plPaymentTermsIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property plPaymentTermsOrder() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableqryInvoiceReport.plPaymentTermsOrderColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'plPaymentTermsOrder' in table 'qryInvoiceReport' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryInvoiceReport.plPaymentTermsOrderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property plPaymentTermsPaid() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableqryInvoiceReport.plPaymentTermsPaidColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'plPaymentTermsPaid' in table 'qryInvoiceReport' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableqryInvoiceReport.plPaymentTermsPaidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblSetOE() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableqryInvoiceReport.tblSetOEColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tblSetOE' in table 'qryInvoiceReport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryInvoiceReport.tblSetOEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblSetInvlogo() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableqryInvoiceReport.tblSetInvlogoColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tblSetInvlogo' in table 'qryInvoiceReport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryInvoiceReport.tblSetInvlogoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblSetCalShowUsers() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableqryInvoiceReport.tblSetCalShowUsersColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tblSetCalShowUsers' in table 'qryInvoiceReport' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryInvoiceReport.tblSetCalShowUsersColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property invInvoicePaid_dt() As Date
            Get
                Try 
                    Return CType(Me(Me.tableqryInvoiceReport.invInvoicePaid_dtColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'invInvoicePaid_dt' in table 'qryInvoiceReport' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableqryInvoiceReport.invInvoicePaid_dtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property detDetailsQuantity1() As Double
            Get
                Try 
                    Return CType(Me(Me.tableqryInvoiceReport.detDetailsQuantity1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'detDetailsQuantity1' in table 'qryInvoiceReport' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryInvoiceReport.detDetailsQuantity1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblSetQuoHideDimensions() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableqryInvoiceReport.tblSetQuoHideDimensionsColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tblSetQuoHideDimensions' in table 'qryInvoiceReport' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryInvoiceReport.tblSetQuoHideDimensionsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblSetSMTPPort() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableqryInvoiceReport.tblSetSMTPPortColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tblSetSMTPPort' in table 'qryInvoiceReport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryInvoiceReport.tblSetSMTPPortColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblSettxtUser() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryInvoiceReport.tblSettxtUserColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tblSettxtUser' in table 'qryInvoiceReport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryInvoiceReport.tblSettxtUserColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblSettxtPass() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryInvoiceReport.tblSettxtPassColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tblSettxtPass' in table 'qryInvoiceReport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryInvoiceReport.tblSettxtPassColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblSettxtURL() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryInvoiceReport.tblSettxtURLColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tblSettxtURL' in table 'qryInvoiceReport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryInvoiceReport.tblSettxtURLColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
