Option Strict Off
Option Explicit On

Partial Public Class cleanersmateDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class qryInvoiceReportRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettblSetQuoEmailSubjectNull()
            Me(Me.tableqryInvoiceReport.tblSetQuoEmailSubjectColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstblSetQuoEmailBodyNull() As Boolean
            Return Me.IsNull(Me.tableqryInvoiceReport.tblSetQuoEmailBodyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettblSetQuoEmailBodyNull()
            Me(Me.tableqryInvoiceReport.tblSetQuoEmailBodyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstblSetInvShowZeroNull() As Boolean
            Return Me.IsNull(Me.tableqryInvoiceReport.tblSetInvShowZeroColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettblSetInvShowZeroNull()
            Me(Me.tableqryInvoiceReport.tblSetInvShowZeroColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstblSetSMTPHostNull() As Boolean
            Return Me.IsNull(Me.tableqryInvoiceReport.tblSetSMTPHostColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettblSetSMTPHostNull()
            Me(Me.tableqryInvoiceReport.tblSetSMTPHostColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstblSetSMPTUserNull() As Boolean
            Return Me.IsNull(Me.tableqryInvoiceReport.tblSetSMPTUserColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettblSetSMPTUserNull()
            Me(Me.tableqryInvoiceReport.tblSetSMPTUserColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstblSetSMTPPassNull() As Boolean
            Return Me.IsNull(Me.tableqryInvoiceReport.tblSetSMTPPassColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettblSetSMTPPassNull()
            Me(Me.tableqryInvoiceReport.tblSetSMTPPassColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstblSetSMTPFromNull() As Boolean
            Return Me.IsNull(Me.tableqryInvoiceReport.tblSetSMTPFromColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettblSetSMTPFromNull()
            Me(Me.tableqryInvoiceReport.tblSetSMTPFromColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstblSetSMTPMessDelayNull() As Boolean
            Return Me.IsNull(Me.tableqryInvoiceReport.tblSetSMTPMessDelayColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettblSetSMTPMessDelayNull()
            Me(Me.tableqryInvoiceReport.tblSetSMTPMessDelayColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstblSetSMTPBlockNull() As Boolean
            Return Me.IsNull(Me.tableqryInvoiceReport.tblSetSMTPBlockColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettblSetSMTPBlockNull()
            Me(Me.tableqryInvoiceReport.tblSetSMTPBlockColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstblSetSMTPBlockDelayNull() As Boolean
            Return Me.IsNull(Me.tableqryInvoiceReport.tblSetSMTPBlockDelayColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettblSetSMTPBlockDelayNull()
            Me(Me.tableqryInvoiceReport.tblSetSMTPBlockDelayColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstblSetExtraNull() As Boolean
            Return Me.IsNull(Me.tableqryInvoiceReport.tblSetExtraColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettblSetExtraNull()
            Me(Me.tableqryInvoiceReport.tblSetExtraColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstblSetSingLettLocNull() As Boolean
            Return Me.IsNull(Me.tableqryInvoiceReport.tblSetSingLettLocColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettblSetSingLettLocNull()
            Me(Me.tableqryInvoiceReport.tblSetSingLettLocColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstblSetTaxLabelNull() As Boolean
            Return Me.IsNull(Me.tableqryInvoiceReport.tblSetTaxLabelColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettblSetTaxLabelNull()
            Me(Me.tableqryInvoiceReport.tblSetTaxLabelColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstblSetTaxValueNull() As Boolean
            Return Me.IsNull(Me.tableqryInvoiceReport.tblSetTaxValueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettblSetTaxValueNull()
            Me(Me.tableqryInvoiceReport.tblSetTaxValueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstblSetVersionNull() As Boolean
            Return Me.IsNull(Me.tableqryInvoiceReport.tblSetVersionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettblSetVersionNull()
            Me(Me.tableqryInvoiceReport.tblSetVersionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsinvPrintDeliveryNull() As Boolean
            Return Me.IsNull(Me.tableqryInvoiceReport.invPrintDeliveryColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetinvPrintDeliveryNull()
            Me(Me.tableqryInvoiceReport.invPrintDeliveryColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstblSetCalWorkStartNull() As Boolean
            Return Me.IsNull(Me.tableqryInvoiceReport.tblSetCalWorkStartColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettblSetCalWorkStartNull()
            Me(Me.tableqryInvoiceReport.tblSetCalWorkStartColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstblSetCalWorkEndNull() As Boolean
            Return Me.IsNull(Me.tableqryInvoiceReport.tblSetCalWorkEndColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettblSetCalWorkEndNull()
            Me(Me.tableqryInvoiceReport.tblSetCalWorkEndColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstblSetCalViewNull() As Boolean
            Return Me.IsNull(Me.tableqryInvoiceReport.tblSetCalViewColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettblSetCalViewNull()
            Me(Me.tableqryInvoiceReport.tblSetCalViewColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstblSetRegionIDNull() As Boolean
            Return Me.IsNull(Me.tableqryInvoiceReport.tblSetRegionIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettblSetRegionIDNull()
            Me(Me.tableqryInvoiceReport.tblSetRegionIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsinvSeqInvNull() As Boolean
            Return Me.IsNull(Me.tableqryInvoiceReport.invSeqInvColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetinvSeqInvNull()
            Me(Me.tableqryInvoiceReport.invSeqInvColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsinvSeqQuoNull() As Boolean
            Return Me.IsNull(Me.tableqryInvoiceReport.invSeqQuoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetinvSeqQuoNull()
            Me(Me.tableqryInvoiceReport.invSeqQuoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsplPaymentTermsIDNull() As Boolean
            Return Me.IsNull(Me.tableqryInvoiceReport.plPaymentTermsIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetplPaymentTermsIDNull()
            Me(Me.tableqryInvoiceReport.plPaymentTermsIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsplPaymentTermsOrderNull() As Boolean
            Return Me.IsNull(Me.tableqryInvoiceReport.plPaymentTermsOrderColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetplPaymentTermsOrderNull()
            Me(Me.tableqryInvoiceReport.plPaymentTermsOrderColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsplPaymentTermsPaidNull() As Boolean
            Return Me.IsNull(Me.tableqryInvoiceReport.plPaymentTermsPaidColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetplPaymentTermsPaidNull()
            Me(Me.tableqryInvoiceReport.plPaymentTermsPaidColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstblSetOENull() As Boolean
            Return Me.IsNull(Me.tableqryInvoiceReport.tblSetOEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettblSetOENull()
            Me(Me.tableqryInvoiceReport.tblSetOEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstblSetInvlogoNull() As Boolean
            Return Me.IsNull(Me.tableqryInvoiceReport.tblSetInvlogoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettblSetInvlogoNull()
            Me(Me.tableqryInvoiceReport.tblSetInvlogoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstblSetCalShowUsersNull() As Boolean
            Return Me.IsNull(Me.tableqryInvoiceReport.tblSetCalShowUsersColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettblSetCalShowUsersNull()
            Me(Me.tableqryInvoiceReport.tblSetCalShowUsersColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsinvInvoicePaid_dtNull() As Boolean
            Return Me.IsNull(Me.tableqryInvoiceReport.invInvoicePaid_dtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetinvInvoicePaid_dtNull()
            Me(Me.tableqryInvoiceReport.invInvoicePaid_dtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdetDetailsQuantity1Null() As Boolean
            Return Me.IsNull(Me.tableqryInvoiceReport.detDetailsQuantity1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdetDetailsQuantity1Null()
            Me(Me.tableqryInvoiceReport.detDetailsQuantity1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstblSetQuoHideDimensionsNull() As Boolean
            Return Me.IsNull(Me.tableqryInvoiceReport.tblSetQuoHideDimensionsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettblSetQuoHideDimensionsNull()
            Me(Me.tableqryInvoiceReport.tblSetQuoHideDimensionsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstblSetSMTPPortNull() As Boolean
            Return Me.IsNull(Me.tableqryInvoiceReport.tblSetSMTPPortColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettblSetSMTPPortNull()
            Me(Me.tableqryInvoiceReport.tblSetSMTPPortColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstblSettxtUserNull() As Boolean
            Return Me.IsNull(Me.tableqryInvoiceReport.tblSettxtUserColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettblSettxtUserNull()
            Me(Me.tableqryInvoiceReport.tblSettxtUserColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstblSettxtPassNull() As Boolean
            Return Me.IsNull(Me.tableqryInvoiceReport.tblSettxtPassColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettblSettxtPassNull()
            Me(Me.tableqryInvoiceReport.tblSettxtPassColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstblSettxtURLNull() As Boolean
            Return Me.IsNull(Me.tableqryInvoiceReport.tblSettxtURLColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettblSettxtURLNull()
            Me(Me.tableqryInvoiceReport.tblSettxtURLColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstblSettxtFromNull() As Boolean
            Return Me.IsNull(Me.tableqryInvoiceReport.tblSettxtFromColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettblSettxtFromNull()
            Me(Me.tableqryInvoiceReport.tblSettxtFromColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstblSettxtURLCreditNull() As Boolean
            Return Me.IsNull(Me.tableqryInvoiceReport.tblSettxtURLCreditColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettblSettxtURLCreditNull()
            Me(Me.tableqryInvoiceReport.tblSettxtURLCreditColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstblSetFilesLocNull() As Boolean
            Return Me.IsNull(Me.tableqryInvoiceReport.tblSetFilesLocColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettblSetFilesLocNull()
            Me(Me.tableqryInvoiceReport.tblSetFilesLocColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstblSetCompMobNull() As Boolean
            Return Me.IsNull(Me.tableqryInvoiceReport.tblSetCompMobColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettblSetCompMobNull()
            Me(Me.tableqryInvoiceReport.tblSetCompMobColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class tblSettingsRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblSettings As tblSettingsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblSettings = CType(Me.Table,tblSettingsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblSetVAT() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblSettings.tblSetVATColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tblSetVAT' in table 'tblSettings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSettings.tblSetVATColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblSetCompName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblSettings.tblSetCompNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tblSetCompName' in table 'tblSettings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSettings.tblSetCompNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblSetCompAdd1() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblSettings.tblSetCompAdd1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tblSetCompAdd1' in table 'tblSettings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSettings.tblSetCompAdd1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblSetCompAdd2() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblSettings.tblSetCompAdd2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tblSetCompAdd2' in table 'tblSettings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSettings.tblSetCompAdd2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblSetCompAdd3() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblSettings.tblSetCompAdd3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tblSetCompAdd3' in table 'tblSettings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSettings.tblSetCompAdd3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblSetCompTown() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblSettings.tblSetCompTownColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tblSetCompTown' in table 'tblSettings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSettings.tblSetCompTownColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblSetCompCounty() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblSettings.tblSetCompCountyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tblSetCompCounty' in table 'tblSettings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSettings.tblSetCompCountyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblSetCompPostCode() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblSettings.tblSetCompPostCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tblSetCompPostCode' in table 'tblSettings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSettings.tblSetCompPostCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblSetCompTel() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblSettings.tblSetCompTelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tblSetCompTel' in table 'tblSettings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSettings.tblSetCompTelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblSetCompFax() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblSettings.tblSetCompFaxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tblSetCompFax' in table 'tblSettings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSettings.tblSetCompFaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblSetCompEmail() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblSettings.tblSetCompEmailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tblSetCompEmail' in table 'tblSettings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSettings.tblSetCompEmailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblSetStartForm() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblSettings.tblSetStartFormColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tblSetStartForm' in table 'tblSettings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSettings.tblSetStartFormColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblSetInvPrefix() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblSettings.tblSetInvPrefixColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tblSetInvPrefix' in table 'tblSettings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSettings.tblSetInvPrefixColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblSetInvStartNum() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblSettings.tblSetInvStartNumColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tblSetInvStartNum' in table 'tblSettings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSettings.tblSetInvStartNumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblSetInvFooter() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblSettings.tblSetInvFooterColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tblSetInvFooter' in table 'tblSettings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSettings.tblSetInvFooterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblSetID() As Integer
            Get
                Return CType(Me(Me.tabletblSettings.tblSetIDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblSettings.tblSetIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblSetCompVATNum() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblSettings.tblSetCompVATNumColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tblSetCompVATNum' in table 'tblSettings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSettings.tblSetCompVATNumColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
