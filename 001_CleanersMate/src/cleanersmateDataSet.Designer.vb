Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("cleanersmateDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class cleanersmateDataSet
    Inherits Global.System.Data.DataSet
    
    Private tableplClientType As plClientTypeDataTable
    
    Private tableplPaymentTerms As plPaymentTermsDataTable
    
    Private tableplService As plServiceDataTable
    
    Private tableplSource As plSourceDataTable
    
    Private tableplTitle As plTitleDataTable
    
    Private tabletblClient As tblClientDataTable
    
    Private tabletblInvoice As tblInvoiceDataTable
    
    Private tabletblInvoiceDetails As tblInvoiceDetailsDataTable
    
    Private tableplInvoiceType As plInvoiceTypeDataTable
    
    Private tableqrySearchResults As qrySearchResultsDataTable
    
    Private tableqryInvoiceReport As qryInvoiceReportDataTable
    
    Private tabletblSettings As tblSettingsDataTable
    
    Private tableqryClientLetter As qryClientLetterDataTable
    
    Private tabletblUsers As tblUsersDataTable
    
    Private tableplUserRole As plUserRoleDataTable
    
    Private tableplTotalAmt As plTotalAmtDataTable
    
    Private tabletblPickListEditor As tblPickListEditorDataTable
    
    Private tableqryLastInvoiceDate As qryLastInvoiceDateDataTable
    
    Private tableqryClientServices As qryClientServicesDataTable
    
    Private tableqryClientMailMerge As qryClientMailMergeDataTable
    
    Private tabletblMarketing As tblMarketingDataTable
    
    Private tablelnkClientMarketing As lnkClientMarketingDataTable
    
    Private tabletblEmail As tblEmailDataTable
    
    Private tableplMarketingType As plMarketingTypeDataTable
    
    Private tableplInvoiceSource As plInvoiceSourceDataTable
    
    Private tableqryInvoiceSources As qryInvoiceSourcesDataTable
    
    Private tableqryMarketingSummary As qryMarketingSummaryDataTable
    
    Private tablerepInvoiceTotals As repInvoiceTotalsDataTable
    
    Private tabletblFranchise As tblFranchiseDataTable
    
    Private tabletblAppointment As tblAppointmentDataTable
    
    Private tableplResources As plResourcesDataTable
    
    Private tabletblPackage As tblPackageDataTable
    
    Private tabletblPackageItem As tblPackageItemDataTable
    
    Private tabletblQuote As tblQuoteDataTable
    
    Private tabletblQuoteItem As tblQuoteItemDataTable
    
    Private tablesplPackageFeatures As splPackageFeaturesDataTable
    
    Private tabletblPackageLocation As tblPackageLocationDataTable
    
    Private tabletblPackageType As tblPackageTypeDataTable
    
    Private tabletblMaintenance As tblMaintenanceDataTable
    
    Private tabletblMaintenanceItem As tblMaintenanceItemDataTable
    
    Private tabletblBulkDiscount As tblBulkDiscountDataTable
    
    Private tableqryMainInvoiceList As qryMainInvoiceListDataTable
    
    Private tableplSubtractionReason As plSubtractionReasonDataTable
    
    Private relationtblMaintenance_tblMaintenanceItem As Global.System.Data.DataRelation
    
    Private relationplServicetblInvoiceDetails As Global.System.Data.DataRelation
    
    Private relationplInvoiceTypetblInvoice As Global.System.Data.DataRelation
    
    Private relationplPaymentTermstblInvoice As Global.System.Data.DataRelation
    
    Private relationplClientTypetblClient As Global.System.Data.DataRelation
    
    Private relationtblInvoicetblInvoiceDetails As Global.System.Data.DataRelation
    
    Private relationtblClienttblInvoice As Global.System.Data.DataRelation
    
    Private relationplUserRoletblUsers As Global.System.Data.DataRelation
    
    Private relationFK_plTitle_tblClient As Global.System.Data.DataRelation
    
    Private relationFK_plSource_tblClient As Global.System.Data.DataRelation
    
    Private relationtblClientlnkClientMarketing As Global.System.Data.DataRelation
    
    Private relationtblMarketinglnkClientMarketing As Global.System.Data.DataRelation
    
    Private relationplMarketingTypetblMarketing As Global.System.Data.DataRelation
    
    Private relationplInvoiceSourcetblInvoice As Global.System.Data.DataRelation
    
    Private relationtblPackageType_tblPackage As Global.System.Data.DataRelation
    
    Private relationtblPackageType_tblPackageLocation As Global.System.Data.DataRelation
    
    Private relationtblPackageType_tblBulkDiscount As Global.System.Data.DataRelation
    
    Private relationtblPackageType_tblMaintenance As Global.System.Data.DataRelation
    
    Private relationtblQuote_tblQuoteItem As Global.System.Data.DataRelation
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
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
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property plClientType() As plClientTypeDataTable
        Get
            Return Me.tableplClientType
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property plPaymentTerms() As plPaymentTermsDataTable
        Get
            Return Me.tableplPaymentTerms
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property plService() As plServiceDataTable
        Get
            Return Me.tableplService
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property plSource() As plSourceDataTable
        Get
            Return Me.tableplSource
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property plTitle() As plTitleDataTable
        Get
            Return Me.tableplTitle
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblClient() As tblClientDataTable
        Get
            Return Me.tabletblClient
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblInvoice() As tblInvoiceDataTable
        Get
            Return Me.tabletblInvoice
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblInvoiceDetails() As tblInvoiceDetailsDataTable
        Get
            Return Me.tabletblInvoiceDetails
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property plInvoiceType() As plInvoiceTypeDataTable
        Get
            Return Me.tableplInvoiceType
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property qrySearchResults() As qrySearchResultsDataTable
        Get
            Return Me.tableqrySearchResults
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property qryInvoiceReport() As qryInvoiceReportDataTable
        Get
            Return Me.tableqryInvoiceReport
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblSettings() As tblSettingsDataTable
        Get
            Return Me.tabletblSettings
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property qryClientLetter() As qryClientLetterDataTable
        Get
            Return Me.tableqryClientLetter
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblUsers() As tblUsersDataTable
        Get
            Return Me.tabletblUsers
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property plUserRole() As plUserRoleDataTable
        Get
            Return Me.tableplUserRole
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property plTotalAmt() As plTotalAmtDataTable
        Get
            Return Me.tableplTotalAmt
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblPickListEditor() As tblPickListEditorDataTable
        Get
            Return Me.tabletblPickListEditor
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property qryLastInvoiceDate() As qryLastInvoiceDateDataTable
        Get
            Return Me.tableqryLastInvoiceDate
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property qryClientServices() As qryClientServicesDataTable
        Get
            Return Me.tableqryClientServices
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property qryClientMailMerge() As qryClientMailMergeDataTable
        Get
            Return Me.tableqryClientMailMerge
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblMarketing() As tblMarketingDataTable
        Get
            Return Me.tabletblMarketing
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property lnkClientMarketing() As lnkClientMarketingDataTable
        Get
            Return Me.tablelnkClientMarketing
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblEmail() As tblEmailDataTable
        Get
            Return Me.tabletblEmail
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property plMarketingType() As plMarketingTypeDataTable
        Get
            Return Me.tableplMarketingType
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property plInvoiceSource() As plInvoiceSourceDataTable
        Get
            Return Me.tableplInvoiceSource
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property qryInvoiceSources() As qryInvoiceSourcesDataTable
        Get
            Return Me.tableqryInvoiceSources
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property qryMarketingSummary() As qryMarketingSummaryDataTable
        Get
            Return Me.tableqryMarketingSummary
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property repInvoiceTotals() As repInvoiceTotalsDataTable
        Get
            Return Me.tablerepInvoiceTotals
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblFranchise() As tblFranchiseDataTable
        Get
            Return Me.tabletblFranchise
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblAppointment() As tblAppointmentDataTable
        Get
            Return Me.tabletblAppointment
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property plResources() As plResourcesDataTable
        Get
            Return Me.tableplResources
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblPackage() As tblPackageDataTable
        Get
            Return Me.tabletblPackage
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblPackageItem() As tblPackageItemDataTable
        Get
            Return Me.tabletblPackageItem
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblQuote() As tblQuoteDataTable
        Get
            Return Me.tabletblQuote
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblQuoteItem() As tblQuoteItemDataTable
        Get
            Return Me.tabletblQuoteItem
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property splPackageFeatures() As splPackageFeaturesDataTable
        Get
            Return Me.tablesplPackageFeatures
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblPackageLocation() As tblPackageLocationDataTable
        Get
            Return Me.tabletblPackageLocation
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblPackageType() As tblPackageTypeDataTable
        Get
            Return Me.tabletblPackageType
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblMaintenance() As tblMaintenanceDataTable
        Get
            Return Me.tabletblMaintenance
        End Get
    End Property
    
End Class
