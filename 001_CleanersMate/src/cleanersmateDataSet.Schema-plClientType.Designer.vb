Option Strict Off
Option Explicit On

Partial Public Class cleanersmateDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "cleanersmateDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/cleanersmateDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableplClientType = New plClientTypeDataTable()
        MyBase.Tables.Add(Me.tableplClientType)
        Me.tableplPaymentTerms = New plPaymentTermsDataTable()
        MyBase.Tables.Add(Me.tableplPaymentTerms)
        Me.tableplService = New plServiceDataTable()
        MyBase.Tables.Add(Me.tableplService)
        Me.tableplSource = New plSourceDataTable()
        MyBase.Tables.Add(Me.tableplSource)
        Me.tableplTitle = New plTitleDataTable()
        MyBase.Tables.Add(Me.tableplTitle)
        Me.tabletblClient = New tblClientDataTable()
        MyBase.Tables.Add(Me.tabletblClient)
        Me.tabletblInvoice = New tblInvoiceDataTable()
        MyBase.Tables.Add(Me.tabletblInvoice)
        Me.tabletblInvoiceDetails = New tblInvoiceDetailsDataTable()
        MyBase.Tables.Add(Me.tabletblInvoiceDetails)
        Me.tableplInvoiceType = New plInvoiceTypeDataTable()
        MyBase.Tables.Add(Me.tableplInvoiceType)
        Me.tableqrySearchResults = New qrySearchResultsDataTable()
        MyBase.Tables.Add(Me.tableqrySearchResults)
        Me.tableqryInvoiceReport = New qryInvoiceReportDataTable()
        MyBase.Tables.Add(Me.tableqryInvoiceReport)
        Me.tabletblSettings = New tblSettingsDataTable()
        MyBase.Tables.Add(Me.tabletblSettings)
        Me.tableqryClientLetter = New qryClientLetterDataTable()
        MyBase.Tables.Add(Me.tableqryClientLetter)
        Me.tabletblUsers = New tblUsersDataTable()
        MyBase.Tables.Add(Me.tabletblUsers)
        Me.tableplUserRole = New plUserRoleDataTable()
        MyBase.Tables.Add(Me.tableplUserRole)
        Me.tableplTotalAmt = New plTotalAmtDataTable()
        MyBase.Tables.Add(Me.tableplTotalAmt)
        Me.tabletblPickListEditor = New tblPickListEditorDataTable()
        MyBase.Tables.Add(Me.tabletblPickListEditor)
        Me.tableqryLastInvoiceDate = New qryLastInvoiceDateDataTable()
        MyBase.Tables.Add(Me.tableqryLastInvoiceDate)
        Me.tableqryClientServices = New qryClientServicesDataTable()
        MyBase.Tables.Add(Me.tableqryClientServices)
        Me.tableqryClientMailMerge = New qryClientMailMergeDataTable()
        MyBase.Tables.Add(Me.tableqryClientMailMerge)
        Me.tabletblMarketing = New tblMarketingDataTable()
        MyBase.Tables.Add(Me.tabletblMarketing)
        Me.tablelnkClientMarketing = New lnkClientMarketingDataTable()
        MyBase.Tables.Add(Me.tablelnkClientMarketing)
        Me.tabletblEmail = New tblEmailDataTable()
        MyBase.Tables.Add(Me.tabletblEmail)
        Me.tableplMarketingType = New plMarketingTypeDataTable()
        MyBase.Tables.Add(Me.tableplMarketingType)
        Me.tableplInvoiceSource = New plInvoiceSourceDataTable()
        MyBase.Tables.Add(Me.tableplInvoiceSource)
        Me.tableqryInvoiceSources = New qryInvoiceSourcesDataTable()
        MyBase.Tables.Add(Me.tableqryInvoiceSources)
        Me.tableqryMarketingSummary = New qryMarketingSummaryDataTable()
        MyBase.Tables.Add(Me.tableqryMarketingSummary)
        Me.tablerepInvoiceTotals = New repInvoiceTotalsDataTable()
        MyBase.Tables.Add(Me.tablerepInvoiceTotals)
        Me.tabletblFranchise = New tblFranchiseDataTable()
        MyBase.Tables.Add(Me.tabletblFranchise)
        Me.tabletblAppointment = New tblAppointmentDataTable()
        MyBase.Tables.Add(Me.tabletblAppointment)
        Me.tableplResources = New plResourcesDataTable()
        MyBase.Tables.Add(Me.tableplResources)
        Me.tabletblPackage = New tblPackageDataTable()
        MyBase.Tables.Add(Me.tabletblPackage)
        Me.tabletblPackageItem = New tblPackageItemDataTable()
        MyBase.Tables.Add(Me.tabletblPackageItem)
        Me.tabletblQuote = New tblQuoteDataTable()
        MyBase.Tables.Add(Me.tabletblQuote)
        Me.tabletblQuoteItem = New tblQuoteItemDataTable()
        MyBase.Tables.Add(Me.tabletblQuoteItem)
        Me.tablesplPackageFeatures = New splPackageFeaturesDataTable()
        MyBase.Tables.Add(Me.tablesplPackageFeatures)
        Me.tabletblPackageLocation = New tblPackageLocationDataTable()
        MyBase.Tables.Add(Me.tabletblPackageLocation)
        Me.tabletblPackageType = New tblPackageTypeDataTable()
        MyBase.Tables.Add(Me.tabletblPackageType)
        Me.tabletblMaintenance = New tblMaintenanceDataTable()
        MyBase.Tables.Add(Me.tabletblMaintenance)
        Me.tabletblMaintenanceItem = New tblMaintenanceItemDataTable()
        MyBase.Tables.Add(Me.tabletblMaintenanceItem)
        Me.tabletblBulkDiscount = New tblBulkDiscountDataTable()
        MyBase.Tables.Add(Me.tabletblBulkDiscount)
        Me.tableqryMainInvoiceList = New qryMainInvoiceListDataTable()
        MyBase.Tables.Add(Me.tableqryMainInvoiceList)
        Me.tableplSubtractionReason = New plSubtractionReasonDataTable()
        MyBase.Tables.Add(Me.tableplSubtractionReason)
        Dim fkc As Global.System.Data.ForeignKeyConstraint
        fkc = New Global.System.Data.ForeignKeyConstraint("tblMaintenance_tblMaintenanceItem", New Global.System.Data.DataColumn() {Me.tabletblMaintenance.tblMaintenanceIDColumn}, New Global.System.Data.DataColumn() {Me.tabletblMaintenanceItem.tblMaintenanceItemMaintenanceIDColumn})
        Me.tabletblMaintenanceItem.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationtblMaintenance_tblMaintenanceItem = New Global.System.Data.DataRelation("tblMaintenance_tblMaintenanceItem", New Global.System.Data.DataColumn() {Me.tabletblMaintenance.tblMaintenanceIDColumn}, New Global.System.Data.DataColumn() {Me.tabletblMaintenanceItem.tblMaintenanceItemMaintenanceIDColumn}, False)
        Me.Relations.Add(Me.relationtblMaintenance_tblMaintenanceItem)
        Me.relationplServicetblInvoiceDetails = New Global.System.Data.DataRelation("plServicetblInvoiceDetails", New Global.System.Data.DataColumn() {Me.tableplService.plServiceIDColumn}, New Global.System.Data.DataColumn() {Me.tabletblInvoiceDetails.detDetailsServiceIDColumn}, False)
        Me.Relations.Add(Me.relationplServicetblInvoiceDetails)
        Me.relationplInvoiceTypetblInvoice = New Global.System.Data.DataRelation("plInvoiceTypetblInvoice", New Global.System.Data.DataColumn() {Me.tableplInvoiceType.plInvoiceTypeIDColumn}, New Global.System.Data.DataColumn() {Me.tabletblInvoice.invInvoiceTypeIDColumn}, False)
        Me.Relations.Add(Me.relationplInvoiceTypetblInvoice)
        Me.relationplPaymentTermstblInvoice = New Global.System.Data.DataRelation("plPaymentTermstblInvoice", New Global.System.Data.DataColumn() {Me.tableplPaymentTerms.plPaymentTermsIDColumn}, New Global.System.Data.DataColumn() {Me.tabletblInvoice.invInvoiceTermsIDColumn}, False)
        Me.Relations.Add(Me.relationplPaymentTermstblInvoice)
        Me.relationplClientTypetblClient = New Global.System.Data.DataRelation("plClientTypetblClient", New Global.System.Data.DataColumn() {Me.tableplClientType.plClientTypeIDColumn}, New Global.System.Data.DataColumn() {Me.tabletblClient.cliClientTypeIDColumn}, False)
        Me.Relations.Add(Me.relationplClientTypetblClient)
        Me.relationtblInvoicetblInvoiceDetails = New Global.System.Data.DataRelation("tblInvoicetblInvoiceDetails", New Global.System.Data.DataColumn() {Me.tabletblInvoice.invInvoiceIDColumn}, New Global.System.Data.DataColumn() {Me.tabletblInvoiceDetails.detInvoiceIDColumn}, False)
        Me.Relations.Add(Me.relationtblInvoicetblInvoiceDetails)
        Me.relationtblClienttblInvoice = New Global.System.Data.DataRelation("tblClienttblInvoice", New Global.System.Data.DataColumn() {Me.tabletblClient.cliClientIDColumn}, New Global.System.Data.DataColumn() {Me.tabletblInvoice.invClientIDColumn}, False)
        Me.Relations.Add(Me.relationtblClienttblInvoice)
        Me.relationplUserRoletblUsers = New Global.System.Data.DataRelation("plUserRoletblUsers", New Global.System.Data.DataColumn() {Me.tableplUserRole.plUserRoleIdColumn}, New Global.System.Data.DataColumn() {Me.tabletblUsers.tblUsersRoleIDColumn}, False)
        Me.Relations.Add(Me.relationplUserRoletblUsers)
        Me.relationFK_plTitle_tblClient = New Global.System.Data.DataRelation("FK_plTitle_tblClient", New Global.System.Data.DataColumn() {Me.tableplTitle.plTitleIdColumn}, New Global.System.Data.DataColumn() {Me.tabletblClient.cliTitleIDColumn}, False)
        Me.Relations.Add(Me.relationFK_plTitle_tblClient)
        Me.relationFK_plSource_tblClient = New Global.System.Data.DataRelation("FK_plSource_tblClient", New Global.System.Data.DataColumn() {Me.tableplSource.plSourceIDColumn}, New Global.System.Data.DataColumn() {Me.tabletblClient.cliSourceIDColumn}, False)
        Me.Relations.Add(Me.relationFK_plSource_tblClient)
        Me.relationtblClientlnkClientMarketing = New Global.System.Data.DataRelation("tblClientlnkClientMarketing", New Global.System.Data.DataColumn() {Me.tabletblClient.cliClientIDColumn}, New Global.System.Data.DataColumn() {Me.tablelnkClientMarketing.lnkCliMrkClientIDColumn}, False)
        Me.Relations.Add(Me.relationtblClientlnkClientMarketing)
        Me.relationtblMarketinglnkClientMarketing = New Global.System.Data.DataRelation("tblMarketinglnkClientMarketing", New Global.System.Data.DataColumn() {Me.tabletblMarketing.mrkMarketingIDColumn}, New Global.System.Data.DataColumn() {Me.tablelnkClientMarketing.lnkCliMrkMarkIDColumn}, False)
        Me.Relations.Add(Me.relationtblMarketinglnkClientMarketing)
        Me.relationplMarketingTypetblMarketing = New Global.System.Data.DataRelation("plMarketingTypetblMarketing", New Global.System.Data.DataColumn() {Me.tableplMarketingType.plMarketingTypeIDColumn}, New Global.System.Data.DataColumn() {Me.tabletblMarketing.mrkMarketingTypeIDColumn}, False)
        Me.Relations.Add(Me.relationplMarketingTypetblMarketing)
        Me.relationplInvoiceSourcetblInvoice = New Global.System.Data.DataRelation("plInvoiceSourcetblInvoice", New Global.System.Data.DataColumn() {Me.tableplInvoiceSource.plSourceIDColumn}, New Global.System.Data.DataColumn() {Me.tabletblInvoice.invInvoiceSourceIDColumn}, False)
        Me.Relations.Add(Me.relationplInvoiceSourcetblInvoice)
        Me.relationtblPackageType_tblPackage = New Global.System.Data.DataRelation("tblPackageType_tblPackage", New Global.System.Data.DataColumn() {Me.tabletblPackageType.plPackageTypeIDColumn}, New Global.System.Data.DataColumn() {Me.tabletblPackage.tblPackageTypeIDColumn}, False)
        Me.Relations.Add(Me.relationtblPackageType_tblPackage)
        Me.relationtblPackageType_tblPackageLocation = New Global.System.Data.DataRelation("tblPackageType_tblPackageLocation", New Global.System.Data.DataColumn() {Me.tabletblPackageType.plPackageTypeIDColumn}, New Global.System.Data.DataColumn() {Me.tabletblPackageLocation.plPackageLocationTypeIDColumn}, False)
        Me.Relations.Add(Me.relationtblPackageType_tblPackageLocation)
        Me.relationtblPackageType_tblBulkDiscount = New Global.System.Data.DataRelation("tblPackageType_tblBulkDiscount", New Global.System.Data.DataColumn() {Me.tabletblPackageType.plPackageTypeIDColumn}, New Global.System.Data.DataColumn() {Me.tabletblBulkDiscount.tblBulkDiscountTypeIDColumn}, False)
        Me.Relations.Add(Me.relationtblPackageType_tblBulkDiscount)
        Me.relationtblPackageType_tblMaintenance = New Global.System.Data.DataRelation("tblPackageType_tblMaintenance", New Global.System.Data.DataColumn() {Me.tabletblPackageType.plPackageTypeIDColumn}, New Global.System.Data.DataColumn() {Me.tabletblMaintenance.tblPackageTypeIDColumn}, False)
        Me.Relations.Add(Me.relationtblPackageType_tblMaintenance)
        Me.relationtblQuote_tblQuoteItem = New Global.System.Data.DataRelation("tblQuote_tblQuoteItem", New Global.System.Data.DataColumn() {Me.tabletblQuote.quoQuoteIDColumn}, New Global.System.Data.DataColumn() {Me.tabletblQuoteItem.qitQuoteIDColumn}, False)
        Me.Relations.Add(Me.relationtblQuote_tblQuoteItem)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeplClientType() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeplPaymentTerms() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeplService() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeplSource() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeplTitle() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblClient() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblInvoice() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblInvoiceDetails() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeplInvoiceType() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeqrySearchResults() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeqryInvoiceReport() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblSettings() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeqryClientLetter() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblUsers() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeplUserRole() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeplTotalAmt() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblPickListEditor() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeqryLastInvoiceDate() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeqryClientServices() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeqryClientMailMerge() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblMarketing() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializelnkClientMarketing() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblEmail() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeplMarketingType() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeplInvoiceSource() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeqryInvoiceSources() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeqryMarketingSummary() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializerepInvoiceTotals() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblFranchise() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblAppointment() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeplResources() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblPackage() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblPackageItem() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblQuote() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblQuoteItem() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializesplPackageFeatures() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblPackageLocation() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblPackageType() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblMaintenance() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblMaintenanceItem() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblBulkDiscount() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeqryMainInvoiceList() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeplSubtractionReason() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As cleanersmateDataSet = New cleanersmateDataSet()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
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
    
    Public Delegate Sub plClientTypeRowChangeEventHandler(ByVal sender As Object, ByVal e As plClientTypeRowChangeEvent)
    
    Public Delegate Sub plPaymentTermsRowChangeEventHandler(ByVal sender As Object, ByVal e As plPaymentTermsRowChangeEvent)
    
    Public Delegate Sub plServiceRowChangeEventHandler(ByVal sender As Object, ByVal e As plServiceRowChangeEvent)
    
    Public Delegate Sub plSourceRowChangeEventHandler(ByVal sender As Object, ByVal e As plSourceRowChangeEvent)
    
    Public Delegate Sub plTitleRowChangeEventHandler(ByVal sender As Object, ByVal e As plTitleRowChangeEvent)
    
    Public Delegate Sub tblClientRowChangeEventHandler(ByVal sender As Object, ByVal e As tblClientRowChangeEvent)
    
    Public Delegate Sub tblInvoiceRowChangeEventHandler(ByVal sender As Object, ByVal e As tblInvoiceRowChangeEvent)
    
    Public Delegate Sub tblInvoiceDetailsRowChangeEventHandler(ByVal sender As Object, ByVal e As tblInvoiceDetailsRowChangeEvent)
    
    Public Delegate Sub plInvoiceTypeRowChangeEventHandler(ByVal sender As Object, ByVal e As plInvoiceTypeRowChangeEvent)
    
    Public Delegate Sub qrySearchResultsRowChangeEventHandler(ByVal sender As Object, ByVal e As qrySearchResultsRowChangeEvent)
    
    Public Delegate Sub qryInvoiceReportRowChangeEventHandler(ByVal sender As Object, ByVal e As qryInvoiceReportRowChangeEvent)
    
    Public Delegate Sub tblSettingsRowChangeEventHandler(ByVal sender As Object, ByVal e As tblSettingsRowChangeEvent)
    
    Public Delegate Sub qryClientLetterRowChangeEventHandler(ByVal sender As Object, ByVal e As qryClientLetterRowChangeEvent)
    
    Public Delegate Sub tblUsersRowChangeEventHandler(ByVal sender As Object, ByVal e As tblUsersRowChangeEvent)
    
    Public Delegate Sub plUserRoleRowChangeEventHandler(ByVal sender As Object, ByVal e As plUserRoleRowChangeEvent)
    
    Public Delegate Sub plTotalAmtRowChangeEventHandler(ByVal sender As Object, ByVal e As plTotalAmtRowChangeEvent)
    
    Public Delegate Sub tblPickListEditorRowChangeEventHandler(ByVal sender As Object, ByVal e As tblPickListEditorRowChangeEvent)
    
    Public Delegate Sub qryLastInvoiceDateRowChangeEventHandler(ByVal sender As Object, ByVal e As qryLastInvoiceDateRowChangeEvent)
    
    Public Delegate Sub qryClientServicesRowChangeEventHandler(ByVal sender As Object, ByVal e As qryClientServicesRowChangeEvent)
    
    Public Delegate Sub qryClientMailMergeRowChangeEventHandler(ByVal sender As Object, ByVal e As qryClientMailMergeRowChangeEvent)
    
    Public Delegate Sub tblMarketingRowChangeEventHandler(ByVal sender As Object, ByVal e As tblMarketingRowChangeEvent)
    
    Public Delegate Sub lnkClientMarketingRowChangeEventHandler(ByVal sender As Object, ByVal e As lnkClientMarketingRowChangeEvent)
    
    Public Delegate Sub tblEmailRowChangeEventHandler(ByVal sender As Object, ByVal e As tblEmailRowChangeEvent)
    
    Public Delegate Sub plMarketingTypeRowChangeEventHandler(ByVal sender As Object, ByVal e As plMarketingTypeRowChangeEvent)
    
    Public Delegate Sub plInvoiceSourceRowChangeEventHandler(ByVal sender As Object, ByVal e As plInvoiceSourceRowChangeEvent)
    
    Public Delegate Sub qryInvoiceSourcesRowChangeEventHandler(ByVal sender As Object, ByVal e As qryInvoiceSourcesRowChangeEvent)
    
    Public Delegate Sub qryMarketingSummaryRowChangeEventHandler(ByVal sender As Object, ByVal e As qryMarketingSummaryRowChangeEvent)
    
    Public Delegate Sub repInvoiceTotalsRowChangeEventHandler(ByVal sender As Object, ByVal e As repInvoiceTotalsRowChangeEvent)
    
    Public Delegate Sub tblFranchiseRowChangeEventHandler(ByVal sender As Object, ByVal e As tblFranchiseRowChangeEvent)
    
    Public Delegate Sub tblAppointmentRowChangeEventHandler(ByVal sender As Object, ByVal e As tblAppointmentRowChangeEvent)
    
    Public Delegate Sub plResourcesRowChangeEventHandler(ByVal sender As Object, ByVal e As plResourcesRowChangeEvent)
    
    Public Delegate Sub tblPackageRowChangeEventHandler(ByVal sender As Object, ByVal e As tblPackageRowChangeEvent)
    
    Public Delegate Sub tblPackageItemRowChangeEventHandler(ByVal sender As Object, ByVal e As tblPackageItemRowChangeEvent)
    
    Public Delegate Sub tblQuoteRowChangeEventHandler(ByVal sender As Object, ByVal e As tblQuoteRowChangeEvent)
    
    Public Delegate Sub tblQuoteItemRowChangeEventHandler(ByVal sender As Object, ByVal e As tblQuoteItemRowChangeEvent)
    
    Public Delegate Sub splPackageFeaturesRowChangeEventHandler(ByVal sender As Object, ByVal e As splPackageFeaturesRowChangeEvent)
    
    Public Delegate Sub tblPackageLocationRowChangeEventHandler(ByVal sender As Object, ByVal e As tblPackageLocationRowChangeEvent)
    
    Public Delegate Sub tblPackageTypeRowChangeEventHandler(ByVal sender As Object, ByVal e As tblPackageTypeRowChangeEvent)
    
    Public Delegate Sub tblMaintenanceRowChangeEventHandler(ByVal sender As Object, ByVal e As tblMaintenanceRowChangeEvent)
    
    Public Delegate Sub tblMaintenanceItemRowChangeEventHandler(ByVal sender As Object, ByVal e As tblMaintenanceItemRowChangeEvent)
    
    Public Delegate Sub tblBulkDiscountRowChangeEventHandler(ByVal sender As Object, ByVal e As tblBulkDiscountRowChangeEvent)
    
    Public Delegate Sub qryMainInvoiceListRowChangeEventHandler(ByVal sender As Object, ByVal e As qryMainInvoiceListRowChangeEvent)
    
    Public Delegate Sub plSubtractionReasonRowChangeEventHandler(ByVal sender As Object, ByVal e As plSubtractionReasonRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class plClientTypeDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnplClientTypeID As Global.System.Data.DataColumn
        
        Private columnplClientTypeValue As Global.System.Data.DataColumn
        
        Private columnplClientTypeOrder As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "plClientType"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property plClientTypeIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnplClientTypeID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property plClientTypeValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnplClientTypeValue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property plClientTypeOrderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnplClientTypeOrder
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As plClientTypeRow
            Get
                Return CType(Me.Rows(index),plClientTypeRow)
            End Get
        End Property
        
        Public Event plClientTypeRowChanging As plClientTypeRowChangeEventHandler
        
        Public Event plClientTypeRowChanged As plClientTypeRowChangeEventHandler
        
        Public Event plClientTypeRowDeleting As plClientTypeRowChangeEventHandler
        
    End Class
    
End Class
