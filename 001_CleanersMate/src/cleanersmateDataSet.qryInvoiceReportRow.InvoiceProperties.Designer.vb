Partial Public Class cleanersmateDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class qryInvoiceReportRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property invInvoiceTotal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqryInvoiceReport.invInvoiceTotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'invInvoiceTotal' in table 'qryInvoiceReport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryInvoiceReport.invInvoiceTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property invVatTotal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqryInvoiceReport.invVatTotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'invVatTotal' in table 'qryInvoiceReport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryInvoiceReport.invVatTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property invInvoiceSubTotal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqryInvoiceReport.invInvoiceSubTotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'invInvoiceSubTotal' in table 'qryInvoiceReport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryInvoiceReport.invInvoiceSubTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property invInvoiceAddress() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryInvoiceReport.invInvoiceAddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'invInvoiceAddress' in table 'qryInvoiceReport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryInvoiceReport.invInvoiceAddressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property invServicesSummary() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryInvoiceReport.invServicesSummaryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'invServicesSummary' in table 'qryInvoiceReport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryInvoiceReport.invServicesSummaryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property invInvoiceNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryInvoiceReport.invInvoiceNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'invInvoiceNumber' in table 'qryInvoiceReport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryInvoiceReport.invInvoiceNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LastInsert() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableqryInvoiceReport.LastInsertColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LastInsert' in table 'qryInvoiceReport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryInvoiceReport.LastInsertColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property invInvoiceSourceID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableqryInvoiceReport.invInvoiceSourceIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'invInvoiceSourceID' in table 'qryInvoiceReport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryInvoiceReport.invInvoiceSourceIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property invVATValue() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqryInvoiceReport.invVATValueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'invVATValue' in table 'qryInvoiceReport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryInvoiceReport.invVATValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property detDetailsID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableqryInvoiceReport.detDetailsIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'detDetailsID' in table 'qryInvoiceReport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryInvoiceReport.detDetailsIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property detInvoiceID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableqryInvoiceReport.detInvoiceIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'detInvoiceID' in table 'qryInvoiceReport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryInvoiceReport.detInvoiceIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property detDetailsServiceID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableqryInvoiceReport.detDetailsServiceIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'detDetailsServiceID' in table 'qryInvoiceReport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryInvoiceReport.detDetailsServiceIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property detDetailsServiceDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryInvoiceReport.detDetailsServiceDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'detDetailsServiceDesc' in table 'qryInvoiceReport' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableqryInvoiceReport.detDetailsServiceDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property detDetailsServicePrice() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqryInvoiceReport.detDetailsServicePriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'detDetailsServicePrice' in table 'qryInvoiceReport' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryInvoiceReport.detDetailsServicePriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property detDetailsQuantity() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableqryInvoiceReport.detDetailsQuantityColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'detDetailsQuantity' in table 'qryInvoiceReport' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryInvoiceReport.detDetailsQuantityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property detDetailsVAT() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqryInvoiceReport.detDetailsVATColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'detDetailsVAT' in table 'qryInvoiceReport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryInvoiceReport.detDetailsVATColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property detDetailsTotal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqryInvoiceReport.detDetailsTotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'detDetailsTotal' in table 'qryInvoiceReport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryInvoiceReport.detDetailsTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property detVat() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableqryInvoiceReport.detVatColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'detVat' in table 'qryInvoiceReport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryInvoiceReport.detVatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property detDetailsVATValue() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqryInvoiceReport.detDetailsVATValueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'detDetailsVATValue' in table 'qryInvoiceReport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryInvoiceReport.detDetailsVATValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property plServiceValue() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryInvoiceReport.plServiceValueColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'plServiceValue' in table 'qryInvoiceReport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryInvoiceReport.plServiceValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property plPaymentTermsValue() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryInvoiceReport.plPaymentTermsValueColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'plPaymentTermsValue' in table 'qryInvoiceReport' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableqryInvoiceReport.plPaymentTermsValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblSetID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableqryInvoiceReport.tblSetIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tblSetID' in table 'qryInvoiceReport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryInvoiceReport.tblSetIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblSetVAT() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableqryInvoiceReport.tblSetVATColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tblSetVAT' in table 'qryInvoiceReport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryInvoiceReport.tblSetVATColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblSetCompName() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryInvoiceReport.tblSetCompNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tblSetCompName' in table 'qryInvoiceReport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryInvoiceReport.tblSetCompNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblSetCompAdd1() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryInvoiceReport.tblSetCompAdd1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tblSetCompAdd1' in table 'qryInvoiceReport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryInvoiceReport.tblSetCompAdd1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblSetCompAdd2() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryInvoiceReport.tblSetCompAdd2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tblSetCompAdd2' in table 'qryInvoiceReport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryInvoiceReport.tblSetCompAdd2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblSetCompAdd3() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryInvoiceReport.tblSetCompAdd3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tblSetCompAdd3' in table 'qryInvoiceReport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryInvoiceReport.tblSetCompAdd3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblSetCompTown() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryInvoiceReport.tblSetCompTownColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tblSetCompTown' in table 'qryInvoiceReport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryInvoiceReport.tblSetCompTownColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblSetCompCounty() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryInvoiceReport.tblSetCompCountyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tblSetCompCounty' in table 'qryInvoiceReport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryInvoiceReport.tblSetCompCountyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblSetCompPostCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryInvoiceReport.tblSetCompPostCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tblSetCompPostCode' in table 'qryInvoiceReport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryInvoiceReport.tblSetCompPostCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblSetCompTel() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryInvoiceReport.tblSetCompTelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tblSetCompTel' in table 'qryInvoiceReport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryInvoiceReport.tblSetCompTelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblSetCompFax() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryInvoiceReport.tblSetCompFaxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tblSetCompFax' in table 'qryInvoiceReport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryInvoiceReport.tblSetCompFaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblSetCompEmail() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryInvoiceReport.tblSetCompEmailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tblSetCompEmail' in table 'qryInvoiceReport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryInvoiceReport.tblSetCompEmailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblSetCompVATNum() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryInvoiceReport.tblSetCompVATNumColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tblSetCompVATNum' in table 'qryInvoiceReport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryInvoiceReport.tblSetCompVATNumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblSetCompNum() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryInvoiceReport.tblSetCompNumColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tblSetCompNum' in table 'qryInvoiceReport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryInvoiceReport.tblSetCompNumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblSetStartForm() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableqryInvoiceReport.tblSetStartFormColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tblSetStartForm' in table 'qryInvoiceReport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryInvoiceReport.tblSetStartFormColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblSetInvPrefix() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryInvoiceReport.tblSetInvPrefixColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tblSetInvPrefix' in table 'qryInvoiceReport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryInvoiceReport.tblSetInvPrefixColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblSetInvStartNum() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableqryInvoiceReport.tblSetInvStartNumColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tblSetInvStartNum' in table 'qryInvoiceReport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryInvoiceReport.tblSetInvStartNumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblInvNotes() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryInvoiceReport.tblInvNotesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tblInvNotes' in table 'qryInvoiceReport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryInvoiceReport.tblInvNotesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblSetInvFooter() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryInvoiceReport.tblSetInvFooterColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tblSetInvFooter' in table 'qryInvoiceReport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryInvoiceReport.tblSetInvFooterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblSetAddSummary() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryInvoiceReport.tblSetAddSummaryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tblSetAddSummary' in table 'qryInvoiceReport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryInvoiceReport.tblSetAddSummaryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblSetLogo() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableqryInvoiceReport.tblSetLogoColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tblSetLogo' in table 'qryInvoiceReport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryInvoiceReport.tblSetLogoColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
