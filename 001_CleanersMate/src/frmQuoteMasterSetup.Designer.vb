<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmQuoteMasterSetup
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim GridLevelNode1 As DevExpress.XtraGrid.GridLevelNode = New DevExpress.XtraGrid.GridLevelNode
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmQuoteMasterSetup))
        Me.grdMaintItem = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.coltblMaintenanceItemID = New DevExpress.XtraGrid.Columns.GridColumn
        Me.coltblMaintenanceItemMaintenanceID = New DevExpress.XtraGrid.Columns.GridColumn
        Me.coltblMaintenanceItemName = New DevExpress.XtraGrid.Columns.GridColumn
        Me.coltblMaintenanceItemSplit = New DevExpress.XtraGrid.Columns.GridColumn
        Me.coltblMaintenanceItemPercent = New DevExpress.XtraGrid.Columns.GridColumn
        Me.coltblMaintenanceItemPackageID = New DevExpress.XtraGrid.Columns.GridColumn
        Me.replkpMaintItemPackage = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
        Me.TblPackageBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CleanersmateDataSet = New CleanersMate.cleanersmateDataSet
        Me.TblMaintenanceGridControl = New DevExpress.XtraGrid.GridControl
        Me.TblMaintenanceBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.grdMaintenance = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.coltblMaintenanceID = New DevExpress.XtraGrid.Columns.GridColumn
        Me.coltblMaintenanceName = New DevExpress.XtraGrid.Columns.GridColumn
        Me.coltblMaintenanceDefault = New DevExpress.XtraGrid.Columns.GridColumn
        Me.coltblPackageTypeID1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.ToolTipController1 = New DevExpress.Utils.ToolTipController(Me.components)
        Me.TblPackageTypeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TblPackageTypeTableAdapter = New CleanersMate.cleanersmateDataSetTableAdapters.tblPackageTypeTableAdapter
        Me.TblPackageTypeGridControl = New DevExpress.XtraGrid.GridControl
        Me.grdPackageType = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colplPackageTypeID = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colplPackageTypeValue = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colplPackageTypeOrder = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colplPackageTypeFeaturesID = New DevExpress.XtraGrid.Columns.GridColumn
        Me.replkpFeatures = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
        Me.SplPackageFeaturesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.colplPackageTypeDetailsLabel = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.SplPackageFeaturesTableAdapter = New CleanersMate.cleanersmateDataSetTableAdapters.splPackageFeaturesTableAdapter
        Me.labelPackageType = New System.Windows.Forms.Label
        Me.TblPackageItemBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TblPackageItemTableAdapter = New CleanersMate.cleanersmateDataSetTableAdapters.tblPackageItemTableAdapter
        Me.TblPackageItemGridControl = New DevExpress.XtraGrid.GridControl
        Me.grdPackageItem = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colplPackageItemID = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colplPackageItemValue = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colplPackageItemAmt = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colplPackageItemOrder = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colplPackageItemTypeID = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colplPackageItemPlace = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colplPackageItemBase = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colplPackageItemBack = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colplPackageItemLength = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colplPackageItemWidth = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colplPackageItemStairs = New DevExpress.XtraGrid.Columns.GridColumn
        Me.TblPackageLocationBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TblPackageLocationTableAdapter = New CleanersMate.cleanersmateDataSetTableAdapters.tblPackageLocationTableAdapter
        Me.TblPackageLocationGridControl = New DevExpress.XtraGrid.GridControl
        Me.grdPackageLocation = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colplPackageLocationID = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colplPackageLocationValue = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colplPackageLocationOrder = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colplPackageLocationTypeID = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colplPackageLocationPcnt = New DevExpress.XtraGrid.Columns.GridColumn
        Me.TblPackageTableAdapter = New CleanersMate.cleanersmateDataSetTableAdapters.tblPackageTableAdapter
        Me.TblPackageGridControl = New DevExpress.XtraGrid.GridControl
        Me.grdPackages = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.coltblPackageID = New DevExpress.XtraGrid.Columns.GridColumn
        Me.coltblPackageName = New DevExpress.XtraGrid.Columns.GridColumn
        Me.coltblPackageAmt = New DevExpress.XtraGrid.Columns.GridColumn
        Me.coltblPackageOrder = New DevExpress.XtraGrid.Columns.GridColumn
        Me.coltblPackageDefault = New DevExpress.XtraGrid.Columns.GridColumn
        Me.coltblPackageTypeID = New DevExpress.XtraGrid.Columns.GridColumn
        Me.labelInstructions = New System.Windows.Forms.Label
        Me.TblMaintenanceTableAdapter = New CleanersMate.cleanersmateDataSetTableAdapters.tblMaintenanceTableAdapter
        Me.TblBulkDiscountBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TblBulkDiscountTableAdapter = New CleanersMate.cleanersmateDataSetTableAdapters.tblBulkDiscountTableAdapter
        Me.TblBulkDiscountGridControl = New DevExpress.XtraGrid.GridControl
        Me.grdBulkDiscounts = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.coltblBulkDiscountID = New DevExpress.XtraGrid.Columns.GridColumn
        Me.coltblBulkDiscountName = New DevExpress.XtraGrid.Columns.GridColumn
        Me.coltblBulkDiscountMore = New DevExpress.XtraGrid.Columns.GridColumn
        Me.coltblBulkDiscountLess = New DevExpress.XtraGrid.Columns.GridColumn
        Me.coltblBulkDiscountAmt = New DevExpress.XtraGrid.Columns.GridColumn
        Me.coltblBulkDiscountTypeID = New DevExpress.XtraGrid.Columns.GridColumn
        Me.coltblBulkDiscountArchive = New DevExpress.XtraGrid.Columns.GridColumn
        Me.TblMaintenanceItemTableAdapter = New CleanersMate.cleanersmateDataSetTableAdapters.tblMaintenanceItemTableAdapter
        Me.btnCancel = New System.Windows.Forms.Button
        Me.btnSave = New System.Windows.Forms.Button
        Me.PackageTabControl = New DevExpress.XtraTab.XtraTabControl
        Me.tabPackageItems = New DevExpress.XtraTab.XtraTabPage
        Me.tabPackageLocation = New DevExpress.XtraTab.XtraTabPage
        Me.tabPackageNames = New DevExpress.XtraTab.XtraTabPage
        Me.tabBulkDiscounts = New DevExpress.XtraTab.XtraTabPage
        Me.tabMaintenance = New DevExpress.XtraTab.XtraTabPage
        Me.TblSettingsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TblSettingsTableAdapter = New CleanersMate.cleanersmateDataSetTableAdapters.tblSettingsTableAdapter
        Me.TblSetQuoHideDimensionsCheckEdit = New DevExpress.XtraEditors.CheckEdit
        Me.grpBxDimensions = New System.Windows.Forms.GroupBox
        Dim TblSetQuoHideDimensionsLabel As System.Windows.Forms.Label
        TblSetQuoHideDimensionsLabel = New System.Windows.Forms.Label
        CType(Me.grdMaintItem, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.replkpMaintItemPackage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblPackageBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CleanersmateDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblMaintenanceGridControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblMaintenanceBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdMaintenance, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblPackageTypeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblPackageTypeGridControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdPackageType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.replkpFeatures, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplPackageFeaturesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblPackageItemBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblPackageItemGridControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdPackageItem, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblPackageLocationBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblPackageLocationGridControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdPackageLocation, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblPackageGridControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdPackages, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblBulkDiscountBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblBulkDiscountGridControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdBulkDiscounts, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PackageTabControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PackageTabControl.SuspendLayout()
        Me.tabPackageItems.SuspendLayout()
        Me.tabPackageLocation.SuspendLayout()
        Me.tabPackageNames.SuspendLayout()
        Me.tabBulkDiscounts.SuspendLayout()
        Me.tabMaintenance.SuspendLayout()
        CType(Me.TblSettingsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblSetQuoHideDimensionsCheckEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpBxDimensions.SuspendLayout()
        Me.SuspendLayout()
        '
        'grdMaintItem
        '
        Me.grdMaintItem.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.coltblMaintenanceItemID, Me.coltblMaintenanceItemMaintenanceID, Me.coltblMaintenanceItemName, Me.coltblMaintenanceItemSplit, Me.coltblMaintenanceItemPercent, Me.coltblMaintenanceItemPackageID})
        Me.grdMaintItem.GridControl = Me.TblMaintenanceGridControl
        Me.grdMaintItem.Name = "grdMaintItem"
        Me.grdMaintItem.OptionsMenu.EnableColumnMenu = False
        Me.grdMaintItem.OptionsView.NewItemRowPosition = DevExpress.XtraGrid.Views.Grid.NewItemRowPosition.Top
        Me.grdMaintItem.OptionsView.ShowGroupPanel = False
        Me.grdMaintItem.VertScrollVisibility = DevExpress.XtraGrid.Views.Base.ScrollVisibility.Never
        Me.grdMaintItem.ViewCaption = "Maintenance Items"
        '
        'coltblMaintenanceItemID
        '
        Me.coltblMaintenanceItemID.FieldName = "tblMaintenanceItemID"
        Me.coltblMaintenanceItemID.Name = "coltblMaintenanceItemID"
        '
        'coltblMaintenanceItemMaintenanceID
        '
        Me.coltblMaintenanceItemMaintenanceID.FieldName = "tblMaintenanceItemMaintenanceID"
        Me.coltblMaintenanceItemMaintenanceID.Name = "coltblMaintenanceItemMaintenanceID"
        '
        'coltblMaintenanceItemName
        '
        Me.coltblMaintenanceItemName.Caption = "Item Name"
        Me.coltblMaintenanceItemName.FieldName = "tblMaintenanceItemName"
        Me.coltblMaintenanceItemName.MinWidth = 200
        Me.coltblMaintenanceItemName.Name = "coltblMaintenanceItemName"
        Me.coltblMaintenanceItemName.Visible = True
        Me.coltblMaintenanceItemName.VisibleIndex = 0
        Me.coltblMaintenanceItemName.Width = 200
        '
        'coltblMaintenanceItemSplit
        '
        Me.coltblMaintenanceItemSplit.Caption = "Total Split"
        Me.coltblMaintenanceItemSplit.FieldName = "tblMaintenanceItemSplit"
        Me.coltblMaintenanceItemSplit.MaxWidth = 100
        Me.coltblMaintenanceItemSplit.Name = "coltblMaintenanceItemSplit"
        Me.coltblMaintenanceItemSplit.ToolTip = "Use when offering monthly or quarterly payments. (For Monthly enter 12 - for Quar" & _
            "terly enter 4)"
        Me.coltblMaintenanceItemSplit.Visible = True
        Me.coltblMaintenanceItemSplit.VisibleIndex = 1
        Me.coltblMaintenanceItemSplit.Width = 100
        '
        'coltblMaintenanceItemPercent
        '
        Me.coltblMaintenanceItemPercent.Caption = "Total Percent"
        Me.coltblMaintenanceItemPercent.FieldName = "tblMaintenanceItemPercent"
        Me.coltblMaintenanceItemPercent.MaxWidth = 100
        Me.coltblMaintenanceItemPercent.Name = "coltblMaintenanceItemPercent"
        Me.coltblMaintenanceItemPercent.ToolTip = "Use when offering a percentage discount. (For a 10% discount enter 10)"
        Me.coltblMaintenanceItemPercent.Visible = True
        Me.coltblMaintenanceItemPercent.VisibleIndex = 2
        Me.coltblMaintenanceItemPercent.Width = 100
        '
        'coltblMaintenanceItemPackageID
        '
        Me.coltblMaintenanceItemPackageID.Caption = "Package"
        Me.coltblMaintenanceItemPackageID.ColumnEdit = Me.replkpMaintItemPackage
        Me.coltblMaintenanceItemPackageID.FieldName = "tblMaintenanceItemPackageID"
        Me.coltblMaintenanceItemPackageID.Name = "coltblMaintenanceItemPackageID"
        Me.coltblMaintenanceItemPackageID.Visible = True
        Me.coltblMaintenanceItemPackageID.VisibleIndex = 3
        Me.coltblMaintenanceItemPackageID.Width = 223
        '
        'replkpMaintItemPackage
        '
        Me.replkpMaintItemPackage.AutoHeight = False
        Me.replkpMaintItemPackage.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.replkpMaintItemPackage.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("tblPackageName", "Package Name", 95, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near)})
        Me.replkpMaintItemPackage.DataSource = Me.TblPackageBindingSource
        Me.replkpMaintItemPackage.DisplayMember = "tblPackageName"
        Me.replkpMaintItemPackage.Name = "replkpMaintItemPackage"
        Me.replkpMaintItemPackage.NullText = "Select a Package"
        Me.replkpMaintItemPackage.ValueMember = "tblPackageID"
        '
        'TblPackageBindingSource
        '
        Me.TblPackageBindingSource.DataMember = "tblPackage"
        Me.TblPackageBindingSource.DataSource = Me.CleanersmateDataSet
        '
        'CleanersmateDataSet
        '
        Me.CleanersmateDataSet.DataSetName = "cleanersmateDataSet"
        Me.CleanersmateDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TblMaintenanceGridControl
        '
        Me.TblMaintenanceGridControl.DataSource = Me.TblMaintenanceBindingSource
        Me.TblMaintenanceGridControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TblMaintenanceGridControl.EmbeddedNavigator.TextStringFormat = "{0} of {1}"
        GridLevelNode1.LevelTemplate = Me.grdMaintItem
        GridLevelNode1.RelationName = "tblMaintenance_tblMaintenanceItem"
        Me.TblMaintenanceGridControl.LevelTree.Nodes.AddRange(New DevExpress.XtraGrid.GridLevelNode() {GridLevelNode1})
        Me.TblMaintenanceGridControl.Location = New System.Drawing.Point(0, 0)
        Me.TblMaintenanceGridControl.MainView = Me.grdMaintenance
        Me.TblMaintenanceGridControl.Name = "TblMaintenanceGridControl"
        Me.TblMaintenanceGridControl.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.replkpMaintItemPackage})
        Me.TblMaintenanceGridControl.Size = New System.Drawing.Size(545, 410)
        Me.TblMaintenanceGridControl.TabIndex = 9
        Me.TblMaintenanceGridControl.ToolTipController = Me.ToolTipController1
        Me.TblMaintenanceGridControl.UseEmbeddedNavigator = True
        Me.TblMaintenanceGridControl.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grdMaintenance, Me.grdMaintItem})
        '
        'TblMaintenanceBindingSource
        '
        Me.TblMaintenanceBindingSource.DataMember = "tblMaintenance"
        Me.TblMaintenanceBindingSource.DataSource = Me.CleanersmateDataSet
        '
        'grdMaintenance
        '
        Me.grdMaintenance.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.coltblMaintenanceID, Me.coltblMaintenanceName, Me.coltblMaintenanceDefault, Me.coltblPackageTypeID1})
        Me.grdMaintenance.GridControl = Me.TblMaintenanceGridControl
        Me.grdMaintenance.Name = "grdMaintenance"
        Me.grdMaintenance.OptionsDetail.AllowExpandEmptyDetails = True
        Me.grdMaintenance.OptionsView.NewItemRowPosition = DevExpress.XtraGrid.Views.Grid.NewItemRowPosition.Top
        Me.grdMaintenance.OptionsView.ShowGroupPanel = False
        '
        'coltblMaintenanceID
        '
        Me.coltblMaintenanceID.FieldName = "tblMaintenanceID"
        Me.coltblMaintenanceID.Name = "coltblMaintenanceID"
        '
        'coltblMaintenanceName
        '
        Me.coltblMaintenanceName.Caption = "Maintenance Package Name"
        Me.coltblMaintenanceName.FieldName = "tblMaintenanceName"
        Me.coltblMaintenanceName.Name = "coltblMaintenanceName"
        Me.coltblMaintenanceName.Visible = True
        Me.coltblMaintenanceName.VisibleIndex = 0
        Me.coltblMaintenanceName.Width = 225
        '
        'coltblMaintenanceDefault
        '
        Me.coltblMaintenanceDefault.Caption = "Default"
        Me.coltblMaintenanceDefault.FieldName = "tblMaintenanceDefault"
        Me.coltblMaintenanceDefault.Name = "coltblMaintenanceDefault"
        Me.coltblMaintenanceDefault.ToolTip = "Default Maintenance Packages are selected automatically when creating new Quotes"
        Me.coltblMaintenanceDefault.Visible = True
        Me.coltblMaintenanceDefault.VisibleIndex = 1
        '
        'coltblPackageTypeID1
        '
        Me.coltblPackageTypeID1.FieldName = "tblPackageTypeID"
        Me.coltblPackageTypeID1.Name = "coltblPackageTypeID1"
        '
        'ToolTipController1
        '
        Me.ToolTipController1.Rounded = True
        Me.ToolTipController1.ShowBeak = True
        '
        'TblPackageTypeBindingSource
        '
        Me.TblPackageTypeBindingSource.DataMember = "tblPackageType"
        Me.TblPackageTypeBindingSource.DataSource = Me.CleanersmateDataSet
        '
        'TblPackageTypeTableAdapter
        '
        Me.TblPackageTypeTableAdapter.ClearBeforeFill = True
        '
        'TblPackageTypeGridControl
        '
        Me.TblPackageTypeGridControl.DataSource = Me.TblPackageTypeBindingSource
        Me.TblPackageTypeGridControl.EmbeddedNavigator.TextStringFormat = "{0} of {1}"
        Me.TblPackageTypeGridControl.Location = New System.Drawing.Point(12, 40)
        Me.TblPackageTypeGridControl.MainView = Me.grdPackageType
        Me.TblPackageTypeGridControl.Name = "TblPackageTypeGridControl"
        Me.TblPackageTypeGridControl.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.replkpFeatures})
        Me.TblPackageTypeGridControl.ShowOnlyPredefinedDetails = True
        Me.TblPackageTypeGridControl.Size = New System.Drawing.Size(386, 433)
        Me.TblPackageTypeGridControl.TabIndex = 1
        Me.TblPackageTypeGridControl.ToolTipController = Me.ToolTipController1
        Me.TblPackageTypeGridControl.UseEmbeddedNavigator = True
        Me.TblPackageTypeGridControl.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grdPackageType, Me.GridView2})
        '
        'grdPackageType
        '
        Me.grdPackageType.Appearance.Empty.BackColor = System.Drawing.Color.Honeydew
        Me.grdPackageType.Appearance.Empty.Options.UseBackColor = True
        Me.grdPackageType.Appearance.Row.BackColor = System.Drawing.Color.Honeydew
        Me.grdPackageType.Appearance.Row.Options.UseBackColor = True
        Me.grdPackageType.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colplPackageTypeID, Me.colplPackageTypeValue, Me.colplPackageTypeOrder, Me.colplPackageTypeFeaturesID, Me.colplPackageTypeDetailsLabel})
        Me.grdPackageType.GridControl = Me.TblPackageTypeGridControl
        Me.grdPackageType.Name = "grdPackageType"
        Me.grdPackageType.OptionsView.NewItemRowPosition = DevExpress.XtraGrid.Views.Grid.NewItemRowPosition.Top
        Me.grdPackageType.OptionsView.ShowGroupPanel = False
        '
        'colplPackageTypeID
        '
        Me.colplPackageTypeID.FieldName = "plPackageTypeID"
        Me.colplPackageTypeID.Name = "colplPackageTypeID"
        '
        'colplPackageTypeValue
        '
        Me.colplPackageTypeValue.Caption = "Package Name"
        Me.colplPackageTypeValue.FieldName = "plPackageTypeValue"
        Me.colplPackageTypeValue.Name = "colplPackageTypeValue"
        Me.colplPackageTypeValue.Visible = True
        Me.colplPackageTypeValue.VisibleIndex = 0
        Me.colplPackageTypeValue.Width = 126
        '
        'colplPackageTypeOrder
        '
        Me.colplPackageTypeOrder.Caption = "Order"
        Me.colplPackageTypeOrder.DisplayFormat.FormatString = "n"
        Me.colplPackageTypeOrder.FieldName = "plPackageTypeOrder"
        Me.colplPackageTypeOrder.Name = "colplPackageTypeOrder"
        Me.colplPackageTypeOrder.Visible = True
        Me.colplPackageTypeOrder.VisibleIndex = 1
        Me.colplPackageTypeOrder.Width = 50
        '
        'colplPackageTypeFeaturesID
        '
        Me.colplPackageTypeFeaturesID.Caption = "Feature"
        Me.colplPackageTypeFeaturesID.ColumnEdit = Me.replkpFeatures
        Me.colplPackageTypeFeaturesID.FieldName = "plPackageTypeFeaturesID"
        Me.colplPackageTypeFeaturesID.Name = "colplPackageTypeFeaturesID"
        Me.colplPackageTypeFeaturesID.Visible = True
        Me.colplPackageTypeFeaturesID.VisibleIndex = 2
        Me.colplPackageTypeFeaturesID.Width = 163
        '
        'replkpFeatures
        '
        Me.replkpFeatures.AutoHeight = False
        Me.replkpFeatures.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.replkpFeatures.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("plPackageFeaturesValue", "Features", 136, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near)})
        Me.replkpFeatures.DataSource = Me.SplPackageFeaturesBindingSource
        Me.replkpFeatures.DisplayMember = "plPackageFeaturesValue"
        Me.replkpFeatures.Name = "replkpFeatures"
        Me.replkpFeatures.NullText = "[Select a Feature]"
        Me.replkpFeatures.ValueMember = "plPackageFeaturesID"
        '
        'SplPackageFeaturesBindingSource
        '
        Me.SplPackageFeaturesBindingSource.DataMember = "splPackageFeatures"
        Me.SplPackageFeaturesBindingSource.DataSource = Me.CleanersmateDataSet
        '
        'colplPackageTypeDetailsLabel
        '
        Me.colplPackageTypeDetailsLabel.Caption = "Details Label"
        Me.colplPackageTypeDetailsLabel.FieldName = "plPackageTypeDetailsLabel"
        Me.colplPackageTypeDetailsLabel.Name = "colplPackageTypeDetailsLabel"
        Me.colplPackageTypeDetailsLabel.Visible = True
        Me.colplPackageTypeDetailsLabel.VisibleIndex = 3
        Me.colplPackageTypeDetailsLabel.Width = 165
        '
        'GridView2
        '
        Me.GridView2.GridControl = Me.TblPackageTypeGridControl
        Me.GridView2.Name = "GridView2"
        '
        'SplPackageFeaturesTableAdapter
        '
        Me.SplPackageFeaturesTableAdapter.ClearBeforeFill = True
        '
        'labelPackageType
        '
        Me.labelPackageType.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labelPackageType.ForeColor = System.Drawing.Color.DarkBlue
        Me.labelPackageType.Location = New System.Drawing.Point(8, 6)
        Me.labelPackageType.Name = "labelPackageType"
        Me.labelPackageType.Size = New System.Drawing.Size(416, 31)
        Me.labelPackageType.TabIndex = 2
        Me.labelPackageType.Text = "Package Types"
        '
        'TblPackageItemBindingSource
        '
        Me.TblPackageItemBindingSource.DataMember = "tblPackageItem"
        Me.TblPackageItemBindingSource.DataSource = Me.CleanersmateDataSet
        '
        'TblPackageItemTableAdapter
        '
        Me.TblPackageItemTableAdapter.ClearBeforeFill = True
        '
        'TblPackageItemGridControl
        '
        Me.TblPackageItemGridControl.DataSource = Me.TblPackageItemBindingSource
        Me.TblPackageItemGridControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TblPackageItemGridControl.EmbeddedNavigator.TextStringFormat = "{0} of {1}"
        Me.TblPackageItemGridControl.Location = New System.Drawing.Point(0, 0)
        Me.TblPackageItemGridControl.MainView = Me.grdPackageItem
        Me.TblPackageItemGridControl.Name = "TblPackageItemGridControl"
        Me.TblPackageItemGridControl.Size = New System.Drawing.Size(545, 410)
        Me.TblPackageItemGridControl.TabIndex = 2
        Me.TblPackageItemGridControl.ToolTipController = Me.ToolTipController1
        Me.TblPackageItemGridControl.UseEmbeddedNavigator = True
        Me.TblPackageItemGridControl.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grdPackageItem})
        '
        'grdPackageItem
        '
        Me.grdPackageItem.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colplPackageItemID, Me.colplPackageItemValue, Me.colplPackageItemAmt, Me.colplPackageItemOrder, Me.colplPackageItemTypeID, Me.colplPackageItemPlace, Me.colplPackageItemBase, Me.colplPackageItemBack, Me.colplPackageItemLength, Me.colplPackageItemWidth, Me.colplPackageItemStairs})
        Me.grdPackageItem.GridControl = Me.TblPackageItemGridControl
        Me.grdPackageItem.Name = "grdPackageItem"
        Me.grdPackageItem.OptionsView.NewItemRowPosition = DevExpress.XtraGrid.Views.Grid.NewItemRowPosition.Top
        Me.grdPackageItem.OptionsView.ShowGroupPanel = False
        '
        'colplPackageItemID
        '
        Me.colplPackageItemID.FieldName = "plPackageItemID"
        Me.colplPackageItemID.Name = "colplPackageItemID"
        '
        'colplPackageItemValue
        '
        Me.colplPackageItemValue.Caption = "Item Name"
        Me.colplPackageItemValue.FieldName = "plPackageItemValue"
        Me.colplPackageItemValue.Name = "colplPackageItemValue"
        Me.colplPackageItemValue.Visible = True
        Me.colplPackageItemValue.VisibleIndex = 0
        '
        'colplPackageItemAmt
        '
        Me.colplPackageItemAmt.Caption = "Price (per unit)"
        Me.colplPackageItemAmt.DisplayFormat.FormatString = "c"
        Me.colplPackageItemAmt.FieldName = "plPackageItemAmt"
        Me.colplPackageItemAmt.Name = "colplPackageItemAmt"
        Me.colplPackageItemAmt.ToolTip = "Item Unit Price will be added to Package unit price"
        Me.colplPackageItemAmt.Visible = True
        Me.colplPackageItemAmt.VisibleIndex = 2
        '
        'colplPackageItemOrder
        '
        Me.colplPackageItemOrder.Caption = "Order"
        Me.colplPackageItemOrder.DisplayFormat.FormatString = "n"
        Me.colplPackageItemOrder.FieldName = "plPackageItemOrder"
        Me.colplPackageItemOrder.MaxWidth = 50
        Me.colplPackageItemOrder.Name = "colplPackageItemOrder"
        Me.colplPackageItemOrder.Visible = True
        Me.colplPackageItemOrder.VisibleIndex = 1
        Me.colplPackageItemOrder.Width = 50
        '
        'colplPackageItemTypeID
        '
        Me.colplPackageItemTypeID.FieldName = "plPackageItemTypeID"
        Me.colplPackageItemTypeID.Name = "colplPackageItemTypeID"
        '
        'colplPackageItemPlace
        '
        Me.colplPackageItemPlace.Caption = "Places Unit Price"
        Me.colplPackageItemPlace.DisplayFormat.FormatString = "c"
        Me.colplPackageItemPlace.FieldName = "plPackageItemPlace"
        Me.colplPackageItemPlace.Name = "colplPackageItemPlace"
        Me.colplPackageItemPlace.ToolTip = "Places Unit Price will be added to Package unit price"
        '
        'colplPackageItemBase
        '
        Me.colplPackageItemBase.Caption = "Bases Unit Price"
        Me.colplPackageItemBase.DisplayFormat.FormatString = "c"
        Me.colplPackageItemBase.FieldName = "plPackageItemBase"
        Me.colplPackageItemBase.Name = "colplPackageItemBase"
        Me.colplPackageItemBase.ToolTip = "Bases Unit Price will be added to Package unit price"
        '
        'colplPackageItemBack
        '
        Me.colplPackageItemBack.Caption = "Backs Unit Price"
        Me.colplPackageItemBack.DisplayFormat.FormatString = "c"
        Me.colplPackageItemBack.FieldName = "plPackageItemBack"
        Me.colplPackageItemBack.Name = "colplPackageItemBack"
        Me.colplPackageItemBack.ToolTip = "Backs Unit Price will be added to Package unit price"
        '
        'colplPackageItemLength
        '
        Me.colplPackageItemLength.Caption = "Default Length"
        Me.colplPackageItemLength.FieldName = "plPackageItemLength"
        Me.colplPackageItemLength.Name = "colplPackageItemLength"
        Me.colplPackageItemLength.ToolTip = "Normally used to enter a default area for stair cleaning"
        Me.colplPackageItemLength.Visible = True
        Me.colplPackageItemLength.VisibleIndex = 3
        '
        'colplPackageItemWidth
        '
        Me.colplPackageItemWidth.Caption = "Default Width"
        Me.colplPackageItemWidth.FieldName = "plPackageItemWidth"
        Me.colplPackageItemWidth.Name = "colplPackageItemWidth"
        Me.colplPackageItemWidth.ToolTip = "Normally used to enter a default are for stair cleaning"
        Me.colplPackageItemWidth.Visible = True
        Me.colplPackageItemWidth.VisibleIndex = 4
        '
        'colplPackageItemStairs
        '
        Me.colplPackageItemStairs.Caption = "Is Stairs"
        Me.colplPackageItemStairs.FieldName = "plPackageItemStairs"
        Me.colplPackageItemStairs.Name = "colplPackageItemStairs"
        Me.colplPackageItemStairs.ToolTip = "If this item relates to stairs tick this box to use the number of steps calculati" & _
            "on in the quote form."
        Me.colplPackageItemStairs.Visible = True
        Me.colplPackageItemStairs.VisibleIndex = 5
        '
        'TblPackageLocationBindingSource
        '
        Me.TblPackageLocationBindingSource.DataMember = "tblPackageLocation"
        Me.TblPackageLocationBindingSource.DataSource = Me.CleanersmateDataSet
        '
        'TblPackageLocationTableAdapter
        '
        Me.TblPackageLocationTableAdapter.ClearBeforeFill = True
        '
        'TblPackageLocationGridControl
        '
        Me.TblPackageLocationGridControl.DataSource = Me.TblPackageLocationBindingSource
        Me.TblPackageLocationGridControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TblPackageLocationGridControl.EmbeddedNavigator.TextStringFormat = "{0} of {1}"
        Me.TblPackageLocationGridControl.Location = New System.Drawing.Point(0, 0)
        Me.TblPackageLocationGridControl.MainView = Me.grdPackageLocation
        Me.TblPackageLocationGridControl.Name = "TblPackageLocationGridControl"
        Me.TblPackageLocationGridControl.Size = New System.Drawing.Size(545, 410)
        Me.TblPackageLocationGridControl.TabIndex = 3
        Me.TblPackageLocationGridControl.ToolTipController = Me.ToolTipController1
        Me.TblPackageLocationGridControl.UseEmbeddedNavigator = True
        Me.TblPackageLocationGridControl.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grdPackageLocation})
        '
        'grdPackageLocation
        '
        Me.grdPackageLocation.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colplPackageLocationID, Me.colplPackageLocationValue, Me.colplPackageLocationOrder, Me.colplPackageLocationTypeID, Me.colplPackageLocationPcnt})
        Me.grdPackageLocation.GridControl = Me.TblPackageLocationGridControl
        Me.grdPackageLocation.Name = "grdPackageLocation"
        Me.grdPackageLocation.OptionsView.NewItemRowPosition = DevExpress.XtraGrid.Views.Grid.NewItemRowPosition.Top
        Me.grdPackageLocation.OptionsView.ShowGroupPanel = False
        '
        'colplPackageLocationID
        '
        Me.colplPackageLocationID.FieldName = "plPackageLocationID"
        Me.colplPackageLocationID.Name = "colplPackageLocationID"
        '
        'colplPackageLocationValue
        '
        Me.colplPackageLocationValue.Caption = "Location"
        Me.colplPackageLocationValue.FieldName = "plPackageLocationValue"
        Me.colplPackageLocationValue.Name = "colplPackageLocationValue"
        Me.colplPackageLocationValue.Visible = True
        Me.colplPackageLocationValue.VisibleIndex = 0
        '
        'colplPackageLocationOrder
        '
        Me.colplPackageLocationOrder.Caption = "Order"
        Me.colplPackageLocationOrder.DisplayFormat.FormatString = "n"
        Me.colplPackageLocationOrder.FieldName = "plPackageLocationOrder"
        Me.colplPackageLocationOrder.MaxWidth = 50
        Me.colplPackageLocationOrder.Name = "colplPackageLocationOrder"
        Me.colplPackageLocationOrder.Visible = True
        Me.colplPackageLocationOrder.VisibleIndex = 1
        Me.colplPackageLocationOrder.Width = 50
        '
        'colplPackageLocationTypeID
        '
        Me.colplPackageLocationTypeID.FieldName = "plPackageLocationTypeID"
        Me.colplPackageLocationTypeID.Name = "colplPackageLocationTypeID"
        '
        'colplPackageLocationPcnt
        '
        Me.colplPackageLocationPcnt.Caption = "Percentage Increase"
        Me.colplPackageLocationPcnt.FieldName = "plPackageLocationPcnt"
        Me.colplPackageLocationPcnt.Name = "colplPackageLocationPcnt"
        Me.colplPackageLocationPcnt.ToolTip = "The percentage will be added to the Item Price"
        '
        'TblPackageTableAdapter
        '
        Me.TblPackageTableAdapter.ClearBeforeFill = True
        '
        'TblPackageGridControl
        '
        Me.TblPackageGridControl.DataSource = Me.TblPackageBindingSource
        Me.TblPackageGridControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TblPackageGridControl.EmbeddedNavigator.TextStringFormat = "{0} of {1}"
        Me.TblPackageGridControl.Location = New System.Drawing.Point(0, 0)
        Me.TblPackageGridControl.MainView = Me.grdPackages
        Me.TblPackageGridControl.Name = "TblPackageGridControl"
        Me.TblPackageGridControl.Size = New System.Drawing.Size(545, 410)
        Me.TblPackageGridControl.TabIndex = 7
        Me.TblPackageGridControl.ToolTipController = Me.ToolTipController1
        Me.TblPackageGridControl.UseEmbeddedNavigator = True
        Me.TblPackageGridControl.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grdPackages})
        '
        'grdPackages
        '
        Me.grdPackages.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.coltblPackageID, Me.coltblPackageName, Me.coltblPackageAmt, Me.coltblPackageOrder, Me.coltblPackageDefault, Me.coltblPackageTypeID})
        Me.grdPackages.GridControl = Me.TblPackageGridControl
        Me.grdPackages.Name = "grdPackages"
        Me.grdPackages.OptionsView.NewItemRowPosition = DevExpress.XtraGrid.Views.Grid.NewItemRowPosition.Top
        Me.grdPackages.OptionsView.ShowGroupPanel = False
        '
        'coltblPackageID
        '
        Me.coltblPackageID.FieldName = "tblPackageID"
        Me.coltblPackageID.Name = "coltblPackageID"
        '
        'coltblPackageName
        '
        Me.coltblPackageName.Caption = "Name"
        Me.coltblPackageName.FieldName = "tblPackageName"
        Me.coltblPackageName.MinWidth = 50
        Me.coltblPackageName.Name = "coltblPackageName"
        Me.coltblPackageName.Visible = True
        Me.coltblPackageName.VisibleIndex = 0
        Me.coltblPackageName.Width = 100
        '
        'coltblPackageAmt
        '
        Me.coltblPackageAmt.AppearanceHeader.Options.UseTextOptions = True
        Me.coltblPackageAmt.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.coltblPackageAmt.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coltblPackageAmt.Caption = "Percentage Increase"
        Me.coltblPackageAmt.FieldName = "tblPackageAmt"
        Me.coltblPackageAmt.MaxWidth = 80
        Me.coltblPackageAmt.Name = "coltblPackageAmt"
        Me.coltblPackageAmt.ToolTip = "The percentage will be added to Item Unit Price"
        Me.coltblPackageAmt.Visible = True
        Me.coltblPackageAmt.VisibleIndex = 1
        Me.coltblPackageAmt.Width = 80
        '
        'coltblPackageOrder
        '
        Me.coltblPackageOrder.Caption = "Order"
        Me.coltblPackageOrder.DisplayFormat.FormatString = "n"
        Me.coltblPackageOrder.FieldName = "tblPackageOrder"
        Me.coltblPackageOrder.MaxWidth = 50
        Me.coltblPackageOrder.MinWidth = 50
        Me.coltblPackageOrder.Name = "coltblPackageOrder"
        Me.coltblPackageOrder.Visible = True
        Me.coltblPackageOrder.VisibleIndex = 2
        Me.coltblPackageOrder.Width = 50
        '
        'coltblPackageDefault
        '
        Me.coltblPackageDefault.Caption = "Default"
        Me.coltblPackageDefault.FieldName = "tblPackageDefault"
        Me.coltblPackageDefault.Name = "coltblPackageDefault"
        Me.coltblPackageDefault.ToolTip = "Default Packages are selected automatically when creating new Quotes"
        Me.coltblPackageDefault.Visible = True
        Me.coltblPackageDefault.VisibleIndex = 3
        '
        'coltblPackageTypeID
        '
        Me.coltblPackageTypeID.FieldName = "tblPackageTypeID"
        Me.coltblPackageTypeID.Name = "coltblPackageTypeID"
        '
        'labelInstructions
        '
        Me.labelInstructions.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labelInstructions.ForeColor = System.Drawing.Color.DarkBlue
        Me.labelInstructions.Location = New System.Drawing.Point(155, 9)
        Me.labelInstructions.Name = "labelInstructions"
        Me.labelInstructions.Size = New System.Drawing.Size(590, 20)
        Me.labelInstructions.TabIndex = 8
        Me.labelInstructions.Text = "(Select a package on the left to edit all options for that package in the tabs on" & _
            " the right)"
        '
        'TblMaintenanceTableAdapter
        '
        Me.TblMaintenanceTableAdapter.ClearBeforeFill = True
        '
        'TblBulkDiscountBindingSource
        '
        Me.TblBulkDiscountBindingSource.DataMember = "tblBulkDiscount"
        Me.TblBulkDiscountBindingSource.DataSource = Me.CleanersmateDataSet
        '
        'TblBulkDiscountTableAdapter
        '
        Me.TblBulkDiscountTableAdapter.ClearBeforeFill = True
        '
        'TblBulkDiscountGridControl
        '
        Me.TblBulkDiscountGridControl.DataSource = Me.TblBulkDiscountBindingSource
        Me.TblBulkDiscountGridControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TblBulkDiscountGridControl.EmbeddedNavigator.TextStringFormat = "{0} of {1}"
        Me.TblBulkDiscountGridControl.Location = New System.Drawing.Point(0, 0)
        Me.TblBulkDiscountGridControl.MainView = Me.grdBulkDiscounts
        Me.TblBulkDiscountGridControl.Name = "TblBulkDiscountGridControl"
        Me.TblBulkDiscountGridControl.Size = New System.Drawing.Size(545, 410)
        Me.TblBulkDiscountGridControl.TabIndex = 10
        Me.TblBulkDiscountGridControl.ToolTipController = Me.ToolTipController1
        Me.TblBulkDiscountGridControl.UseEmbeddedNavigator = True
        Me.TblBulkDiscountGridControl.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grdBulkDiscounts})
        '
        'grdBulkDiscounts
        '
        Me.grdBulkDiscounts.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.coltblBulkDiscountID, Me.coltblBulkDiscountName, Me.coltblBulkDiscountMore, Me.coltblBulkDiscountLess, Me.coltblBulkDiscountAmt, Me.coltblBulkDiscountTypeID, Me.coltblBulkDiscountArchive})
        Me.grdBulkDiscounts.GridControl = Me.TblBulkDiscountGridControl
        Me.grdBulkDiscounts.Name = "grdBulkDiscounts"
        Me.grdBulkDiscounts.OptionsView.NewItemRowPosition = DevExpress.XtraGrid.Views.Grid.NewItemRowPosition.Top
        Me.grdBulkDiscounts.OptionsView.ShowGroupPanel = False
        '
        'coltblBulkDiscountID
        '
        Me.coltblBulkDiscountID.FieldName = "tblBulkDiscountID"
        Me.coltblBulkDiscountID.Name = "coltblBulkDiscountID"
        '
        'coltblBulkDiscountName
        '
        Me.coltblBulkDiscountName.Caption = "Discount Name"
        Me.coltblBulkDiscountName.FieldName = "tblBulkDiscountName"
        Me.coltblBulkDiscountName.Name = "coltblBulkDiscountName"
        Me.coltblBulkDiscountName.Visible = True
        Me.coltblBulkDiscountName.VisibleIndex = 0
        Me.coltblBulkDiscountName.Width = 86
        '
        'coltblBulkDiscountMore
        '
        Me.coltblBulkDiscountMore.Caption = "More Than"
        Me.coltblBulkDiscountMore.FieldName = "tblBulkDiscountMore"
        Me.coltblBulkDiscountMore.MaxWidth = 70
        Me.coltblBulkDiscountMore.MinWidth = 65
        Me.coltblBulkDiscountMore.Name = "coltblBulkDiscountMore"
        Me.coltblBulkDiscountMore.ToolTip = "Total Area that discount must be greater than or equal to."
        Me.coltblBulkDiscountMore.Visible = True
        Me.coltblBulkDiscountMore.VisibleIndex = 1
        Me.coltblBulkDiscountMore.Width = 69
        '
        'coltblBulkDiscountLess
        '
        Me.coltblBulkDiscountLess.Caption = "Less Than"
        Me.coltblBulkDiscountLess.FieldName = "tblBulkDiscountLess"
        Me.coltblBulkDiscountLess.MaxWidth = 70
        Me.coltblBulkDiscountLess.MinWidth = 65
        Me.coltblBulkDiscountLess.Name = "coltblBulkDiscountLess"
        Me.coltblBulkDiscountLess.ToolTip = "Total Area that discount must be less than."
        Me.coltblBulkDiscountLess.Visible = True
        Me.coltblBulkDiscountLess.VisibleIndex = 2
        Me.coltblBulkDiscountLess.Width = 65
        '
        'coltblBulkDiscountAmt
        '
        Me.coltblBulkDiscountAmt.Caption = "Amount"
        Me.coltblBulkDiscountAmt.DisplayFormat.FormatString = "c"
        Me.coltblBulkDiscountAmt.FieldName = "tblBulkDiscountAmt"
        Me.coltblBulkDiscountAmt.MaxWidth = 50
        Me.coltblBulkDiscountAmt.Name = "coltblBulkDiscountAmt"
        Me.coltblBulkDiscountAmt.ToolTip = "Discount percentage (as number)"
        Me.coltblBulkDiscountAmt.Visible = True
        Me.coltblBulkDiscountAmt.VisibleIndex = 3
        Me.coltblBulkDiscountAmt.Width = 50
        '
        'coltblBulkDiscountTypeID
        '
        Me.coltblBulkDiscountTypeID.FieldName = "tblBulkDiscountTypeID"
        Me.coltblBulkDiscountTypeID.Name = "coltblBulkDiscountTypeID"
        '
        'coltblBulkDiscountArchive
        '
        Me.coltblBulkDiscountArchive.Caption = "Archive"
        Me.coltblBulkDiscountArchive.FieldName = "tblBulkDiscountArchive"
        Me.coltblBulkDiscountArchive.MaxWidth = 50
        Me.coltblBulkDiscountArchive.Name = "coltblBulkDiscountArchive"
        Me.coltblBulkDiscountArchive.ToolTip = "Use to archive a Bulk Discount"
        Me.coltblBulkDiscountArchive.Visible = True
        Me.coltblBulkDiscountArchive.VisibleIndex = 4
        Me.coltblBulkDiscountArchive.Width = 50
        '
        'TblMaintenanceItemTableAdapter
        '
        Me.TblMaintenanceItemTableAdapter.ClearBeforeFill = True
        '
        'btnCancel
        '
        Me.btnCancel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancel.Image = CType(resources.GetObject("btnCancel.Image"), System.Drawing.Image)
        Me.btnCancel.Location = New System.Drawing.Point(867, 482)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.btnCancel.Size = New System.Drawing.Size(83, 27)
        Me.btnCancel.TabIndex = 14
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'btnSave
        '
        Me.btnSave.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSave.Image = CType(resources.GetObject("btnSave.Image"), System.Drawing.Image)
        Me.btnSave.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnSave.Location = New System.Drawing.Point(770, 482)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.btnSave.Size = New System.Drawing.Size(91, 27)
        Me.btnSave.TabIndex = 13
        Me.btnSave.Text = "Save"
        Me.btnSave.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnSave.UseVisualStyleBackColor = True
        '
        'PackageTabControl
        '
        Me.PackageTabControl.Location = New System.Drawing.Point(404, 40)
        Me.PackageTabControl.Name = "PackageTabControl"
        Me.PackageTabControl.SelectedTabPage = Me.tabPackageItems
        Me.PackageTabControl.Size = New System.Drawing.Size(551, 436)
        Me.PackageTabControl.TabIndex = 15
        Me.PackageTabControl.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tabPackageItems, Me.tabPackageLocation, Me.tabPackageNames, Me.tabBulkDiscounts, Me.tabMaintenance})
        '
        'tabPackageItems
        '
        Me.tabPackageItems.Controls.Add(Me.TblPackageItemGridControl)
        Me.tabPackageItems.Name = "tabPackageItems"
        Me.tabPackageItems.Size = New System.Drawing.Size(545, 410)
        Me.tabPackageItems.Text = "Items/Price"
        '
        'tabPackageLocation
        '
        Me.tabPackageLocation.Controls.Add(Me.TblPackageLocationGridControl)
        Me.tabPackageLocation.Name = "tabPackageLocation"
        Me.tabPackageLocation.Size = New System.Drawing.Size(545, 410)
        Me.tabPackageLocation.Text = "Description"
        '
        'tabPackageNames
        '
        Me.tabPackageNames.Controls.Add(Me.TblPackageGridControl)
        Me.tabPackageNames.Name = "tabPackageNames"
        Me.tabPackageNames.Size = New System.Drawing.Size(545, 410)
        Me.tabPackageNames.Text = "Package Names"
        '
        'tabBulkDiscounts
        '
        Me.tabBulkDiscounts.Controls.Add(Me.TblBulkDiscountGridControl)
        Me.tabBulkDiscounts.Name = "tabBulkDiscounts"
        Me.tabBulkDiscounts.Size = New System.Drawing.Size(545, 410)
        Me.tabBulkDiscounts.Text = "Bulk Discounts"
        '
        'tabMaintenance
        '
        Me.tabMaintenance.Controls.Add(Me.TblMaintenanceGridControl)
        Me.tabMaintenance.Name = "tabMaintenance"
        Me.tabMaintenance.Size = New System.Drawing.Size(545, 410)
        Me.tabMaintenance.Text = "Maintenance Packages"
        '
        'TblSettingsBindingSource
        '
        Me.TblSettingsBindingSource.DataMember = "tblSettings"
        Me.TblSettingsBindingSource.DataSource = Me.CleanersmateDataSet
        '
        'TblSettingsTableAdapter
        '
        Me.TblSettingsTableAdapter.ClearBeforeFill = True
        '
        'TblSetQuoHideDimensionsLabel
        '
        TblSetQuoHideDimensionsLabel.AutoSize = True
        TblSetQuoHideDimensionsLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TblSetQuoHideDimensionsLabel.Location = New System.Drawing.Point(24, 17)
        TblSetQuoHideDimensionsLabel.Name = "TblSetQuoHideDimensionsLabel"
        TblSetQuoHideDimensionsLabel.Size = New System.Drawing.Size(153, 13)
        TblSetQuoHideDimensionsLabel.TabIndex = 15
        TblSetQuoHideDimensionsLabel.Text = "Hide Dimensions on Print:"
        '
        'TblSetQuoHideDimensionsCheckEdit
        '
        Me.TblSetQuoHideDimensionsCheckEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.TblSettingsBindingSource, "tblSetQuoHideDimensions", True))
        Me.TblSetQuoHideDimensionsCheckEdit.Location = New System.Drawing.Point(183, 14)
        Me.TblSetQuoHideDimensionsCheckEdit.Name = "TblSetQuoHideDimensionsCheckEdit"
        Me.TblSetQuoHideDimensionsCheckEdit.Properties.Caption = ""
        Me.TblSetQuoHideDimensionsCheckEdit.Size = New System.Drawing.Size(67, 19)
        Me.TblSetQuoHideDimensionsCheckEdit.TabIndex = 16
        '
        'grpBxDimensions
        '
        Me.grpBxDimensions.Controls.Add(TblSetQuoHideDimensionsLabel)
        Me.grpBxDimensions.Controls.Add(Me.TblSetQuoHideDimensionsCheckEdit)
        Me.grpBxDimensions.Location = New System.Drawing.Point(10, 479)
        Me.grpBxDimensions.Name = "grpBxDimensions"
        Me.grpBxDimensions.Size = New System.Drawing.Size(387, 42)
        Me.grpBxDimensions.TabIndex = 17
        Me.grpBxDimensions.TabStop = False
        '
        'frmQuoteMasterSetup
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(975, 529)
        Me.Controls.Add(Me.grpBxDimensions)
        Me.Controls.Add(Me.PackageTabControl)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.labelInstructions)
        Me.Controls.Add(Me.labelPackageType)
        Me.Controls.Add(Me.TblPackageTypeGridControl)
        Me.Name = "frmQuoteMasterSetup"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Quote Master Setup"
        CType(Me.grdMaintItem, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.replkpMaintItemPackage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblPackageBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CleanersmateDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblMaintenanceGridControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblMaintenanceBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdMaintenance, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblPackageTypeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblPackageTypeGridControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdPackageType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.replkpFeatures, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SplPackageFeaturesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblPackageItemBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblPackageItemGridControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdPackageItem, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblPackageLocationBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblPackageLocationGridControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdPackageLocation, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblPackageGridControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdPackages, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblBulkDiscountBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblBulkDiscountGridControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdBulkDiscounts, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PackageTabControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PackageTabControl.ResumeLayout(False)
        Me.tabPackageItems.ResumeLayout(False)
        Me.tabPackageLocation.ResumeLayout(False)
        Me.tabPackageNames.ResumeLayout(False)
        Me.tabBulkDiscounts.ResumeLayout(False)
        Me.tabMaintenance.ResumeLayout(False)
        CType(Me.TblSettingsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblSetQuoHideDimensionsCheckEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpBxDimensions.ResumeLayout(False)
        Me.grpBxDimensions.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents CleanersmateDataSet As CleanersMate.cleanersmateDataSet
    Friend WithEvents TblPackageTypeBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblPackageTypeTableAdapter As CleanersMate.cleanersmateDataSetTableAdapters.tblPackageTypeTableAdapter
    Friend WithEvents TblPackageTypeGridControl As DevExpress.XtraGrid.GridControl
    Friend WithEvents grdPackageType As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colplPackageTypeID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colplPackageTypeValue As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colplPackageTypeOrder As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colplPackageTypeFeaturesID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colplPackageTypeDetailsLabel As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents replkpFeatures As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents SplPackageFeaturesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SplPackageFeaturesTableAdapter As CleanersMate.cleanersmateDataSetTableAdapters.splPackageFeaturesTableAdapter
    Friend WithEvents labelPackageType As System.Windows.Forms.Label
    Friend WithEvents TblPackageItemBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblPackageItemTableAdapter As CleanersMate.cleanersmateDataSetTableAdapters.tblPackageItemTableAdapter
    Friend WithEvents TblPackageItemGridControl As DevExpress.XtraGrid.GridControl
    Friend WithEvents grdPackageItem As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colplPackageItemID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colplPackageItemValue As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colplPackageItemOrder As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colplPackageItemTypeID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents TblPackageLocationBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblPackageLocationTableAdapter As CleanersMate.cleanersmateDataSetTableAdapters.tblPackageLocationTableAdapter
    Friend WithEvents TblPackageLocationGridControl As DevExpress.XtraGrid.GridControl
    Friend WithEvents grdPackageLocation As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colplPackageLocationID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colplPackageLocationValue As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colplPackageLocationOrder As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colplPackageLocationTypeID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents TblPackageBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblPackageTableAdapter As CleanersMate.cleanersmateDataSetTableAdapters.tblPackageTableAdapter
    Friend WithEvents TblPackageGridControl As DevExpress.XtraGrid.GridControl
    Friend WithEvents grdPackages As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents coltblPackageID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coltblPackageName As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coltblPackageAmt As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coltblPackageOrder As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coltblPackageTypeID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents labelInstructions As System.Windows.Forms.Label
    Friend WithEvents TblMaintenanceBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblMaintenanceTableAdapter As CleanersMate.cleanersmateDataSetTableAdapters.tblMaintenanceTableAdapter
    Friend WithEvents TblMaintenanceGridControl As DevExpress.XtraGrid.GridControl
    Friend WithEvents grdMaintenance As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents coltblMaintenanceID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coltblMaintenanceName As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coltblPackageTypeID1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents replkpMaintItemPackage As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents TblBulkDiscountBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblBulkDiscountTableAdapter As CleanersMate.cleanersmateDataSetTableAdapters.tblBulkDiscountTableAdapter
    Friend WithEvents TblBulkDiscountGridControl As DevExpress.XtraGrid.GridControl
    Friend WithEvents grdBulkDiscounts As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents coltblBulkDiscountID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coltblBulkDiscountName As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coltblBulkDiscountMore As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coltblBulkDiscountLess As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coltblBulkDiscountAmt As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coltblBulkDiscountTypeID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coltblBulkDiscountArchive As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents TblMaintenanceItemTableAdapter As CleanersMate.cleanersmateDataSetTableAdapters.tblMaintenanceItemTableAdapter
    Friend WithEvents grdMaintItem As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents coltblMaintenanceItemID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coltblMaintenanceItemMaintenanceID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coltblMaintenanceItemName As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coltblMaintenanceItemSplit As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coltblMaintenanceItemPercent As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coltblMaintenanceItemPackageID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ToolTipController1 As DevExpress.Utils.ToolTipController
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents coltblPackageDefault As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coltblMaintenanceDefault As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colplPackageItemAmt As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colplPackageLocationPcnt As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents PackageTabControl As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents tabPackageNames As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tabPackageItems As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tabBulkDiscounts As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tabPackageLocation As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tabMaintenance As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents colplPackageItemPlace As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colplPackageItemBase As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colplPackageItemBack As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colplPackageItemLength As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colplPackageItemWidth As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colplPackageItemStairs As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents TblSettingsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblSettingsTableAdapter As CleanersMate.cleanersmateDataSetTableAdapters.tblSettingsTableAdapter
    Friend WithEvents TblSetQuoHideDimensionsCheckEdit As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents grpBxDimensions As System.Windows.Forms.GroupBox
End Class
