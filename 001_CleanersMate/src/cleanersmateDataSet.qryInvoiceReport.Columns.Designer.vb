Partial Public Class cleanersmateDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class qryInvoiceReportDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tblSetTaxValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntblSetTaxValue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tblSetVersionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntblSetVersion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property invPrintDeliveryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninvPrintDelivery
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tblSetCalWorkStartColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntblSetCalWorkStart
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tblSetCalWorkEndColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntblSetCalWorkEnd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tblSetCalViewColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntblSetCalView
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tblSetRegionIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntblSetRegionID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property invSeqInvColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninvSeqInv
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property invSeqQuoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninvSeqQuo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property plPaymentTermsIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnplPaymentTermsID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property plPaymentTermsOrderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnplPaymentTermsOrder
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property plPaymentTermsPaidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnplPaymentTermsPaid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tblSetOEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntblSetOE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tblSetInvlogoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntblSetInvlogo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tblSetCalShowUsersColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntblSetCalShowUsers
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property invInvoicePaid_dtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninvInvoicePaid_dt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property detDetailsQuantity1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columndetDetailsQuantity1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tblSetQuoHideDimensionsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntblSetQuoHideDimensions
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tblSetSMTPPortColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntblSetSMTPPort
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tblSettxtUserColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntblSettxtUser
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tblSettxtPassColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntblSettxtPass
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tblSettxtURLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntblSettxtURL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tblSettxtFromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntblSettxtFrom
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tblSettxtURLCreditColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntblSettxtURLCredit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tblSetFilesLocColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntblSetFilesLoc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tblSetCompMobColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntblSetCompMob
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As qryInvoiceReportRow
            Get
                Return CType(Me.Rows(index),qryInvoiceReportRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddqryInvoiceReportRow(ByVal row As qryInvoiceReportRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddqryInvoiceReportRow( _
                    ByVal invClientID As Integer,  _
                    ByVal invInvoiceOurRef As String,  _
                    ByVal invInvoiceTheirRef As String,  _
                    ByVal invInvoiceCreated_dt As Date,  _
                    ByVal invInvoiceSent_dt As Date,  _
                    ByVal invInvoiceComments As String,  _
                    ByVal invInvoiceNotes As String,  _
                    ByVal invInvoiceDeliveryCharge As Decimal,  _
                    ByVal invInvoiceTypeID As Integer,  _
                    ByVal invInvoiceTermsID As Integer,  _
                    ByVal invInvoiceTotal As Decimal,  _
                    ByVal invVatTotal As Decimal,  _
                    ByVal invInvoiceSubTotal As Decimal,  _
                    ByVal invInvoiceAddress As String,  _
                    ByVal invServicesSummary As String,  _
                    ByVal invInvoiceNumber As String,  _
                    ByVal LastInsert As Boolean,  _
                    ByVal invInvoiceSourceID As Integer,  _
                    ByVal invVATValue As Decimal,  _
                    ByVal detInvoiceID As Integer,  _
                    ByVal detDetailsServiceID As Integer,  _
                    ByVal detDetailsServiceDesc As String,  _
                    ByVal detDetailsServicePrice As Decimal,  _
                    ByVal detDetailsQuantity As Integer,  _
                    ByVal detDetailsVAT As Decimal,  _
                    ByVal detDetailsTotal As Decimal,  _
                    ByVal detVat As Boolean,  _
                    ByVal detDetailsVATValue As Decimal,  _
                    ByVal plServiceValue As String,  _
                    ByVal plPaymentTermsValue As String,  _
                    ByVal tblSetVAT As Boolean,  _
                    ByVal tblSetCompName As String,  _
                    ByVal tblSetCompAdd1 As String,  _
                    ByVal tblSetCompAdd2 As String,  _
                    ByVal tblSetCompAdd3 As String,  _
                    ByVal tblSetCompTown As String,  _
                    ByVal tblSetCompCounty As String,  _
                    ByVal tblSetCompPostCode As String,  _
                    ByVal tblSetCompTel As String,  _
                    ByVal tblSetCompFax As String,  _
                    ByVal tblSetCompEmail As String,  _
                    ByVal tblSetCompVATNum As String,  _
                    ByVal tblSetCompNum As String,  _
                    ByVal tblSetStartForm As Integer,  _
                    ByVal tblSetInvPrefix As String,  _
                    ByVal tblSetInvStartNum As Integer,  _
                    ByVal tblInvNotes As String,  _
                    ByVal tblSetInvFooter As String,  _
                    ByVal tblSetAddSummary As String,  _
                    ByVal tblSetLogo() As Byte,  _
                    ByVal tblSetQuoPrefix As String,  _
                    ByVal tblSetQuoStartNum As Integer,  _
                    ByVal tblSetQuoNotes As String,  _
                    ByVal tblSetQuoFooter As String,  _
                    ByVal tblSetInvEmailSubject As String,  _
                    ByVal tblSetInvEmailBody As String,  _
                    ByVal tblSetQuoEmailSubject As String,  _
                    ByVal tblSetQuoEmailBody As String,  _
                    ByVal tblSetInvShowZero As Boolean,  _
                    ByVal tblSetSMTPHost As String,  _
                    ByVal tblSetSMPTUser As String,  _
                    ByVal tblSetSMTPPass As String,  _
                    ByVal tblSetSMTPFrom As String,  _
                    ByVal tblSetSMTPMessDelay As Integer,  _
                    ByVal tblSetSMTPBlock As Integer,  _
                    ByVal tblSetSMTPBlockDelay As Integer,  _
                    ByVal tblSetExtra As String,  _
                    ByVal tblSetSingLettLoc As String,  _
                    ByVal tblSetTaxLabel As String,  _
                    ByVal tblSetTaxValue As Decimal,  _
                    ByVal tblSetVersion As Integer,  _
                    ByVal invPrintDelivery As Boolean,  _
                    ByVal tblSetCalWorkStart As Date,  _
                    ByVal tblSetCalWorkEnd As Date,  _
                    ByVal tblSetCalView As Byte,  _
                    ByVal tblSetRegionID As Short,  _
                    ByVal invSeqInv As Integer,  _
                    ByVal invSeqQuo As Integer,  _
                    ByVal plPaymentTermsOrder As Integer,  _
                    ByVal plPaymentTermsPaid As Boolean,  _
                    ByVal tblSetOE As Boolean,  _
                    ByVal tblSetInvlogo() As Byte,  _
                    ByVal tblSetCalShowUsers As Boolean,  _
                    ByVal invInvoicePaid_dt As Date,  _
                    ByVal detDetailsQuantity1 As Double,  _
                    ByVal tblSetQuoHideDimensions As Boolean,  _
                    ByVal tblSetSMTPPort As Integer,  _
                    ByVal tblSettxtUser As String,  _
                    ByVal tblSettxtPass As String,  _
                    ByVal tblSettxtURL As String,  _
                    ByVal tblSettxtFrom As String,  _
                    ByVal tblSettxtURLCredit As String,  _
                    ByVal tblSetFilesLoc As String,  _
                    ByVal tblSetCompMob As String) As qryInvoiceReportRow
            Dim rowqryInvoiceReportRow As qryInvoiceReportRow = CType(Me.NewRow,qryInvoiceReportRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, invClientID, invInvoiceOurRef, invInvoiceTheirRef, invInvoiceCreated_dt, invInvoiceSent_dt, invInvoiceComments, invInvoiceNotes, invInvoiceDeliveryCharge, invInvoiceTypeID, invInvoiceTermsID, invInvoiceTotal, invVatTotal, invInvoiceSubTotal, invInvoiceAddress, invServicesSummary, invInvoiceNumber, LastInsert, invInvoiceSourceID, invVATValue, Nothing, detInvoiceID, detDetailsServiceID, detDetailsServiceDesc, detDetailsServicePrice, detDetailsQuantity, detDetailsVAT, detDetailsTotal, detVat, detDetailsVATValue, plServiceValue, plPaymentTermsValue, Nothing, tblSetVAT, tblSetCompName, tblSetCompAdd1, tblSetCompAdd2, tblSetCompAdd3, tblSetCompTown, tblSetCompCounty, tblSetCompPostCode, tblSetCompTel, tblSetCompFax, tblSetCompEmail, tblSetCompVATNum, tblSetCompNum, tblSetStartForm, tblSetInvPrefix, tblSetInvStartNum, tblInvNotes, tblSetInvFooter, tblSetAddSummary, tblSetLogo, tblSetQuoPrefix, tblSetQuoStartNum, tblSetQuoNotes, tblSetQuoFooter, tblSetInvEmailSubject, tblSetInvEmailBody, tblSetQuoEmailSubject, tblSetQuoEmailBody, tblSetInvShowZero, tblSetSMTPHost, tblSetSMPTUser, tblSetSMTPPass, tblSetSMTPFrom, tblSetSMTPMessDelay, tblSetSMTPBlock, tblSetSMTPBlockDelay, tblSetExtra, tblSetSingLettLoc, tblSetTaxLabel, tblSetTaxValue, tblSetVersion, invPrintDelivery, tblSetCalWorkStart, tblSetCalWorkEnd, tblSetCalView, tblSetRegionID, invSeqInv, invSeqQuo, Nothing, plPaymentTermsOrder, plPaymentTermsPaid, tblSetOE, tblSetInvlogo, tblSetCalShowUsers, invInvoicePaid_dt, detDetailsQuantity1, tblSetQuoHideDimensions, tblSetSMTPPort, tblSettxtUser, tblSettxtPass, tblSettxtURL, tblSettxtFrom, tblSettxtURLCredit, tblSetFilesLoc, tblSetCompMob}
            rowqryInvoiceReportRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowqryInvoiceReportRow)
            Return rowqryInvoiceReportRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByinvInvoiceID(ByVal invInvoiceID As Integer) As qryInvoiceReportRow
            Return CType(Me.Rows.Find(New Object() {invInvoiceID}),qryInvoiceReportRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As qryInvoiceReportDataTable = CType(MyBase.Clone,qryInvoiceReportDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New qryInvoiceReportDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columninvInvoiceID = MyBase.Columns("invInvoiceID")
            Me.columninvClientID = MyBase.Columns("invClientID")
            Me.columninvInvoiceOurRef = MyBase.Columns("invInvoiceOurRef")
            Me.columninvInvoiceTheirRef = MyBase.Columns("invInvoiceTheirRef")
            Me.columninvInvoiceCreated_dt = MyBase.Columns("invInvoiceCreated_dt")
            Me.columninvInvoiceSent_dt = MyBase.Columns("invInvoiceSent_dt")
            Me.columninvInvoiceComments = MyBase.Columns("invInvoiceComments")
            Me.columninvInvoiceNotes = MyBase.Columns("invInvoiceNotes")
            Me.columninvInvoiceDeliveryCharge = MyBase.Columns("invInvoiceDeliveryCharge")
            Me.columninvInvoiceTypeID = MyBase.Columns("invInvoiceTypeID")
            Me.columninvInvoiceTermsID = MyBase.Columns("invInvoiceTermsID")
            Me.columninvInvoiceTotal = MyBase.Columns("invInvoiceTotal")
            Me.columninvVatTotal = MyBase.Columns("invVatTotal")
            Me.columninvInvoiceSubTotal = MyBase.Columns("invInvoiceSubTotal")
            Me.columninvInvoiceAddress = MyBase.Columns("invInvoiceAddress")
            Me.columninvServicesSummary = MyBase.Columns("invServicesSummary")
            Me.columninvInvoiceNumber = MyBase.Columns("invInvoiceNumber")
            Me.columnLastInsert = MyBase.Columns("LastInsert")
            Me.columninvInvoiceSourceID = MyBase.Columns("invInvoiceSourceID")
            Me.columninvVATValue = MyBase.Columns("invVATValue")
            Me.columndetDetailsID = MyBase.Columns("detDetailsID")
            Me.columndetInvoiceID = MyBase.Columns("detInvoiceID")
            Me.columndetDetailsServiceID = MyBase.Columns("detDetailsServiceID")
            Me.columndetDetailsServiceDesc = MyBase.Columns("detDetailsServiceDesc")
            Me.columndetDetailsServicePrice = MyBase.Columns("detDetailsServicePrice")
            Me.columndetDetailsQuantity = MyBase.Columns("detDetailsQuantity")
            Me.columndetDetailsVAT = MyBase.Columns("detDetailsVAT")
            Me.columndetDetailsTotal = MyBase.Columns("detDetailsTotal")
            Me.columndetVat = MyBase.Columns("detVat")
            Me.columndetDetailsVATValue = MyBase.Columns("detDetailsVATValue")
            Me.columnplServiceValue = MyBase.Columns("plServiceValue")
            Me.columnplPaymentTermsValue = MyBase.Columns("plPaymentTermsValue")
            Me.columntblSetID = MyBase.Columns("tblSetID")
            Me.columntblSetVAT = MyBase.Columns("tblSetVAT")
            Me.columntblSetCompName = MyBase.Columns("tblSetCompName")
            Me.columntblSetCompAdd1 = MyBase.Columns("tblSetCompAdd1")
            Me.columntblSetCompAdd2 = MyBase.Columns("tblSetCompAdd2")
            Me.columntblSetCompAdd3 = MyBase.Columns("tblSetCompAdd3")
            Me.columntblSetCompTown = MyBase.Columns("tblSetCompTown")
            Me.columntblSetCompCounty = MyBase.Columns("tblSetCompCounty")
            Me.columntblSetCompPostCode = MyBase.Columns("tblSetCompPostCode")
            Me.columntblSetCompTel = MyBase.Columns("tblSetCompTel")
            Me.columntblSetCompFax = MyBase.Columns("tblSetCompFax")
            Me.columntblSetCompEmail = MyBase.Columns("tblSetCompEmail")
            Me.columntblSetCompVATNum = MyBase.Columns("tblSetCompVATNum")
            Me.columntblSetCompNum = MyBase.Columns("tblSetCompNum")
            Me.columntblSetStartForm = MyBase.Columns("tblSetStartForm")
            Me.columntblSetInvPrefix = MyBase.Columns("tblSetInvPrefix")
            Me.columntblSetInvStartNum = MyBase.Columns("tblSetInvStartNum")
            Me.columntblInvNotes = MyBase.Columns("tblInvNotes")
            Me.columntblSetInvFooter = MyBase.Columns("tblSetInvFooter")
            Me.columntblSetAddSummary = MyBase.Columns("tblSetAddSummary")
            Me.columntblSetLogo = MyBase.Columns("tblSetLogo")
            Me.columntblSetQuoPrefix = MyBase.Columns("tblSetQuoPrefix")
            Me.columntblSetQuoStartNum = MyBase.Columns("tblSetQuoStartNum")
            Me.columntblSetQuoNotes = MyBase.Columns("tblSetQuoNotes")
            Me.columntblSetQuoFooter = MyBase.Columns("tblSetQuoFooter")
            Me.columntblSetInvEmailSubject = MyBase.Columns("tblSetInvEmailSubject")
            Me.columntblSetInvEmailBody = MyBase.Columns("tblSetInvEmailBody")
            Me.columntblSetQuoEmailSubject = MyBase.Columns("tblSetQuoEmailSubject")
            Me.columntblSetQuoEmailBody = MyBase.Columns("tblSetQuoEmailBody")
            Me.columntblSetInvShowZero = MyBase.Columns("tblSetInvShowZero")
            Me.columntblSetSMTPHost = MyBase.Columns("tblSetSMTPHost")
            Me.columntblSetSMPTUser = MyBase.Columns("tblSetSMPTUser")
            Me.columntblSetSMTPPass = MyBase.Columns("tblSetSMTPPass")
            Me.columntblSetSMTPFrom = MyBase.Columns("tblSetSMTPFrom")
            Me.columntblSetSMTPMessDelay = MyBase.Columns("tblSetSMTPMessDelay")
            Me.columntblSetSMTPBlock = MyBase.Columns("tblSetSMTPBlock")
            Me.columntblSetSMTPBlockDelay = MyBase.Columns("tblSetSMTPBlockDelay")
            Me.columntblSetExtra = MyBase.Columns("tblSetExtra")
            Me.columntblSetSingLettLoc = MyBase.Columns("tblSetSingLettLoc")
            Me.columntblSetTaxLabel = MyBase.Columns("tblSetTaxLabel")
            Me.columntblSetTaxValue = MyBase.Columns("tblSetTaxValue")
            Me.columntblSetVersion = MyBase.Columns("tblSetVersion")
            Me.columninvPrintDelivery = MyBase.Columns("invPrintDelivery")
            Me.columntblSetCalWorkStart = MyBase.Columns("tblSetCalWorkStart")
            Me.columntblSetCalWorkEnd = MyBase.Columns("tblSetCalWorkEnd")
            Me.columntblSetCalView = MyBase.Columns("tblSetCalView")
            Me.columntblSetRegionID = MyBase.Columns("tblSetRegionID")
            Me.columninvSeqInv = MyBase.Columns("invSeqInv")
            Me.columninvSeqQuo = MyBase.Columns("invSeqQuo")
            Me.columnplPaymentTermsID = MyBase.Columns("plPaymentTermsID")
            Me.columnplPaymentTermsOrder = MyBase.Columns("plPaymentTermsOrder")
            Me.columnplPaymentTermsPaid = MyBase.Columns("plPaymentTermsPaid")
            Me.columntblSetOE = MyBase.Columns("tblSetOE")
            Me.columntblSetInvlogo = MyBase.Columns("tblSetInvlogo")
            Me.columntblSetCalShowUsers = MyBase.Columns("tblSetCalShowUsers")
            Me.columninvInvoicePaid_dt = MyBase.Columns("invInvoicePaid_dt")
            Me.columndetDetailsQuantity1 = MyBase.Columns("detDetailsQuantity1")
            Me.columntblSetQuoHideDimensions = MyBase.Columns("tblSetQuoHideDimensions")
            Me.columntblSetSMTPPort = MyBase.Columns("tblSetSMTPPort")
            Me.columntblSettxtUser = MyBase.Columns("tblSettxtUser")
            Me.columntblSettxtPass = MyBase.Columns("tblSettxtPass")
            Me.columntblSettxtURL = MyBase.Columns("tblSettxtURL")
            Me.columntblSettxtFrom = MyBase.Columns("tblSettxtFrom")
            Me.columntblSettxtURLCredit = MyBase.Columns("tblSettxtURLCredit")
            Me.columntblSetFilesLoc = MyBase.Columns("tblSetFilesLoc")
            Me.columntblSetCompMob = MyBase.Columns("tblSetCompMob")
        End Sub
        
    End Class
    
End Class
