Partial Public Class cleanersmateDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblMaintenanceItem() As tblMaintenanceItemDataTable
        Get
            Return Me.tabletblMaintenanceItem
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblBulkDiscount() As tblBulkDiscountDataTable
        Get
            Return Me.tabletblBulkDiscount
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property qryMainInvoiceList() As qryMainInvoiceListDataTable
        Get
            Return Me.tableqryMainInvoiceList
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property plSubtractionReason() As plSubtractionReasonDataTable
        Get
            Return Me.tableplSubtractionReason
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As cleanersmateDataSet = CType(MyBase.Clone,cleanersmateDataSet)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("plClientType")) Is Nothing) Then
                MyBase.Tables.Add(New plClientTypeDataTable(ds.Tables("plClientType")))
            End If
            If (Not (ds.Tables("plPaymentTerms")) Is Nothing) Then
                MyBase.Tables.Add(New plPaymentTermsDataTable(ds.Tables("plPaymentTerms")))
            End If
            If (Not (ds.Tables("plService")) Is Nothing) Then
                MyBase.Tables.Add(New plServiceDataTable(ds.Tables("plService")))
            End If
            If (Not (ds.Tables("plSource")) Is Nothing) Then
                MyBase.Tables.Add(New plSourceDataTable(ds.Tables("plSource")))
            End If
            If (Not (ds.Tables("plTitle")) Is Nothing) Then
                MyBase.Tables.Add(New plTitleDataTable(ds.Tables("plTitle")))
            End If
            If (Not (ds.Tables("tblClient")) Is Nothing) Then
                MyBase.Tables.Add(New tblClientDataTable(ds.Tables("tblClient")))
            End If
            If (Not (ds.Tables("tblInvoice")) Is Nothing) Then
                MyBase.Tables.Add(New tblInvoiceDataTable(ds.Tables("tblInvoice")))
            End If
            If (Not (ds.Tables("tblInvoiceDetails")) Is Nothing) Then
                MyBase.Tables.Add(New tblInvoiceDetailsDataTable(ds.Tables("tblInvoiceDetails")))
            End If
            If (Not (ds.Tables("plInvoiceType")) Is Nothing) Then
                MyBase.Tables.Add(New plInvoiceTypeDataTable(ds.Tables("plInvoiceType")))
            End If
            If (Not (ds.Tables("qrySearchResults")) Is Nothing) Then
                MyBase.Tables.Add(New qrySearchResultsDataTable(ds.Tables("qrySearchResults")))
            End If
            If (Not (ds.Tables("qryInvoiceReport")) Is Nothing) Then
                MyBase.Tables.Add(New qryInvoiceReportDataTable(ds.Tables("qryInvoiceReport")))
            End If
            If (Not (ds.Tables("tblSettings")) Is Nothing) Then
                MyBase.Tables.Add(New tblSettingsDataTable(ds.Tables("tblSettings")))
            End If
            If (Not (ds.Tables("qryClientLetter")) Is Nothing) Then
                MyBase.Tables.Add(New qryClientLetterDataTable(ds.Tables("qryClientLetter")))
            End If
            If (Not (ds.Tables("tblUsers")) Is Nothing) Then
                MyBase.Tables.Add(New tblUsersDataTable(ds.Tables("tblUsers")))
            End If
            If (Not (ds.Tables("plUserRole")) Is Nothing) Then
                MyBase.Tables.Add(New plUserRoleDataTable(ds.Tables("plUserRole")))
            End If
            If (Not (ds.Tables("plTotalAmt")) Is Nothing) Then
                MyBase.Tables.Add(New plTotalAmtDataTable(ds.Tables("plTotalAmt")))
            End If
            If (Not (ds.Tables("tblPickListEditor")) Is Nothing) Then
                MyBase.Tables.Add(New tblPickListEditorDataTable(ds.Tables("tblPickListEditor")))
            End If
            If (Not (ds.Tables("qryLastInvoiceDate")) Is Nothing) Then
                MyBase.Tables.Add(New qryLastInvoiceDateDataTable(ds.Tables("qryLastInvoiceDate")))
            End If
            If (Not (ds.Tables("qryClientServices")) Is Nothing) Then
                MyBase.Tables.Add(New qryClientServicesDataTable(ds.Tables("qryClientServices")))
            End If
            If (Not (ds.Tables("qryClientMailMerge")) Is Nothing) Then
                MyBase.Tables.Add(New qryClientMailMergeDataTable(ds.Tables("qryClientMailMerge")))
            End If
            If (Not (ds.Tables("tblMarketing")) Is Nothing) Then
                MyBase.Tables.Add(New tblMarketingDataTable(ds.Tables("tblMarketing")))
            End If
            If (Not (ds.Tables("lnkClientMarketing")) Is Nothing) Then
                MyBase.Tables.Add(New lnkClientMarketingDataTable(ds.Tables("lnkClientMarketing")))
            End If
            If (Not (ds.Tables("tblEmail")) Is Nothing) Then
                MyBase.Tables.Add(New tblEmailDataTable(ds.Tables("tblEmail")))
            End If
            If (Not (ds.Tables("plMarketingType")) Is Nothing) Then
                MyBase.Tables.Add(New plMarketingTypeDataTable(ds.Tables("plMarketingType")))
            End If
            If (Not (ds.Tables("plInvoiceSource")) Is Nothing) Then
                MyBase.Tables.Add(New plInvoiceSourceDataTable(ds.Tables("plInvoiceSource")))
            End If
            If (Not (ds.Tables("qryInvoiceSources")) Is Nothing) Then
                MyBase.Tables.Add(New qryInvoiceSourcesDataTable(ds.Tables("qryInvoiceSources")))
            End If
            If (Not (ds.Tables("qryMarketingSummary")) Is Nothing) Then
                MyBase.Tables.Add(New qryMarketingSummaryDataTable(ds.Tables("qryMarketingSummary")))
            End If
            If (Not (ds.Tables("repInvoiceTotals")) Is Nothing) Then
                MyBase.Tables.Add(New repInvoiceTotalsDataTable(ds.Tables("repInvoiceTotals")))
            End If
            If (Not (ds.Tables("tblFranchise")) Is Nothing) Then
                MyBase.Tables.Add(New tblFranchiseDataTable(ds.Tables("tblFranchise")))
            End If
            If (Not (ds.Tables("tblAppointment")) Is Nothing) Then
                MyBase.Tables.Add(New tblAppointmentDataTable(ds.Tables("tblAppointment")))
            End If
            If (Not (ds.Tables("plResources")) Is Nothing) Then
                MyBase.Tables.Add(New plResourcesDataTable(ds.Tables("plResources")))
            End If
            If (Not (ds.Tables("tblPackage")) Is Nothing) Then
                MyBase.Tables.Add(New tblPackageDataTable(ds.Tables("tblPackage")))
            End If
            If (Not (ds.Tables("tblPackageItem")) Is Nothing) Then
                MyBase.Tables.Add(New tblPackageItemDataTable(ds.Tables("tblPackageItem")))
            End If
            If (Not (ds.Tables("tblQuote")) Is Nothing) Then
                MyBase.Tables.Add(New tblQuoteDataTable(ds.Tables("tblQuote")))
            End If
            If (Not (ds.Tables("tblQuoteItem")) Is Nothing) Then
                MyBase.Tables.Add(New tblQuoteItemDataTable(ds.Tables("tblQuoteItem")))
            End If
            If (Not (ds.Tables("splPackageFeatures")) Is Nothing) Then
                MyBase.Tables.Add(New splPackageFeaturesDataTable(ds.Tables("splPackageFeatures")))
            End If
            If (Not (ds.Tables("tblPackageLocation")) Is Nothing) Then
                MyBase.Tables.Add(New tblPackageLocationDataTable(ds.Tables("tblPackageLocation")))
            End If
            If (Not (ds.Tables("tblPackageType")) Is Nothing) Then
                MyBase.Tables.Add(New tblPackageTypeDataTable(ds.Tables("tblPackageType")))
            End If
            If (Not (ds.Tables("tblMaintenance")) Is Nothing) Then
                MyBase.Tables.Add(New tblMaintenanceDataTable(ds.Tables("tblMaintenance")))
            End If
            If (Not (ds.Tables("tblMaintenanceItem")) Is Nothing) Then
                MyBase.Tables.Add(New tblMaintenanceItemDataTable(ds.Tables("tblMaintenanceItem")))
            End If
            If (Not (ds.Tables("tblBulkDiscount")) Is Nothing) Then
                MyBase.Tables.Add(New tblBulkDiscountDataTable(ds.Tables("tblBulkDiscount")))
            End If
            If (Not (ds.Tables("qryMainInvoiceList")) Is Nothing) Then
                MyBase.Tables.Add(New qryMainInvoiceListDataTable(ds.Tables("qryMainInvoiceList")))
            End If
            If (Not (ds.Tables("plSubtractionReason")) Is Nothing) Then
                MyBase.Tables.Add(New plSubtractionReasonDataTable(ds.Tables("plSubtractionReason")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableplClientType = CType(MyBase.Tables("plClientType"),plClientTypeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableplClientType) Is Nothing) Then
                Me.tableplClientType.InitVars
            End If
        End If
        Me.tableplPaymentTerms = CType(MyBase.Tables("plPaymentTerms"),plPaymentTermsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableplPaymentTerms) Is Nothing) Then
                Me.tableplPaymentTerms.InitVars
            End If
        End If
        Me.tableplService = CType(MyBase.Tables("plService"),plServiceDataTable)
        If (initTable = true) Then
            If (Not (Me.tableplService) Is Nothing) Then
                Me.tableplService.InitVars
            End If
        End If
        Me.tableplSource = CType(MyBase.Tables("plSource"),plSourceDataTable)
        If (initTable = true) Then
            If (Not (Me.tableplSource) Is Nothing) Then
                Me.tableplSource.InitVars
            End If
        End If
        Me.tableplTitle = CType(MyBase.Tables("plTitle"),plTitleDataTable)
        If (initTable = true) Then
            If (Not (Me.tableplTitle) Is Nothing) Then
                Me.tableplTitle.InitVars
            End If
        End If
        Me.tabletblClient = CType(MyBase.Tables("tblClient"),tblClientDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblClient) Is Nothing) Then
                Me.tabletblClient.InitVars
            End If
        End If
        Me.tabletblInvoice = CType(MyBase.Tables("tblInvoice"),tblInvoiceDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblInvoice) Is Nothing) Then
                Me.tabletblInvoice.InitVars
            End If
        End If
        Me.tabletblInvoiceDetails = CType(MyBase.Tables("tblInvoiceDetails"),tblInvoiceDetailsDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblInvoiceDetails) Is Nothing) Then
                Me.tabletblInvoiceDetails.InitVars
            End If
        End If
        Me.tableplInvoiceType = CType(MyBase.Tables("plInvoiceType"),plInvoiceTypeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableplInvoiceType) Is Nothing) Then
                Me.tableplInvoiceType.InitVars
            End If
        End If
        Me.tableqrySearchResults = CType(MyBase.Tables("qrySearchResults"),qrySearchResultsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableqrySearchResults) Is Nothing) Then
                Me.tableqrySearchResults.InitVars
            End If
        End If
        Me.tableqryInvoiceReport = CType(MyBase.Tables("qryInvoiceReport"),qryInvoiceReportDataTable)
        If (initTable = true) Then
            If (Not (Me.tableqryInvoiceReport) Is Nothing) Then
                Me.tableqryInvoiceReport.InitVars
            End If
        End If
        Me.tabletblSettings = CType(MyBase.Tables("tblSettings"),tblSettingsDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblSettings) Is Nothing) Then
                Me.tabletblSettings.InitVars
            End If
        End If
        Me.tableqryClientLetter = CType(MyBase.Tables("qryClientLetter"),qryClientLetterDataTable)
        If (initTable = true) Then
            If (Not (Me.tableqryClientLetter) Is Nothing) Then
                Me.tableqryClientLetter.InitVars
            End If
        End If
        Me.tabletblUsers = CType(MyBase.Tables("tblUsers"),tblUsersDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblUsers) Is Nothing) Then
                Me.tabletblUsers.InitVars
            End If
        End If
        Me.tableplUserRole = CType(MyBase.Tables("plUserRole"),plUserRoleDataTable)
        If (initTable = true) Then
            If (Not (Me.tableplUserRole) Is Nothing) Then
                Me.tableplUserRole.InitVars
            End If
        End If
        Me.tableplTotalAmt = CType(MyBase.Tables("plTotalAmt"),plTotalAmtDataTable)
        If (initTable = true) Then
            If (Not (Me.tableplTotalAmt) Is Nothing) Then
                Me.tableplTotalAmt.InitVars
            End If
        End If
        Me.tabletblPickListEditor = CType(MyBase.Tables("tblPickListEditor"),tblPickListEditorDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblPickListEditor) Is Nothing) Then
                Me.tabletblPickListEditor.InitVars
            End If
        End If
        Me.tableqryLastInvoiceDate = CType(MyBase.Tables("qryLastInvoiceDate"),qryLastInvoiceDateDataTable)
        If (initTable = true) Then
            If (Not (Me.tableqryLastInvoiceDate) Is Nothing) Then
                Me.tableqryLastInvoiceDate.InitVars
            End If
        End If
        Me.tableqryClientServices = CType(MyBase.Tables("qryClientServices"),qryClientServicesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableqryClientServices) Is Nothing) Then
                Me.tableqryClientServices.InitVars
            End If
        End If
        Me.tableqryClientMailMerge = CType(MyBase.Tables("qryClientMailMerge"),qryClientMailMergeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableqryClientMailMerge) Is Nothing) Then
                Me.tableqryClientMailMerge.InitVars
            End If
        End If
        Me.tabletblMarketing = CType(MyBase.Tables("tblMarketing"),tblMarketingDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblMarketing) Is Nothing) Then
                Me.tabletblMarketing.InitVars
            End If
        End If
        Me.tablelnkClientMarketing = CType(MyBase.Tables("lnkClientMarketing"),lnkClientMarketingDataTable)
        If (initTable = true) Then
            If (Not (Me.tablelnkClientMarketing) Is Nothing) Then
                Me.tablelnkClientMarketing.InitVars
            End If
        End If
        Me.tabletblEmail = CType(MyBase.Tables("tblEmail"),tblEmailDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblEmail) Is Nothing) Then
                Me.tabletblEmail.InitVars
            End If
        End If
        Me.tableplMarketingType = CType(MyBase.Tables("plMarketingType"),plMarketingTypeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableplMarketingType) Is Nothing) Then
                Me.tableplMarketingType.InitVars
            End If
        End If
        Me.tableplInvoiceSource = CType(MyBase.Tables("plInvoiceSource"),plInvoiceSourceDataTable)
        If (initTable = true) Then
            If (Not (Me.tableplInvoiceSource) Is Nothing) Then
                Me.tableplInvoiceSource.InitVars
            End If
        End If
        Me.tableqryInvoiceSources = CType(MyBase.Tables("qryInvoiceSources"),qryInvoiceSourcesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableqryInvoiceSources) Is Nothing) Then
                Me.tableqryInvoiceSources.InitVars
            End If
        End If
        Me.tableqryMarketingSummary = CType(MyBase.Tables("qryMarketingSummary"),qryMarketingSummaryDataTable)
        If (initTable = true) Then
            If (Not (Me.tableqryMarketingSummary) Is Nothing) Then
                Me.tableqryMarketingSummary.InitVars
            End If
        End If
        Me.tablerepInvoiceTotals = CType(MyBase.Tables("repInvoiceTotals"),repInvoiceTotalsDataTable)
        If (initTable = true) Then
            If (Not (Me.tablerepInvoiceTotals) Is Nothing) Then
                Me.tablerepInvoiceTotals.InitVars
            End If
        End If
        Me.tabletblFranchise = CType(MyBase.Tables("tblFranchise"),tblFranchiseDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblFranchise) Is Nothing) Then
                Me.tabletblFranchise.InitVars
            End If
        End If
        Me.tabletblAppointment = CType(MyBase.Tables("tblAppointment"),tblAppointmentDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblAppointment) Is Nothing) Then
                Me.tabletblAppointment.InitVars
            End If
        End If
        Me.tableplResources = CType(MyBase.Tables("plResources"),plResourcesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableplResources) Is Nothing) Then
                Me.tableplResources.InitVars
            End If
        End If
        Me.tabletblPackage = CType(MyBase.Tables("tblPackage"),tblPackageDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblPackage) Is Nothing) Then
                Me.tabletblPackage.InitVars
            End If
        End If
        Me.tabletblPackageItem = CType(MyBase.Tables("tblPackageItem"),tblPackageItemDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblPackageItem) Is Nothing) Then
                Me.tabletblPackageItem.InitVars
            End If
        End If
        Me.tabletblQuote = CType(MyBase.Tables("tblQuote"),tblQuoteDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblQuote) Is Nothing) Then
                Me.tabletblQuote.InitVars
            End If
        End If
        Me.tabletblQuoteItem = CType(MyBase.Tables("tblQuoteItem"),tblQuoteItemDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblQuoteItem) Is Nothing) Then
                Me.tabletblQuoteItem.InitVars
            End If
        End If
        Me.tablesplPackageFeatures = CType(MyBase.Tables("splPackageFeatures"),splPackageFeaturesDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesplPackageFeatures) Is Nothing) Then
                Me.tablesplPackageFeatures.InitVars
            End If
        End If
        Me.tabletblPackageLocation = CType(MyBase.Tables("tblPackageLocation"),tblPackageLocationDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblPackageLocation) Is Nothing) Then
                Me.tabletblPackageLocation.InitVars
            End If
        End If
        Me.tabletblPackageType = CType(MyBase.Tables("tblPackageType"),tblPackageTypeDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblPackageType) Is Nothing) Then
                Me.tabletblPackageType.InitVars
            End If
        End If
        Me.tabletblMaintenance = CType(MyBase.Tables("tblMaintenance"),tblMaintenanceDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblMaintenance) Is Nothing) Then
                Me.tabletblMaintenance.InitVars
            End If
        End If
        Me.tabletblMaintenanceItem = CType(MyBase.Tables("tblMaintenanceItem"),tblMaintenanceItemDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblMaintenanceItem) Is Nothing) Then
                Me.tabletblMaintenanceItem.InitVars
            End If
        End If
        Me.tabletblBulkDiscount = CType(MyBase.Tables("tblBulkDiscount"),tblBulkDiscountDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblBulkDiscount) Is Nothing) Then
                Me.tabletblBulkDiscount.InitVars
            End If
        End If
        Me.tableqryMainInvoiceList = CType(MyBase.Tables("qryMainInvoiceList"),qryMainInvoiceListDataTable)
        If (initTable = true) Then
            If (Not (Me.tableqryMainInvoiceList) Is Nothing) Then
                Me.tableqryMainInvoiceList.InitVars
            End If
        End If
        Me.tableplSubtractionReason = CType(MyBase.Tables("plSubtractionReason"),plSubtractionReasonDataTable)
        If (initTable = true) Then
            If (Not (Me.tableplSubtractionReason) Is Nothing) Then
                Me.tableplSubtractionReason.InitVars
            End If
        End If
        Me.relationtblMaintenance_tblMaintenanceItem = Me.Relations("tblMaintenance_tblMaintenanceItem")
        Me.relationplServicetblInvoiceDetails = Me.Relations("plServicetblInvoiceDetails")
        Me.relationplInvoiceTypetblInvoice = Me.Relations("plInvoiceTypetblInvoice")
        Me.relationplPaymentTermstblInvoice = Me.Relations("plPaymentTermstblInvoice")
        Me.relationplClientTypetblClient = Me.Relations("plClientTypetblClient")
        Me.relationtblInvoicetblInvoiceDetails = Me.Relations("tblInvoicetblInvoiceDetails")
        Me.relationtblClienttblInvoice = Me.Relations("tblClienttblInvoice")
        Me.relationplUserRoletblUsers = Me.Relations("plUserRoletblUsers")
        Me.relationFK_plTitle_tblClient = Me.Relations("FK_plTitle_tblClient")
        Me.relationFK_plSource_tblClient = Me.Relations("FK_plSource_tblClient")
        Me.relationtblClientlnkClientMarketing = Me.Relations("tblClientlnkClientMarketing")
        Me.relationtblMarketinglnkClientMarketing = Me.Relations("tblMarketinglnkClientMarketing")
        Me.relationplMarketingTypetblMarketing = Me.Relations("plMarketingTypetblMarketing")
        Me.relationplInvoiceSourcetblInvoice = Me.Relations("plInvoiceSourcetblInvoice")
        Me.relationtblPackageType_tblPackage = Me.Relations("tblPackageType_tblPackage")
        Me.relationtblPackageType_tblPackageLocation = Me.Relations("tblPackageType_tblPackageLocation")
        Me.relationtblPackageType_tblBulkDiscount = Me.Relations("tblPackageType_tblBulkDiscount")
        Me.relationtblPackageType_tblMaintenance = Me.Relations("tblPackageType_tblMaintenance")
        Me.relationtblQuote_tblQuoteItem = Me.Relations("tblQuote_tblQuoteItem")
    End Sub
    
End Class
