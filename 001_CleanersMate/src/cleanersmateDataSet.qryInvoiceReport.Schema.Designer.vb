Partial Public Class cleanersmateDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class qryInvoiceReportDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columninvInvoiceID = New Global.System.Data.DataColumn("invInvoiceID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninvInvoiceID)
            Me.columninvClientID = New Global.System.Data.DataColumn("invClientID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninvClientID)
            Me.columninvInvoiceOurRef = New Global.System.Data.DataColumn("invInvoiceOurRef", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninvInvoiceOurRef)
            Me.columninvInvoiceTheirRef = New Global.System.Data.DataColumn("invInvoiceTheirRef", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninvInvoiceTheirRef)
            Me.columninvInvoiceCreated_dt = New Global.System.Data.DataColumn("invInvoiceCreated_dt", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninvInvoiceCreated_dt)
            Me.columninvInvoiceSent_dt = New Global.System.Data.DataColumn("invInvoiceSent_dt", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninvInvoiceSent_dt)
            Me.columninvInvoiceComments = New Global.System.Data.DataColumn("invInvoiceComments", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninvInvoiceComments)
            Me.columninvInvoiceNotes = New Global.System.Data.DataColumn("invInvoiceNotes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninvInvoiceNotes)
            Me.columninvInvoiceDeliveryCharge = New Global.System.Data.DataColumn("invInvoiceDeliveryCharge", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninvInvoiceDeliveryCharge)
            Me.columninvInvoiceTypeID = New Global.System.Data.DataColumn("invInvoiceTypeID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninvInvoiceTypeID)
            Me.columninvInvoiceTermsID = New Global.System.Data.DataColumn("invInvoiceTermsID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninvInvoiceTermsID)
            Me.columninvInvoiceTotal = New Global.System.Data.DataColumn("invInvoiceTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninvInvoiceTotal)
            Me.columninvVatTotal = New Global.System.Data.DataColumn("invVatTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninvVatTotal)
            Me.columninvInvoiceSubTotal = New Global.System.Data.DataColumn("invInvoiceSubTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninvInvoiceSubTotal)
            Me.columninvInvoiceAddress = New Global.System.Data.DataColumn("invInvoiceAddress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninvInvoiceAddress)
            Me.columninvServicesSummary = New Global.System.Data.DataColumn("invServicesSummary", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninvServicesSummary)
            Me.columninvInvoiceNumber = New Global.System.Data.DataColumn("invInvoiceNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninvInvoiceNumber)
            Me.columnLastInsert = New Global.System.Data.DataColumn("LastInsert", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastInsert)
            Me.columninvInvoiceSourceID = New Global.System.Data.DataColumn("invInvoiceSourceID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninvInvoiceSourceID)
            Me.columninvVATValue = New Global.System.Data.DataColumn("invVATValue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninvVATValue)
            Me.columndetDetailsID = New Global.System.Data.DataColumn("detDetailsID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndetDetailsID)
            Me.columndetInvoiceID = New Global.System.Data.DataColumn("detInvoiceID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndetInvoiceID)
            Me.columndetDetailsServiceID = New Global.System.Data.DataColumn("detDetailsServiceID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndetDetailsServiceID)
            Me.columndetDetailsServiceDesc = New Global.System.Data.DataColumn("detDetailsServiceDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndetDetailsServiceDesc)
            Me.columndetDetailsServicePrice = New Global.System.Data.DataColumn("detDetailsServicePrice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndetDetailsServicePrice)
            Me.columndetDetailsQuantity = New Global.System.Data.DataColumn("detDetailsQuantity", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndetDetailsQuantity)
            Me.columndetDetailsVAT = New Global.System.Data.DataColumn("detDetailsVAT", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndetDetailsVAT)
            Me.columndetDetailsTotal = New Global.System.Data.DataColumn("detDetailsTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndetDetailsTotal)
            Me.columndetVat = New Global.System.Data.DataColumn("detVat", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndetVat)
            Me.columndetDetailsVATValue = New Global.System.Data.DataColumn("detDetailsVATValue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndetDetailsVATValue)
            Me.columnplServiceValue = New Global.System.Data.DataColumn("plServiceValue", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnplServiceValue)
            Me.columnplPaymentTermsValue = New Global.System.Data.DataColumn("plPaymentTermsValue", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnplPaymentTermsValue)
            Me.columntblSetID = New Global.System.Data.DataColumn("tblSetID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntblSetID)
            Me.columntblSetVAT = New Global.System.Data.DataColumn("tblSetVAT", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntblSetVAT)
            Me.columntblSetCompName = New Global.System.Data.DataColumn("tblSetCompName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntblSetCompName)
            Me.columntblSetCompAdd1 = New Global.System.Data.DataColumn("tblSetCompAdd1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntblSetCompAdd1)
            Me.columntblSetCompAdd2 = New Global.System.Data.DataColumn("tblSetCompAdd2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntblSetCompAdd2)
            Me.columntblSetCompAdd3 = New Global.System.Data.DataColumn("tblSetCompAdd3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntblSetCompAdd3)
            Me.columntblSetCompTown = New Global.System.Data.DataColumn("tblSetCompTown", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntblSetCompTown)
            Me.columntblSetCompCounty = New Global.System.Data.DataColumn("tblSetCompCounty", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntblSetCompCounty)
            Me.columntblSetCompPostCode = New Global.System.Data.DataColumn("tblSetCompPostCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntblSetCompPostCode)
            Me.columntblSetCompTel = New Global.System.Data.DataColumn("tblSetCompTel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntblSetCompTel)
            Me.columntblSetCompFax = New Global.System.Data.DataColumn("tblSetCompFax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntblSetCompFax)
            Me.columntblSetCompEmail = New Global.System.Data.DataColumn("tblSetCompEmail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntblSetCompEmail)
            Me.columntblSetCompVATNum = New Global.System.Data.DataColumn("tblSetCompVATNum", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntblSetCompVATNum)
            Me.columntblSetCompNum = New Global.System.Data.DataColumn("tblSetCompNum", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntblSetCompNum)
            Me.columntblSetStartForm = New Global.System.Data.DataColumn("tblSetStartForm", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntblSetStartForm)
            Me.columntblSetInvPrefix = New Global.System.Data.DataColumn("tblSetInvPrefix", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntblSetInvPrefix)
            Me.columntblSetInvStartNum = New Global.System.Data.DataColumn("tblSetInvStartNum", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntblSetInvStartNum)
            Me.columntblInvNotes = New Global.System.Data.DataColumn("tblInvNotes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntblInvNotes)
            Me.columntblSetInvFooter = New Global.System.Data.DataColumn("tblSetInvFooter", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntblSetInvFooter)
            Me.columntblSetAddSummary = New Global.System.Data.DataColumn("tblSetAddSummary", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntblSetAddSummary)
            Me.columntblSetLogo = New Global.System.Data.DataColumn("tblSetLogo", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntblSetLogo)
            Me.columntblSetQuoPrefix = New Global.System.Data.DataColumn("tblSetQuoPrefix", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntblSetQuoPrefix)
            Me.columntblSetQuoStartNum = New Global.System.Data.DataColumn("tblSetQuoStartNum", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntblSetQuoStartNum)
            Me.columntblSetQuoNotes = New Global.System.Data.DataColumn("tblSetQuoNotes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntblSetQuoNotes)
            Me.columntblSetQuoFooter = New Global.System.Data.DataColumn("tblSetQuoFooter", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntblSetQuoFooter)
            Me.columntblSetInvEmailSubject = New Global.System.Data.DataColumn("tblSetInvEmailSubject", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntblSetInvEmailSubject)
            Me.columntblSetInvEmailBody = New Global.System.Data.DataColumn("tblSetInvEmailBody", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntblSetInvEmailBody)
            Me.columntblSetQuoEmailSubject = New Global.System.Data.DataColumn("tblSetQuoEmailSubject", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntblSetQuoEmailSubject)
            Me.columntblSetQuoEmailBody = New Global.System.Data.DataColumn("tblSetQuoEmailBody", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntblSetQuoEmailBody)
            Me.columntblSetInvShowZero = New Global.System.Data.DataColumn("tblSetInvShowZero", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntblSetInvShowZero)
            Me.columntblSetSMTPHost = New Global.System.Data.DataColumn("tblSetSMTPHost", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntblSetSMTPHost)
            Me.columntblSetSMPTUser = New Global.System.Data.DataColumn("tblSetSMPTUser", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntblSetSMPTUser)
            Me.columntblSetSMTPPass = New Global.System.Data.DataColumn("tblSetSMTPPass", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntblSetSMTPPass)
            Me.columntblSetSMTPFrom = New Global.System.Data.DataColumn("tblSetSMTPFrom", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntblSetSMTPFrom)
            Me.columntblSetSMTPMessDelay = New Global.System.Data.DataColumn("tblSetSMTPMessDelay", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntblSetSMTPMessDelay)
            Me.columntblSetSMTPBlock = New Global.System.Data.DataColumn("tblSetSMTPBlock", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntblSetSMTPBlock)
            Me.columntblSetSMTPBlockDelay = New Global.System.Data.DataColumn("tblSetSMTPBlockDelay", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntblSetSMTPBlockDelay)
            Me.columntblSetExtra = New Global.System.Data.DataColumn("tblSetExtra", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntblSetExtra)
            Me.columntblSetSingLettLoc = New Global.System.Data.DataColumn("tblSetSingLettLoc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntblSetSingLettLoc)
            Me.columntblSetTaxLabel = New Global.System.Data.DataColumn("tblSetTaxLabel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntblSetTaxLabel)
            Me.columntblSetTaxValue = New Global.System.Data.DataColumn("tblSetTaxValue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntblSetTaxValue)
            Me.columntblSetVersion = New Global.System.Data.DataColumn("tblSetVersion", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntblSetVersion)
            Me.columninvPrintDelivery = New Global.System.Data.DataColumn("invPrintDelivery", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninvPrintDelivery)
            Me.columntblSetCalWorkStart = New Global.System.Data.DataColumn("tblSetCalWorkStart", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntblSetCalWorkStart)
            Me.columntblSetCalWorkEnd = New Global.System.Data.DataColumn("tblSetCalWorkEnd", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntblSetCalWorkEnd)
            Me.columntblSetCalView = New Global.System.Data.DataColumn("tblSetCalView", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntblSetCalView)
            Me.columntblSetRegionID = New Global.System.Data.DataColumn("tblSetRegionID", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntblSetRegionID)
            Me.columninvSeqInv = New Global.System.Data.DataColumn("invSeqInv", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninvSeqInv)
            Me.columninvSeqQuo = New Global.System.Data.DataColumn("invSeqQuo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninvSeqQuo)
            Me.columnplPaymentTermsID = New Global.System.Data.DataColumn("plPaymentTermsID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnplPaymentTermsID)
            Me.columnplPaymentTermsOrder = New Global.System.Data.DataColumn("plPaymentTermsOrder", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnplPaymentTermsOrder)
            Me.columnplPaymentTermsPaid = New Global.System.Data.DataColumn("plPaymentTermsPaid", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnplPaymentTermsPaid)
            Me.columntblSetOE = New Global.System.Data.DataColumn("tblSetOE", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntblSetOE)
            Me.columntblSetInvlogo = New Global.System.Data.DataColumn("tblSetInvlogo", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntblSetInvlogo)
            Me.columntblSetCalShowUsers = New Global.System.Data.DataColumn("tblSetCalShowUsers", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntblSetCalShowUsers)
            Me.columninvInvoicePaid_dt = New Global.System.Data.DataColumn("invInvoicePaid_dt", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninvInvoicePaid_dt)
            Me.columndetDetailsQuantity1 = New Global.System.Data.DataColumn("detDetailsQuantity1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndetDetailsQuantity1)
            Me.columntblSetQuoHideDimensions = New Global.System.Data.DataColumn("tblSetQuoHideDimensions", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntblSetQuoHideDimensions)
            Me.columntblSetSMTPPort = New Global.System.Data.DataColumn("tblSetSMTPPort", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntblSetSMTPPort)
            Me.columntblSettxtUser = New Global.System.Data.DataColumn("tblSettxtUser", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntblSettxtUser)
            Me.columntblSettxtPass = New Global.System.Data.DataColumn("tblSettxtPass", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntblSettxtPass)
            Me.columntblSettxtURL = New Global.System.Data.DataColumn("tblSettxtURL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntblSettxtURL)
            Me.columntblSettxtFrom = New Global.System.Data.DataColumn("tblSettxtFrom", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntblSettxtFrom)
            Me.columntblSettxtURLCredit = New Global.System.Data.DataColumn("tblSettxtURLCredit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntblSettxtURLCredit)
            Me.columntblSetFilesLoc = New Global.System.Data.DataColumn("tblSetFilesLoc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntblSetFilesLoc)
            Me.columntblSetCompMob = New Global.System.Data.DataColumn("tblSetCompMob", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntblSetCompMob)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columninvInvoiceID}, true))
            Me.columninvInvoiceID.AutoIncrement = true
            Me.columninvInvoiceID.AllowDBNull = false
            Me.columninvInvoiceID.Unique = true
            Me.columninvInvoiceOurRef.MaxLength = 30
            Me.columninvInvoiceTheirRef.MaxLength = 30
            Me.columninvInvoiceComments.MaxLength = 250
            Me.columninvInvoiceNotes.MaxLength = 536870910
            Me.columninvInvoiceAddress.MaxLength = 536870910
            Me.columninvServicesSummary.MaxLength = 536870910
            Me.columninvInvoiceNumber.MaxLength = 50
            Me.columndetDetailsID.AutoIncrement = true
            Me.columndetDetailsServiceDesc.MaxLength = 536870910
            Me.columnplServiceValue.MaxLength = 50
            Me.columnplPaymentTermsValue.MaxLength = 50
            Me.columntblSetID.AutoIncrement = true
            Me.columntblSetCompName.MaxLength = 185
            Me.columntblSetCompAdd1.MaxLength = 150
            Me.columntblSetCompAdd2.MaxLength = 100
            Me.columntblSetCompAdd3.MaxLength = 100
            Me.columntblSetCompTown.MaxLength = 75
            Me.columntblSetCompCounty.MaxLength = 75
            Me.columntblSetCompPostCode.MaxLength = 15
            Me.columntblSetCompTel.MaxLength = 25
            Me.columntblSetCompFax.MaxLength = 25
            Me.columntblSetCompEmail.MaxLength = 100
            Me.columntblSetCompVATNum.MaxLength = 30
            Me.columntblSetCompNum.MaxLength = 30
            Me.columntblSetInvPrefix.MaxLength = 25
            Me.columntblInvNotes.MaxLength = 536870910
            Me.columntblSetInvFooter.MaxLength = 536870910
            Me.columntblSetAddSummary.MaxLength = 536870910
            Me.columntblSetQuoPrefix.MaxLength = 25
            Me.columntblSetQuoNotes.MaxLength = 536870910
            Me.columntblSetQuoFooter.MaxLength = 536870910
            Me.columntblSetInvEmailSubject.MaxLength = 200
            Me.columntblSetInvEmailBody.MaxLength = 536870910
            Me.columntblSetQuoEmailSubject.MaxLength = 200
            Me.columntblSetQuoEmailBody.MaxLength = 536870910
            Me.columntblSetSMTPHost.MaxLength = 75
            Me.columntblSetSMPTUser.MaxLength = 125
            Me.columntblSetSMTPPass.MaxLength = 75
            Me.columntblSetSMTPFrom.MaxLength = 125
            Me.columntblSetExtra.MaxLength = 10
            Me.columntblSetSingLettLoc.MaxLength = 255
            Me.columntblSetTaxLabel.MaxLength = 50
            Me.columnplPaymentTermsID.AutoIncrement = true
            Me.columndetDetailsQuantity1.Caption = "detDetailsQuantity"
            Me.columntblSettxtUser.MaxLength = 50
            Me.columntblSettxtPass.MaxLength = 50
            Me.columntblSettxtURL.MaxLength = 60
            Me.columntblSettxtFrom.MaxLength = 11
            Me.columntblSettxtURLCredit.MaxLength = 60
            Me.columntblSetFilesLoc.MaxLength = 250
            Me.columntblSetCompMob.MaxLength = 25
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewqryInvoiceReportRow() As qryInvoiceReportRow
            Return CType(Me.NewRow,qryInvoiceReportRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New qryInvoiceReportRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(qryInvoiceReportRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.qryInvoiceReportRowChangedEvent) Is Nothing) Then
                RaiseEvent qryInvoiceReportRowChanged(Me, New qryInvoiceReportRowChangeEvent(CType(e.Row,qryInvoiceReportRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.qryInvoiceReportRowChangingEvent) Is Nothing) Then
                RaiseEvent qryInvoiceReportRowChanging(Me, New qryInvoiceReportRowChangeEvent(CType(e.Row,qryInvoiceReportRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.qryInvoiceReportRowDeletedEvent) Is Nothing) Then
                RaiseEvent qryInvoiceReportRowDeleted(Me, New qryInvoiceReportRowChangeEvent(CType(e.Row,qryInvoiceReportRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.qryInvoiceReportRowDeletingEvent) Is Nothing) Then
                RaiseEvent qryInvoiceReportRowDeleting(Me, New qryInvoiceReportRowChangeEvent(CType(e.Row,qryInvoiceReportRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveqryInvoiceReportRow(ByVal row As qryInvoiceReportRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As cleanersmateDataSet = New cleanersmateDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "qryInvoiceReportDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
End Class
