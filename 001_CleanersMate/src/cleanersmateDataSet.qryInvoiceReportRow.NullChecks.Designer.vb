Option Strict Off
Option Explicit On

Partial Public Class cleanersmateDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class qryInvoiceReportRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblSettxtFrom() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryInvoiceReport.tblSettxtFromColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tblSettxtFrom' in table 'qryInvoiceReport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryInvoiceReport.tblSettxtFromColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblSettxtURLCredit() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryInvoiceReport.tblSettxtURLCreditColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tblSettxtURLCredit' in table 'qryInvoiceReport' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryInvoiceReport.tblSettxtURLCreditColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblSetFilesLoc() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryInvoiceReport.tblSetFilesLocColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tblSetFilesLoc' in table 'qryInvoiceReport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryInvoiceReport.tblSetFilesLocColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblSetCompMob() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryInvoiceReport.tblSetCompMobColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tblSetCompMob' in table 'qryInvoiceReport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryInvoiceReport.tblSetCompMobColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsinvClientIDNull() As Boolean
            Return Me.IsNull(Me.tableqryInvoiceReport.invClientIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetinvClientIDNull()
            Me(Me.tableqryInvoiceReport.invClientIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsinvInvoiceOurRefNull() As Boolean
            Return Me.IsNull(Me.tableqryInvoiceReport.invInvoiceOurRefColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetinvInvoiceOurRefNull()
            Me(Me.tableqryInvoiceReport.invInvoiceOurRefColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsinvInvoiceTheirRefNull() As Boolean
            Return Me.IsNull(Me.tableqryInvoiceReport.invInvoiceTheirRefColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetinvInvoiceTheirRefNull()
            Me(Me.tableqryInvoiceReport.invInvoiceTheirRefColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsinvInvoiceCreated_dtNull() As Boolean
            Return Me.IsNull(Me.tableqryInvoiceReport.invInvoiceCreated_dtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetinvInvoiceCreated_dtNull()
            Me(Me.tableqryInvoiceReport.invInvoiceCreated_dtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsinvInvoiceSent_dtNull() As Boolean
            Return Me.IsNull(Me.tableqryInvoiceReport.invInvoiceSent_dtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetinvInvoiceSent_dtNull()
            Me(Me.tableqryInvoiceReport.invInvoiceSent_dtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsinvInvoiceCommentsNull() As Boolean
            Return Me.IsNull(Me.tableqryInvoiceReport.invInvoiceCommentsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetinvInvoiceCommentsNull()
            Me(Me.tableqryInvoiceReport.invInvoiceCommentsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsinvInvoiceNotesNull() As Boolean
            Return Me.IsNull(Me.tableqryInvoiceReport.invInvoiceNotesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetinvInvoiceNotesNull()
            Me(Me.tableqryInvoiceReport.invInvoiceNotesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsinvInvoiceDeliveryChargeNull() As Boolean
            Return Me.IsNull(Me.tableqryInvoiceReport.invInvoiceDeliveryChargeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetinvInvoiceDeliveryChargeNull()
            Me(Me.tableqryInvoiceReport.invInvoiceDeliveryChargeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsinvInvoiceTypeIDNull() As Boolean
            Return Me.IsNull(Me.tableqryInvoiceReport.invInvoiceTypeIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetinvInvoiceTypeIDNull()
            Me(Me.tableqryInvoiceReport.invInvoiceTypeIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsinvInvoiceTermsIDNull() As Boolean
            Return Me.IsNull(Me.tableqryInvoiceReport.invInvoiceTermsIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetinvInvoiceTermsIDNull()
            Me(Me.tableqryInvoiceReport.invInvoiceTermsIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsinvInvoiceTotalNull() As Boolean
            Return Me.IsNull(Me.tableqryInvoiceReport.invInvoiceTotalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetinvInvoiceTotalNull()
            Me(Me.tableqryInvoiceReport.invInvoiceTotalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsinvVatTotalNull() As Boolean
            Return Me.IsNull(Me.tableqryInvoiceReport.invVatTotalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetinvVatTotalNull()
            Me(Me.tableqryInvoiceReport.invVatTotalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsinvInvoiceSubTotalNull() As Boolean
            Return Me.IsNull(Me.tableqryInvoiceReport.invInvoiceSubTotalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetinvInvoiceSubTotalNull()
            Me(Me.tableqryInvoiceReport.invInvoiceSubTotalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsinvInvoiceAddressNull() As Boolean
            Return Me.IsNull(Me.tableqryInvoiceReport.invInvoiceAddressColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetinvInvoiceAddressNull()
            Me(Me.tableqryInvoiceReport.invInvoiceAddressColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsinvServicesSummaryNull() As Boolean
            Return Me.IsNull(Me.tableqryInvoiceReport.invServicesSummaryColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetinvServicesSummaryNull()
            Me(Me.tableqryInvoiceReport.invServicesSummaryColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsinvInvoiceNumberNull() As Boolean
            Return Me.IsNull(Me.tableqryInvoiceReport.invInvoiceNumberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetinvInvoiceNumberNull()
            Me(Me.tableqryInvoiceReport.invInvoiceNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLastInsertNull() As Boolean
            Return Me.IsNull(Me.tableqryInvoiceReport.LastInsertColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLastInsertNull()
            Me(Me.tableqryInvoiceReport.LastInsertColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsinvInvoiceSourceIDNull() As Boolean
            Return Me.IsNull(Me.tableqryInvoiceReport.invInvoiceSourceIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetinvInvoiceSourceIDNull()
            Me(Me.tableqryInvoiceReport.invInvoiceSourceIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsinvVATValueNull() As Boolean
            Return Me.IsNull(Me.tableqryInvoiceReport.invVATValueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetinvVATValueNull()
            Me(Me.tableqryInvoiceReport.invVATValueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdetDetailsIDNull() As Boolean
            Return Me.IsNull(Me.tableqryInvoiceReport.detDetailsIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdetDetailsIDNull()
            Me(Me.tableqryInvoiceReport.detDetailsIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdetInvoiceIDNull() As Boolean
            Return Me.IsNull(Me.tableqryInvoiceReport.detInvoiceIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdetInvoiceIDNull()
            Me(Me.tableqryInvoiceReport.detInvoiceIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdetDetailsServiceIDNull() As Boolean
            Return Me.IsNull(Me.tableqryInvoiceReport.detDetailsServiceIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdetDetailsServiceIDNull()
            Me(Me.tableqryInvoiceReport.detDetailsServiceIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdetDetailsServiceDescNull() As Boolean
            Return Me.IsNull(Me.tableqryInvoiceReport.detDetailsServiceDescColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdetDetailsServiceDescNull()
            Me(Me.tableqryInvoiceReport.detDetailsServiceDescColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdetDetailsServicePriceNull() As Boolean
            Return Me.IsNull(Me.tableqryInvoiceReport.detDetailsServicePriceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdetDetailsServicePriceNull()
            Me(Me.tableqryInvoiceReport.detDetailsServicePriceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdetDetailsQuantityNull() As Boolean
            Return Me.IsNull(Me.tableqryInvoiceReport.detDetailsQuantityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdetDetailsQuantityNull()
            Me(Me.tableqryInvoiceReport.detDetailsQuantityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdetDetailsVATNull() As Boolean
            Return Me.IsNull(Me.tableqryInvoiceReport.detDetailsVATColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdetDetailsVATNull()
            Me(Me.tableqryInvoiceReport.detDetailsVATColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdetDetailsTotalNull() As Boolean
            Return Me.IsNull(Me.tableqryInvoiceReport.detDetailsTotalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdetDetailsTotalNull()
            Me(Me.tableqryInvoiceReport.detDetailsTotalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdetVatNull() As Boolean
            Return Me.IsNull(Me.tableqryInvoiceReport.detVatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdetVatNull()
            Me(Me.tableqryInvoiceReport.detVatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdetDetailsVATValueNull() As Boolean
            Return Me.IsNull(Me.tableqryInvoiceReport.detDetailsVATValueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdetDetailsVATValueNull()
            Me(Me.tableqryInvoiceReport.detDetailsVATValueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsplServiceValueNull() As Boolean
            Return Me.IsNull(Me.tableqryInvoiceReport.plServiceValueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetplServiceValueNull()
            Me(Me.tableqryInvoiceReport.plServiceValueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsplPaymentTermsValueNull() As Boolean
            Return Me.IsNull(Me.tableqryInvoiceReport.plPaymentTermsValueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetplPaymentTermsValueNull()
            Me(Me.tableqryInvoiceReport.plPaymentTermsValueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstblSetIDNull() As Boolean
            Return Me.IsNull(Me.tableqryInvoiceReport.tblSetIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettblSetIDNull()
            Me(Me.tableqryInvoiceReport.tblSetIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstblSetVATNull() As Boolean
            Return Me.IsNull(Me.tableqryInvoiceReport.tblSetVATColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettblSetVATNull()
            Me(Me.tableqryInvoiceReport.tblSetVATColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstblSetCompNameNull() As Boolean
            Return Me.IsNull(Me.tableqryInvoiceReport.tblSetCompNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettblSetCompNameNull()
            Me(Me.tableqryInvoiceReport.tblSetCompNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstblSetCompAdd1Null() As Boolean
            Return Me.IsNull(Me.tableqryInvoiceReport.tblSetCompAdd1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettblSetCompAdd1Null()
            Me(Me.tableqryInvoiceReport.tblSetCompAdd1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstblSetCompAdd2Null() As Boolean
            Return Me.IsNull(Me.tableqryInvoiceReport.tblSetCompAdd2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettblSetCompAdd2Null()
            Me(Me.tableqryInvoiceReport.tblSetCompAdd2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstblSetCompAdd3Null() As Boolean
            Return Me.IsNull(Me.tableqryInvoiceReport.tblSetCompAdd3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettblSetCompAdd3Null()
            Me(Me.tableqryInvoiceReport.tblSetCompAdd3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstblSetCompTownNull() As Boolean
            Return Me.IsNull(Me.tableqryInvoiceReport.tblSetCompTownColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettblSetCompTownNull()
            Me(Me.tableqryInvoiceReport.tblSetCompTownColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstblSetCompCountyNull() As Boolean
            Return Me.IsNull(Me.tableqryInvoiceReport.tblSetCompCountyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettblSetCompCountyNull()
            Me(Me.tableqryInvoiceReport.tblSetCompCountyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstblSetCompPostCodeNull() As Boolean
            Return Me.IsNull(Me.tableqryInvoiceReport.tblSetCompPostCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettblSetCompPostCodeNull()
            Me(Me.tableqryInvoiceReport.tblSetCompPostCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstblSetCompTelNull() As Boolean
            Return Me.IsNull(Me.tableqryInvoiceReport.tblSetCompTelColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettblSetCompTelNull()
            Me(Me.tableqryInvoiceReport.tblSetCompTelColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstblSetCompFaxNull() As Boolean
            Return Me.IsNull(Me.tableqryInvoiceReport.tblSetCompFaxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettblSetCompFaxNull()
            Me(Me.tableqryInvoiceReport.tblSetCompFaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstblSetCompEmailNull() As Boolean
            Return Me.IsNull(Me.tableqryInvoiceReport.tblSetCompEmailColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettblSetCompEmailNull()
            Me(Me.tableqryInvoiceReport.tblSetCompEmailColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstblSetCompVATNumNull() As Boolean
            Return Me.IsNull(Me.tableqryInvoiceReport.tblSetCompVATNumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettblSetCompVATNumNull()
            Me(Me.tableqryInvoiceReport.tblSetCompVATNumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstblSetCompNumNull() As Boolean
            Return Me.IsNull(Me.tableqryInvoiceReport.tblSetCompNumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettblSetCompNumNull()
            Me(Me.tableqryInvoiceReport.tblSetCompNumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstblSetStartFormNull() As Boolean
            Return Me.IsNull(Me.tableqryInvoiceReport.tblSetStartFormColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettblSetStartFormNull()
            Me(Me.tableqryInvoiceReport.tblSetStartFormColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstblSetInvPrefixNull() As Boolean
            Return Me.IsNull(Me.tableqryInvoiceReport.tblSetInvPrefixColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettblSetInvPrefixNull()
            Me(Me.tableqryInvoiceReport.tblSetInvPrefixColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstblSetInvStartNumNull() As Boolean
            Return Me.IsNull(Me.tableqryInvoiceReport.tblSetInvStartNumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettblSetInvStartNumNull()
            Me(Me.tableqryInvoiceReport.tblSetInvStartNumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstblInvNotesNull() As Boolean
            Return Me.IsNull(Me.tableqryInvoiceReport.tblInvNotesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettblInvNotesNull()
            Me(Me.tableqryInvoiceReport.tblInvNotesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstblSetInvFooterNull() As Boolean
            Return Me.IsNull(Me.tableqryInvoiceReport.tblSetInvFooterColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettblSetInvFooterNull()
            Me(Me.tableqryInvoiceReport.tblSetInvFooterColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstblSetAddSummaryNull() As Boolean
            Return Me.IsNull(Me.tableqryInvoiceReport.tblSetAddSummaryColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettblSetAddSummaryNull()
            Me(Me.tableqryInvoiceReport.tblSetAddSummaryColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstblSetLogoNull() As Boolean
            Return Me.IsNull(Me.tableqryInvoiceReport.tblSetLogoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettblSetLogoNull()
            Me(Me.tableqryInvoiceReport.tblSetLogoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstblSetQuoPrefixNull() As Boolean
            Return Me.IsNull(Me.tableqryInvoiceReport.tblSetQuoPrefixColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettblSetQuoPrefixNull()
            Me(Me.tableqryInvoiceReport.tblSetQuoPrefixColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstblSetQuoStartNumNull() As Boolean
            Return Me.IsNull(Me.tableqryInvoiceReport.tblSetQuoStartNumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettblSetQuoStartNumNull()
            Me(Me.tableqryInvoiceReport.tblSetQuoStartNumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstblSetQuoNotesNull() As Boolean
            Return Me.IsNull(Me.tableqryInvoiceReport.tblSetQuoNotesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettblSetQuoNotesNull()
            Me(Me.tableqryInvoiceReport.tblSetQuoNotesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstblSetQuoFooterNull() As Boolean
            Return Me.IsNull(Me.tableqryInvoiceReport.tblSetQuoFooterColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettblSetQuoFooterNull()
            Me(Me.tableqryInvoiceReport.tblSetQuoFooterColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstblSetInvEmailSubjectNull() As Boolean
            Return Me.IsNull(Me.tableqryInvoiceReport.tblSetInvEmailSubjectColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettblSetInvEmailSubjectNull()
            Me(Me.tableqryInvoiceReport.tblSetInvEmailSubjectColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstblSetInvEmailBodyNull() As Boolean
            Return Me.IsNull(Me.tableqryInvoiceReport.tblSetInvEmailBodyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettblSetInvEmailBodyNull()
            Me(Me.tableqryInvoiceReport.tblSetInvEmailBodyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstblSetQuoEmailSubjectNull() As Boolean
            Return Me.IsNull(Me.tableqryInvoiceReport.tblSetQuoEmailSubjectColumn)
        End Function
        
    End Class
    
End Class
