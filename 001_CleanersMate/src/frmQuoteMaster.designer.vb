Partial Class frmQuoteMaster
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmQuoteMaster))
        Dim QuoClientIDLabel As System.Windows.Forms.Label
        Dim InvInvoiceCreated_dtLabel As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim QuoQuoteIDLabel As System.Windows.Forms.Label
        Me.spltMain = New DevExpress.XtraEditors.SplitContainerControl
        Me.grdQuotes = New CleanersMate.MyXtraGrid.MyGridControl
        Me.TblQuoteItemBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CleanersmateDataSet = New CleanersMate.cleanersmateDataSet
        Me.grdvwQuoteLines = New CleanersMate.MyXtraBandedGrid.MyBandedGridView
        Me.bndHide = New DevExpress.XtraGrid.Views.BandedGrid.GridBand
        Me.colqitHidePrint = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.repChkHide = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
        Me.bndData = New DevExpress.XtraGrid.Views.BandedGrid.GridBand
        Me.colqitQuoteID = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.colqitPackageLocationID = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.repLkpLocation = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
        Me.TblPackageLocationBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.colqitLocation = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.repCboLocation = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox
        Me.colqitPackageItemID = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.repLkpItem = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
        Me.TblPackageItemBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.colqitNotes = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.bndRect = New DevExpress.XtraGrid.Views.BandedGrid.GridBand
        Me.colqitLength = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.colqitWidth = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.colRectArea = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.bndSubtract = New DevExpress.XtraGrid.Views.BandedGrid.GridBand
        Me.colqitSubType = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.repCboSubReason = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox
        Me.colqitSubLength = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.colqitSubWidth = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.bndCirc = New DevExpress.XtraGrid.Views.BandedGrid.GridBand
        Me.colqitDiameter = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.colCircArea = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.bndSteps = New DevExpress.XtraGrid.Views.BandedGrid.GridBand
        Me.colqitSteps = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.bndFurniture = New DevExpress.XtraGrid.Views.BandedGrid.GridBand
        Me.colqitPlaces = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.colqitSeats = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.colqitBacks = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.bndArea = New DevExpress.XtraGrid.Views.BandedGrid.GridBand
        Me.colTotalArea = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.bndPackages = New DevExpress.XtraGrid.Views.BandedGrid.GridBand
        Me.bndTest = New DevExpress.XtraGrid.Views.BandedGrid.GridBand
        Me.colStairs = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.colItemPrice = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.colLocationPcnt = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.colqitItemID = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.colPlacesPrice = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.colBacksPrice = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.colBasesPrice = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.pnlHeader = New DevExpress.XtraEditors.PanelControl
        Me.btnShowSubtractions = New DevExpress.XtraEditors.SimpleButton
        Me.grpNotes = New System.Windows.Forms.GroupBox
        Me.QuoQuoteNotesRichTextBox = New System.Windows.Forms.RichTextBox
        Me.TblQuoteBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.btnDeleteRow = New DevExpress.XtraEditors.SimpleButton
        Me.InvInvoiceIDLabel = New System.Windows.Forms.Label
        Me.QuoQuoteNumberTextBox = New System.Windows.Forms.TextBox
        Me.QuoQuoteIDTextBox = New System.Windows.Forms.TextBox
        Me.quoQuoteJobDate = New ProjectMentor.Windows.Controls.NullDateTimePicker
        Me.quoQuoteCreatedDate = New ProjectMentor.Windows.Controls.NullDateTimePicker
        Me.QuoClientIDTextBox = New System.Windows.Forms.TextBox
        Me.lblHeader = New System.Windows.Forms.Label
        Me.grpInvoiceClient = New System.Windows.Forms.GroupBox
        Me.imgHelpGoTo = New System.Windows.Forms.PictureBox
        Me.imgRefresh = New System.Windows.Forms.PictureBox
        Me.rtxtClient = New System.Windows.Forms.RichTextBox
        Me.InvSeqQuoTextBox = New System.Windows.Forms.TextBox
        Me.QuoSeqQuoTextBox = New System.Windows.Forms.TextBox
        Me.InvSeqInvTextBox = New System.Windows.Forms.TextBox
        Me.QuoTypeIDTextBox = New System.Windows.Forms.TextBox
        Me.QuoPackagesTextBox = New System.Windows.Forms.TextBox
        Me.QuoBulkDiscountsTextBox = New System.Windows.Forms.TextBox
        Me.QuoMaintPlansTextBox = New System.Windows.Forms.TextBox
        Me.btnHideRows = New DevExpress.XtraEditors.SimpleButton
        Me.chkHideDimensions = New System.Windows.Forms.CheckBox
        Me.lblPackages = New System.Windows.Forms.Label
        Me.chkdPackages = New DevExpress.XtraEditors.CheckedListBoxControl
        Me.TblPackageBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.lblMaintPlans = New System.Windows.Forms.Label
        Me.chkdMaintenancePlans = New DevExpress.XtraEditors.CheckedListBoxControl
        Me.TblMaintenanceBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.pnlButtons = New System.Windows.Forms.Panel
        Me.btnPrint = New System.Windows.Forms.Button
        Me.btnCancel = New System.Windows.Forms.Button
        Me.btnSave = New System.Windows.Forms.Button
        Me.PlSubtractionReasonBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TblQuoteItemTableAdapter = New CleanersMate.cleanersmateDataSetTableAdapters.tblQuoteItemTableAdapter
        Me.TblQuoteTableAdapter = New CleanersMate.cleanersmateDataSetTableAdapters.tblQuoteTableAdapter
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.TblPackageLocationTableAdapter = New CleanersMate.cleanersmateDataSetTableAdapters.tblPackageLocationTableAdapter
        Me.TblPackageItemTableAdapter = New CleanersMate.cleanersmateDataSetTableAdapters.tblPackageItemTableAdapter
        Me.TblMaintenanceTableAdapter = New CleanersMate.cleanersmateDataSetTableAdapters.tblMaintenanceTableAdapter
        Me.TblPackageTableAdapter = New CleanersMate.cleanersmateDataSetTableAdapters.tblPackageTableAdapter
        Me.PlSubtractionReasonTableAdapter = New CleanersMate.cleanersmateDataSetTableAdapters.plSubtractionReasonTableAdapter
        QuoClientIDLabel = New System.Windows.Forms.Label
        InvInvoiceCreated_dtLabel = New System.Windows.Forms.Label
        Label1 = New System.Windows.Forms.Label
        QuoQuoteIDLabel = New System.Windows.Forms.Label
        CType(Me.spltMain, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.spltMain.SuspendLayout()
        CType(Me.grdQuotes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblQuoteItemBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CleanersmateDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdvwQuoteLines, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.repChkHide, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.repLkpLocation, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblPackageLocationBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.repCboLocation, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.repLkpItem, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblPackageItemBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.repCboSubReason, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pnlHeader, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlHeader.SuspendLayout()
        Me.grpNotes.SuspendLayout()
        CType(Me.TblQuoteBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpInvoiceClient.SuspendLayout()
        CType(Me.imgHelpGoTo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgRefresh, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkdPackages, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblPackageBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkdMaintenancePlans, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblMaintenanceBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlButtons.SuspendLayout()
        CType(Me.PlSubtractionReasonBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'QuoClientIDLabel
        '
        QuoClientIDLabel.AutoSize = True
        QuoClientIDLabel.Location = New System.Drawing.Point(311, 14)
        QuoClientIDLabel.Name = "QuoClientIDLabel"
        QuoClientIDLabel.Size = New System.Drawing.Size(71, 13)
        QuoClientIDLabel.TabIndex = 48
        QuoClientIDLabel.Text = "quo Client ID:"
        QuoClientIDLabel.Visible = False
        '
        'InvInvoiceCreated_dtLabel
        '
        InvInvoiceCreated_dtLabel.AutoSize = True
        InvInvoiceCreated_dtLabel.Location = New System.Drawing.Point(621, 112)
        InvInvoiceCreated_dtLabel.Name = "InvInvoiceCreated_dtLabel"
        InvInvoiceCreated_dtLabel.Size = New System.Drawing.Size(47, 13)
        InvInvoiceCreated_dtLabel.TabIndex = 51
        InvInvoiceCreated_dtLabel.Text = "Created:"
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Location = New System.Drawing.Point(621, 138)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(53, 13)
        Label1.TabIndex = 53
        Label1.Text = "Job Date:"
        '
        'QuoQuoteIDLabel
        '
        QuoQuoteIDLabel.AutoSize = True
        QuoQuoteIDLabel.Location = New System.Drawing.Point(308, 33)
        QuoQuoteIDLabel.Name = "QuoQuoteIDLabel"
        QuoQuoteIDLabel.Size = New System.Drawing.Size(74, 13)
        QuoQuoteIDLabel.TabIndex = 53
        QuoQuoteIDLabel.Text = "quo Quote ID:"
        QuoQuoteIDLabel.Visible = False
        '
        'spltMain
        '
        Me.spltMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.spltMain.Horizontal = False
        Me.spltMain.Location = New System.Drawing.Point(0, 0)
        Me.spltMain.Margin = New System.Windows.Forms.Padding(1)
        Me.spltMain.Name = "spltMain"
        '
        'spltMain.Panel1
        '
        Me.spltMain.Panel1.Controls.Add(Me.grdQuotes)
        Me.spltMain.Panel1.Controls.Add(Me.pnlHeader)
        Me.spltMain.Panel1.Padding = New System.Windows.Forms.Padding(1)
        Me.spltMain.Panel1.Text = "pnlMainTop"
        '
        'spltMain.Panel2
        '
        Me.spltMain.Panel2.Controls.Add(Me.btnHideRows)
        Me.spltMain.Panel2.Controls.Add(Me.chkHideDimensions)
        Me.spltMain.Panel2.Controls.Add(Me.lblPackages)
        Me.spltMain.Panel2.Controls.Add(Me.chkdPackages)
        Me.spltMain.Panel2.Controls.Add(Me.lblMaintPlans)
        Me.spltMain.Panel2.Controls.Add(Me.chkdMaintenancePlans)
        Me.spltMain.Panel2.Controls.Add(Me.pnlButtons)
        Me.spltMain.Panel2.Text = "pnlMainBottom"
        Me.spltMain.Size = New System.Drawing.Size(992, 666)
        Me.spltMain.SplitterPosition = 523
        Me.spltMain.TabIndex = 0
        Me.spltMain.Text = "SplitContainerControl1"
        '
        'grdQuotes
        '
        Me.grdQuotes.DataSource = Me.TblQuoteItemBindingSource
        Me.grdQuotes.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grdQuotes.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grdQuotes.Location = New System.Drawing.Point(1, 191)
        Me.grdQuotes.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grdQuotes.MainView = Me.grdvwQuoteLines
        Me.grdQuotes.Name = "grdQuotes"
        Me.grdQuotes.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.repLkpLocation, Me.repLkpItem, Me.repCboLocation, Me.repChkHide, Me.repCboSubReason})
        Me.grdQuotes.Size = New System.Drawing.Size(990, 331)
        Me.grdQuotes.TabIndex = 2
        Me.grdQuotes.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grdvwQuoteLines})
        '
        'TblQuoteItemBindingSource
        '
        Me.TblQuoteItemBindingSource.DataMember = "tblQuoteItem"
        Me.TblQuoteItemBindingSource.DataSource = Me.CleanersmateDataSet
        '
        'CleanersmateDataSet
        '
        Me.CleanersmateDataSet.DataSetName = "cleanersmateDataSet"
        Me.CleanersmateDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'grdvwQuoteLines
        '
        Me.grdvwQuoteLines.Appearance.BandPanel.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.grdvwQuoteLines.Appearance.BandPanel.Options.UseFont = True
        Me.grdvwQuoteLines.Appearance.EvenRow.BackColor = System.Drawing.Color.AliceBlue
        Me.grdvwQuoteLines.Appearance.EvenRow.Options.UseBackColor = True
        Me.grdvwQuoteLines.Appearance.FooterPanel.BackColor = System.Drawing.Color.White
        Me.grdvwQuoteLines.Appearance.FooterPanel.BorderColor = System.Drawing.Color.White
        Me.grdvwQuoteLines.Appearance.FooterPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grdvwQuoteLines.Appearance.FooterPanel.Options.UseFont = True
        Me.grdvwQuoteLines.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.grdvwQuoteLines.Appearance.HeaderPanel.Options.UseFont = True
        Me.grdvwQuoteLines.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.grdvwQuoteLines.Appearance.HeaderPanel.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.grdvwQuoteLines.Appearance.Row.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.grdvwQuoteLines.Appearance.Row.Options.UseFont = True
        Me.grdvwQuoteLines.AppearancePrint.BandPanel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.grdvwQuoteLines.AppearancePrint.BandPanel.Options.UseBackColor = True
        Me.grdvwQuoteLines.AppearancePrint.EvenRow.BackColor = System.Drawing.Color.White
        Me.grdvwQuoteLines.AppearancePrint.EvenRow.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grdvwQuoteLines.AppearancePrint.EvenRow.Options.UseBackColor = True
        Me.grdvwQuoteLines.AppearancePrint.EvenRow.Options.UseFont = True
        Me.grdvwQuoteLines.AppearancePrint.FooterPanel.BackColor = System.Drawing.Color.White
        Me.grdvwQuoteLines.AppearancePrint.FooterPanel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grdvwQuoteLines.AppearancePrint.FooterPanel.Options.UseBackColor = True
        Me.grdvwQuoteLines.AppearancePrint.FooterPanel.Options.UseFont = True
        Me.grdvwQuoteLines.AppearancePrint.GroupFooter.BackColor = System.Drawing.Color.White
        Me.grdvwQuoteLines.AppearancePrint.GroupFooter.Options.UseBackColor = True
        Me.grdvwQuoteLines.AppearancePrint.HeaderPanel.BackColor = System.Drawing.Color.White
        Me.grdvwQuoteLines.AppearancePrint.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grdvwQuoteLines.AppearancePrint.HeaderPanel.Options.UseBackColor = True
        Me.grdvwQuoteLines.AppearancePrint.HeaderPanel.Options.UseFont = True
        Me.grdvwQuoteLines.AppearancePrint.HeaderPanel.Options.UseTextOptions = True
        Me.grdvwQuoteLines.AppearancePrint.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.grdvwQuoteLines.AppearancePrint.HeaderPanel.TextOptions.Trimming = DevExpress.Utils.Trimming.Word
        Me.grdvwQuoteLines.AppearancePrint.HeaderPanel.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.grdvwQuoteLines.AppearancePrint.OddRow.BackColor = System.Drawing.Color.White
        Me.grdvwQuoteLines.AppearancePrint.OddRow.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grdvwQuoteLines.AppearancePrint.OddRow.Options.UseBackColor = True
        Me.grdvwQuoteLines.AppearancePrint.OddRow.Options.UseFont = True
        Me.grdvwQuoteLines.BandPanelRowHeight = 40
        Me.grdvwQuoteLines.Bands.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.GridBand() {Me.bndHide, Me.bndData, Me.bndRect, Me.bndSubtract, Me.bndCirc, Me.bndSteps, Me.bndFurniture, Me.bndArea, Me.bndPackages, Me.bndTest})
        Me.grdvwQuoteLines.ColumnPanelRowHeight = 40
        Me.grdvwQuoteLines.Columns.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn() {Me.colqitQuoteID, Me.colqitItemID, Me.colqitLocation, Me.colqitPackageLocationID, Me.colqitPackageItemID, Me.colqitLength, Me.colqitWidth, Me.colqitDiameter, Me.colqitPlaces, Me.colqitSeats, Me.colqitBacks, Me.colqitNotes, Me.colRectArea, Me.colCircArea, Me.colTotalArea, Me.colItemPrice, Me.colPlacesPrice, Me.colBasesPrice, Me.colBacksPrice, Me.colLocationPcnt, Me.colqitSteps, Me.colStairs, Me.colqitHidePrint, Me.colqitSubLength, Me.colqitSubWidth, Me.colqitSubType})
        Me.grdvwQuoteLines.GridControl = Me.grdQuotes
        Me.grdvwQuoteLines.GroupFooterShowMode = DevExpress.XtraGrid.Views.Grid.GroupFooterShowMode.VisibleAlways
        Me.grdvwQuoteLines.GroupSummary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "qitLength", Me.colqitWidth, "")})
        Me.grdvwQuoteLines.Name = "grdvwQuoteLines"
        Me.grdvwQuoteLines.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[True]
        Me.grdvwQuoteLines.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[True]
        Me.grdvwQuoteLines.OptionsFilter.AllowColumnMRUFilterList = False
        Me.grdvwQuoteLines.OptionsFilter.AllowFilterEditor = False
        Me.grdvwQuoteLines.OptionsFilter.AllowMRUFilterList = False
        Me.grdvwQuoteLines.OptionsMenu.EnableColumnMenu = False
        Me.grdvwQuoteLines.OptionsMenu.EnableFooterMenu = False
        Me.grdvwQuoteLines.OptionsMenu.EnableGroupPanelMenu = False
        Me.grdvwQuoteLines.OptionsPrint.EnableAppearanceEvenRow = True
        Me.grdvwQuoteLines.OptionsPrint.EnableAppearanceOddRow = True
        Me.grdvwQuoteLines.OptionsPrint.UsePrintStyles = True
        Me.grdvwQuoteLines.OptionsView.NewItemRowPosition = DevExpress.XtraGrid.Views.Grid.NewItemRowPosition.Top
        Me.grdvwQuoteLines.OptionsView.RowAutoHeight = True
        Me.grdvwQuoteLines.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.grdvwQuoteLines.OptionsView.ShowFooter = True
        Me.grdvwQuoteLines.OptionsView.ShowGroupPanel = False
        '
        'bndHide
        '
        Me.bndHide.Columns.Add(Me.colqitHidePrint)
        Me.bndHide.Name = "bndHide"
        Me.bndHide.OptionsBand.AllowMove = False
        Me.bndHide.OptionsBand.AllowSize = False
        Me.bndHide.OptionsBand.FixedWidth = True
        Me.bndHide.Width = 35
        '
        'colqitHidePrint
        '
        Me.colqitHidePrint.Caption = "Hide"
        Me.colqitHidePrint.ColumnEdit = Me.repChkHide
        Me.colqitHidePrint.FieldName = "qitHidePrint"
        Me.colqitHidePrint.Name = "colqitHidePrint"
        Me.colqitHidePrint.OptionsColumn.AllowMove = False
        Me.colqitHidePrint.OptionsColumn.AllowSize = False
        Me.colqitHidePrint.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colqitHidePrint.OptionsColumn.TabStop = False
        Me.colqitHidePrint.Visible = True
        Me.colqitHidePrint.Width = 35
        '
        'repChkHide
        '
        Me.repChkHide.AutoHeight = False
        Me.repChkHide.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.repChkHide.Name = "repChkHide"
        '
        'bndData
        '
        Me.bndData.Columns.Add(Me.colqitQuoteID)
        Me.bndData.Columns.Add(Me.colqitPackageLocationID)
        Me.bndData.Columns.Add(Me.colqitLocation)
        Me.bndData.Columns.Add(Me.colqitPackageItemID)
        Me.bndData.Columns.Add(Me.colqitNotes)
        Me.bndData.MinWidth = 300
        Me.bndData.Name = "bndData"
        Me.bndData.Width = 377
        '
        'colqitQuoteID
        '
        Me.colqitQuoteID.FieldName = "qitQuoteID"
        Me.colqitQuoteID.Name = "colqitQuoteID"
        '
        'colqitPackageLocationID
        '
        Me.colqitPackageLocationID.Caption = "Location"
        Me.colqitPackageLocationID.ColumnEdit = Me.repLkpLocation
        Me.colqitPackageLocationID.FieldName = "qitPackageLocationID"
        Me.colqitPackageLocationID.MinWidth = 120
        Me.colqitPackageLocationID.Name = "colqitPackageLocationID"
        Me.colqitPackageLocationID.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[False]
        Me.colqitPackageLocationID.OptionsColumn.AllowShowHide = False
        Me.colqitPackageLocationID.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colqitPackageLocationID.OptionsFilter.AllowFilter = False
        Me.colqitPackageLocationID.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Custom, "qitPackageLocationID", "Totals", "0,0,Total")})
        Me.colqitPackageLocationID.Width = 134
        '
        'repLkpLocation
        '
        Me.repLkpLocation.AutoHeight = False
        Me.repLkpLocation.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.repLkpLocation.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("plPackageLocationID", "pl Package Location ID", 131, DevExpress.Utils.FormatType.Numeric, "", False, DevExpress.Utils.HorzAlignment.Far), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("plPackageLocationValue", "Locations", 133, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("plPackageLocationOrder", "pl Package Location Order", 135, DevExpress.Utils.FormatType.Numeric, "", False, DevExpress.Utils.HorzAlignment.Far, DevExpress.Data.ColumnSortOrder.Ascending), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("plPackageLocationTypeID", "pl Package Location Type ID", 145, DevExpress.Utils.FormatType.Numeric, "", False, DevExpress.Utils.HorzAlignment.Far)})
        Me.repLkpLocation.DataSource = Me.TblPackageLocationBindingSource
        Me.repLkpLocation.DisplayMember = "plPackageLocationValue"
        Me.repLkpLocation.Name = "repLkpLocation"
        Me.repLkpLocation.NullText = "[Select a Location]"
        Me.repLkpLocation.ShowHeader = False
        Me.repLkpLocation.ValueMember = "plPackageLocationID"
        '
        'TblPackageLocationBindingSource
        '
        Me.TblPackageLocationBindingSource.DataMember = "tblPackageLocation"
        Me.TblPackageLocationBindingSource.DataSource = Me.CleanersmateDataSet
        '
        'colqitLocation
        '
        Me.colqitLocation.Caption = "Location"
        Me.colqitLocation.ColumnEdit = Me.repCboLocation
        Me.colqitLocation.FieldName = "qitLocation"
        Me.colqitLocation.MinWidth = 130
        Me.colqitLocation.Name = "colqitLocation"
        Me.colqitLocation.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[False]
        Me.colqitLocation.OptionsColumn.AllowShowHide = False
        Me.colqitLocation.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colqitLocation.OptionsFilter.AllowFilter = False
        Me.colqitLocation.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Custom, "qitLocation", "Totals", "0,0,Totals")})
        Me.colqitLocation.Visible = True
        Me.colqitLocation.Width = 152
        '
        'repCboLocation
        '
        Me.repCboLocation.AutoHeight = False
        Me.repCboLocation.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.repCboLocation.Name = "repCboLocation"
        Me.repCboLocation.NullText = "[Select a Location]"
        '
        'colqitPackageItemID
        '
        Me.colqitPackageItemID.Caption = "Item"
        Me.colqitPackageItemID.ColumnEdit = Me.repLkpItem
        Me.colqitPackageItemID.FieldName = "qitPackageItemID"
        Me.colqitPackageItemID.MinWidth = 110
        Me.colqitPackageItemID.Name = "colqitPackageItemID"
        Me.colqitPackageItemID.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[False]
        Me.colqitPackageItemID.OptionsColumn.AllowShowHide = False
        Me.colqitPackageItemID.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colqitPackageItemID.OptionsFilter.AllowFilter = False
        Me.colqitPackageItemID.Visible = True
        Me.colqitPackageItemID.Width = 110
        '
        'repLkpItem
        '
        Me.repLkpItem.AutoHeight = False
        Me.repLkpItem.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.repLkpItem.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("plPackageItemID", "pl Package Item ID", 113, DevExpress.Utils.FormatType.Numeric, "", False, DevExpress.Utils.HorzAlignment.Far), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("plPackageItemValue", "Items", 80, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("plPackageItemAmt", "Base Price", 20, DevExpress.Utils.FormatType.Custom, "c", False, DevExpress.Utils.HorzAlignment.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("plPackageItemOrder", "pl Package Item Order", 117, DevExpress.Utils.FormatType.Numeric, "", False, DevExpress.Utils.HorzAlignment.Far, DevExpress.Data.ColumnSortOrder.Ascending), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("plPackageItemTypeID", "pl Package Item Type ID", 127, DevExpress.Utils.FormatType.Numeric, "", False, DevExpress.Utils.HorzAlignment.Far)})
        Me.repLkpItem.DataSource = Me.TblPackageItemBindingSource
        Me.repLkpItem.DisplayMember = "plPackageItemValue"
        Me.repLkpItem.Name = "repLkpItem"
        Me.repLkpItem.NullText = "[Select an Item]"
        Me.repLkpItem.ShowHeader = False
        Me.repLkpItem.ValueMember = "plPackageItemID"
        '
        'TblPackageItemBindingSource
        '
        Me.TblPackageItemBindingSource.DataMember = "tblPackageItem"
        Me.TblPackageItemBindingSource.DataSource = Me.CleanersmateDataSet
        '
        'colqitNotes
        '
        Me.colqitNotes.Caption = "Notes"
        Me.colqitNotes.FieldName = "qitNotes"
        Me.colqitNotes.MinWidth = 100
        Me.colqitNotes.Name = "colqitNotes"
        Me.colqitNotes.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[False]
        Me.colqitNotes.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colqitNotes.OptionsFilter.AllowFilter = False
        Me.colqitNotes.Visible = True
        Me.colqitNotes.Width = 115
        '
        'bndRect
        '
        Me.bndRect.Columns.Add(Me.colqitLength)
        Me.bndRect.Columns.Add(Me.colqitWidth)
        Me.bndRect.Columns.Add(Me.colRectArea)
        Me.bndRect.CustomizationCaption = "Rectangle Columns"
        Me.bndRect.MinWidth = 80
        Me.bndRect.Name = "bndRect"
        Me.bndRect.OptionsBand.AllowMove = False
        Me.bndRect.OptionsBand.ShowInCustomizationForm = False
        Me.bndRect.Width = 109
        '
        'colqitLength
        '
        Me.colqitLength.AppearanceHeader.Options.UseTextOptions = True
        Me.colqitLength.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colqitLength.Caption = "Length"
        Me.colqitLength.FieldName = "qitLength"
        Me.colqitLength.MinWidth = 48
        Me.colqitLength.Name = "colqitLength"
        Me.colqitLength.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[False]
        Me.colqitLength.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colqitLength.OptionsFilter.AllowFilter = False
        Me.colqitLength.Visible = True
        Me.colqitLength.Width = 52
        '
        'colqitWidth
        '
        Me.colqitWidth.AppearanceHeader.Options.UseTextOptions = True
        Me.colqitWidth.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colqitWidth.Caption = "Width"
        Me.colqitWidth.FieldName = "qitWidth"
        Me.colqitWidth.MinWidth = 48
        Me.colqitWidth.Name = "colqitWidth"
        Me.colqitWidth.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[False]
        Me.colqitWidth.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colqitWidth.OptionsFilter.AllowFilter = False
        Me.colqitWidth.Visible = True
        Me.colqitWidth.Width = 57
        '
        'colRectArea
        '
        Me.colRectArea.AppearanceHeader.Options.UseTextOptions = True
        Me.colRectArea.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colRectArea.Caption = "Area"
        Me.colRectArea.FieldName = "calcRectArea"
        Me.colRectArea.MinWidth = 50
        Me.colRectArea.Name = "colRectArea"
        Me.colRectArea.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[False]
        Me.colRectArea.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colRectArea.OptionsColumn.ReadOnly = True
        Me.colRectArea.OptionsColumn.TabStop = False
        Me.colRectArea.OptionsFilter.AllowFilter = False
        Me.colRectArea.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum)})
        Me.colRectArea.UnboundExpression = "[qitLength] * [qitWidth]"
        Me.colRectArea.UnboundType = DevExpress.Data.UnboundColumnType.[Decimal]
        Me.colRectArea.Width = 50
        '
        'bndSubtract
        '
        Me.bndSubtract.Caption = "Subtract"
        Me.bndSubtract.Columns.Add(Me.colqitSubType)
        Me.bndSubtract.Columns.Add(Me.colqitSubLength)
        Me.bndSubtract.Columns.Add(Me.colqitSubWidth)
        Me.bndSubtract.CustomizationCaption = "Subtract Columns"
        Me.bndSubtract.MinWidth = 80
        Me.bndSubtract.Name = "bndSubtract"
        Me.bndSubtract.OptionsBand.AllowMove = False
        Me.bndSubtract.OptionsBand.ShowInCustomizationForm = False
        Me.bndSubtract.Visible = False
        Me.bndSubtract.Width = 204
        '
        'colqitSubType
        '
        Me.colqitSubType.AppearanceHeader.Options.UseTextOptions = True
        Me.colqitSubType.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colqitSubType.Caption = "Reason"
        Me.colqitSubType.ColumnEdit = Me.repCboSubReason
        Me.colqitSubType.FieldName = "qitSubType"
        Me.colqitSubType.MinWidth = 95
        Me.colqitSubType.Name = "colqitSubType"
        Me.colqitSubType.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[False]
        Me.colqitSubType.OptionsColumn.AllowShowHide = False
        Me.colqitSubType.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colqitSubType.OptionsFilter.AllowFilter = False
        Me.colqitSubType.ToolTip = "Select from list or type a reason"
        Me.colqitSubType.Visible = True
        Me.colqitSubType.Width = 95
        '
        'repCboSubReason
        '
        Me.repCboSubReason.AutoHeight = False
        Me.repCboSubReason.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.repCboSubReason.Name = "repCboSubReason"
        '
        'colqitSubLength
        '
        Me.colqitSubLength.AppearanceHeader.Options.UseTextOptions = True
        Me.colqitSubLength.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colqitSubLength.Caption = " Length"
        Me.colqitSubLength.FieldName = "qitSubLength"
        Me.colqitSubLength.MinWidth = 48
        Me.colqitSubLength.Name = "colqitSubLength"
        Me.colqitSubLength.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[False]
        Me.colqitSubLength.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colqitSubLength.OptionsFilter.AllowFilter = False
        Me.colqitSubLength.Visible = True
        Me.colqitSubLength.Width = 54
        '
        'colqitSubWidth
        '
        Me.colqitSubWidth.AppearanceHeader.Options.UseTextOptions = True
        Me.colqitSubWidth.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colqitSubWidth.Caption = " Width"
        Me.colqitSubWidth.FieldName = "qitSubWidth"
        Me.colqitSubWidth.MinWidth = 48
        Me.colqitSubWidth.Name = "colqitSubWidth"
        Me.colqitSubWidth.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[False]
        Me.colqitSubWidth.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colqitSubWidth.OptionsFilter.AllowFilter = False
        Me.colqitSubWidth.Visible = True
        Me.colqitSubWidth.Width = 55
        '
        'bndCirc
        '
        Me.bndCirc.Columns.Add(Me.colqitDiameter)
        Me.bndCirc.Columns.Add(Me.colCircArea)
        Me.bndCirc.CustomizationCaption = "Circle Columns"
        Me.bndCirc.MinWidth = 30
        Me.bndCirc.Name = "bndCirc"
        Me.bndCirc.OptionsBand.AllowMove = False
        Me.bndCirc.OptionsBand.ShowInCustomizationForm = False
        Me.bndCirc.Width = 59
        '
        'colqitDiameter
        '
        Me.colqitDiameter.Caption = "Diameter"
        Me.colqitDiameter.FieldName = "qitDiameter"
        Me.colqitDiameter.MinWidth = 48
        Me.colqitDiameter.Name = "colqitDiameter"
        Me.colqitDiameter.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[False]
        Me.colqitDiameter.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colqitDiameter.OptionsFilter.AllowFilter = False
        Me.colqitDiameter.Visible = True
        Me.colqitDiameter.Width = 59
        '
        'colCircArea
        '
        Me.colCircArea.AppearanceHeader.Options.UseTextOptions = True
        Me.colCircArea.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCircArea.Caption = "Area"
        Me.colCircArea.FieldName = "calcCircArea"
        Me.colCircArea.MinWidth = 50
        Me.colCircArea.Name = "colCircArea"
        Me.colCircArea.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[False]
        Me.colCircArea.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colCircArea.OptionsColumn.ReadOnly = True
        Me.colCircArea.OptionsColumn.TabStop = False
        Me.colCircArea.OptionsFilter.AllowFilter = False
        Me.colCircArea.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum)})
        Me.colCircArea.UnboundExpression = "Round(2*(3.14159*([qitDiameter]/2)*([qitDiameter]/2)))/2"
        Me.colCircArea.UnboundType = DevExpress.Data.UnboundColumnType.[Decimal]
        Me.colCircArea.Width = 50
        '
        'bndSteps
        '
        Me.bndSteps.Columns.Add(Me.colqitSteps)
        Me.bndSteps.CustomizationCaption = "Step Columns"
        Me.bndSteps.MinWidth = 30
        Me.bndSteps.Name = "bndSteps"
        Me.bndSteps.OptionsBand.AllowMove = False
        Me.bndSteps.OptionsBand.ShowInCustomizationForm = False
        Me.bndSteps.Width = 50
        '
        'colqitSteps
        '
        Me.colqitSteps.AppearanceHeader.Options.UseTextOptions = True
        Me.colqitSteps.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colqitSteps.Caption = "Steps"
        Me.colqitSteps.FieldName = "qitSteps"
        Me.colqitSteps.MinWidth = 50
        Me.colqitSteps.Name = "colqitSteps"
        Me.colqitSteps.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[False]
        Me.colqitSteps.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colqitSteps.OptionsColumn.TabStop = False
        Me.colqitSteps.OptionsFilter.AllowFilter = False
        Me.colqitSteps.Visible = True
        Me.colqitSteps.Width = 50
        '
        'bndFurniture
        '
        Me.bndFurniture.Columns.Add(Me.colqitPlaces)
        Me.bndFurniture.Columns.Add(Me.colqitSeats)
        Me.bndFurniture.Columns.Add(Me.colqitBacks)
        Me.bndFurniture.CustomizationCaption = "Furniture Columns"
        Me.bndFurniture.MinWidth = 100
        Me.bndFurniture.Name = "bndFurniture"
        Me.bndFurniture.OptionsBand.AllowMove = False
        Me.bndFurniture.OptionsBand.ShowInCustomizationForm = False
        Me.bndFurniture.Width = 180
        '
        'colqitPlaces
        '
        Me.colqitPlaces.AppearanceHeader.Options.UseTextOptions = True
        Me.colqitPlaces.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colqitPlaces.Caption = "Places"
        Me.colqitPlaces.FieldName = "qitPlaces"
        Me.colqitPlaces.MinWidth = 50
        Me.colqitPlaces.Name = "colqitPlaces"
        Me.colqitPlaces.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[False]
        Me.colqitPlaces.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colqitPlaces.OptionsFilter.AllowFilter = False
        Me.colqitPlaces.Visible = True
        Me.colqitPlaces.Width = 59
        '
        'colqitSeats
        '
        Me.colqitSeats.AppearanceHeader.Options.UseTextOptions = True
        Me.colqitSeats.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colqitSeats.Caption = "Seats"
        Me.colqitSeats.FieldName = "qitSeats"
        Me.colqitSeats.MinWidth = 50
        Me.colqitSeats.Name = "colqitSeats"
        Me.colqitSeats.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[False]
        Me.colqitSeats.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colqitSeats.OptionsFilter.AllowFilter = False
        Me.colqitSeats.Visible = True
        Me.colqitSeats.Width = 59
        '
        'colqitBacks
        '
        Me.colqitBacks.AppearanceHeader.Options.UseTextOptions = True
        Me.colqitBacks.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colqitBacks.Caption = "Backs"
        Me.colqitBacks.FieldName = "qitBacks"
        Me.colqitBacks.MinWidth = 50
        Me.colqitBacks.Name = "colqitBacks"
        Me.colqitBacks.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[False]
        Me.colqitBacks.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colqitBacks.OptionsFilter.AllowFilter = False
        Me.colqitBacks.Visible = True
        Me.colqitBacks.Width = 62
        '
        'bndArea
        '
        Me.bndArea.Columns.Add(Me.colTotalArea)
        Me.bndArea.CustomizationCaption = "Total Area"
        Me.bndArea.MinWidth = 20
        Me.bndArea.Name = "bndArea"
        Me.bndArea.OptionsBand.AllowMove = False
        Me.bndArea.OptionsBand.ShowInCustomizationForm = False
        Me.bndArea.Width = 60
        '
        'colTotalArea
        '
        Me.colTotalArea.AppearanceHeader.Options.UseTextOptions = True
        Me.colTotalArea.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colTotalArea.Caption = "Area"
        Me.colTotalArea.FieldName = "calcTotalArea"
        Me.colTotalArea.MinWidth = 50
        Me.colTotalArea.Name = "colTotalArea"
        Me.colTotalArea.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[True]
        Me.colTotalArea.OptionsColumn.ReadOnly = True
        Me.colTotalArea.OptionsColumn.TabStop = False
        Me.colTotalArea.OptionsFilter.AllowFilter = False
        Me.colTotalArea.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum)})
        Me.colTotalArea.UnboundExpression = resources.GetString("colTotalArea.UnboundExpression")
        Me.colTotalArea.UnboundType = DevExpress.Data.UnboundColumnType.[Decimal]
        Me.colTotalArea.Visible = True
        Me.colTotalArea.Width = 60
        '
        'bndPackages
        '
        Me.bndPackages.CustomizationCaption = "Packages"
        Me.bndPackages.MinWidth = 50
        Me.bndPackages.Name = "bndPackages"
        Me.bndPackages.Width = 79
        '
        'bndTest
        '
        Me.bndTest.Caption = "TestBand"
        Me.bndTest.Columns.Add(Me.colStairs)
        Me.bndTest.Columns.Add(Me.colItemPrice)
        Me.bndTest.Columns.Add(Me.colLocationPcnt)
        Me.bndTest.Columns.Add(Me.colqitItemID)
        Me.bndTest.Columns.Add(Me.colPlacesPrice)
        Me.bndTest.Columns.Add(Me.colBacksPrice)
        Me.bndTest.Columns.Add(Me.colBasesPrice)
        Me.bndTest.Name = "bndTest"
        Me.bndTest.Visible = False
        Me.bndTest.Width = 275
        '
        'colStairs
        '
        Me.colStairs.Caption = "Stairs"
        Me.colStairs.FieldName = "qitIsStairs"
        Me.colStairs.Name = "colStairs"
        Me.colStairs.Visible = True
        '
        'colItemPrice
        '
        Me.colItemPrice.Caption = "Item Price"
        Me.colItemPrice.DisplayFormat.FormatString = "c"
        Me.colItemPrice.FieldName = "calcItemPrice"
        Me.colItemPrice.Name = "colItemPrice"
        Me.colItemPrice.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[True]
        Me.colItemPrice.OptionsColumn.ReadOnly = True
        Me.colItemPrice.OptionsColumn.TabStop = False
        Me.colItemPrice.OptionsFilter.AllowFilter = False
        Me.colItemPrice.UnboundType = DevExpress.Data.UnboundColumnType.[Decimal]
        Me.colItemPrice.Visible = True
        '
        'colLocationPcnt
        '
        Me.colLocationPcnt.Caption = "Location Percent"
        Me.colLocationPcnt.FieldName = "calcLocationPcnt"
        Me.colLocationPcnt.Name = "colLocationPcnt"
        Me.colLocationPcnt.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[True]
        Me.colLocationPcnt.OptionsColumn.ReadOnly = True
        Me.colLocationPcnt.OptionsColumn.TabStop = False
        Me.colLocationPcnt.OptionsFilter.AllowFilter = False
        Me.colLocationPcnt.UnboundType = DevExpress.Data.UnboundColumnType.[Decimal]
        Me.colLocationPcnt.Visible = True
        '
        'colqitItemID
        '
        Me.colqitItemID.Caption = "Item ID"
        Me.colqitItemID.FieldName = "qitItemID"
        Me.colqitItemID.Name = "colqitItemID"
        Me.colqitItemID.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[False]
        Me.colqitItemID.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colqitItemID.OptionsFilter.AllowFilter = False
        Me.colqitItemID.Visible = True
        Me.colqitItemID.Width = 50
        '
        'colPlacesPrice
        '
        Me.colPlacesPrice.Caption = "Places Price"
        Me.colPlacesPrice.DisplayFormat.FormatString = "c"
        Me.colPlacesPrice.FieldName = "calcPlacesPrice"
        Me.colPlacesPrice.Name = "colPlacesPrice"
        Me.colPlacesPrice.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[True]
        Me.colPlacesPrice.OptionsColumn.ReadOnly = True
        Me.colPlacesPrice.OptionsColumn.TabStop = False
        Me.colPlacesPrice.OptionsFilter.AllowFilter = False
        Me.colPlacesPrice.UnboundType = DevExpress.Data.UnboundColumnType.[Decimal]
        '
        'colBacksPrice
        '
        Me.colBacksPrice.Caption = "Backs Price"
        Me.colBacksPrice.DisplayFormat.FormatString = "c"
        Me.colBacksPrice.FieldName = "calcBacksPrice"
        Me.colBacksPrice.Name = "colBacksPrice"
        Me.colBacksPrice.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[True]
        Me.colBacksPrice.OptionsColumn.ReadOnly = True
        Me.colBacksPrice.OptionsColumn.TabStop = False
        Me.colBacksPrice.OptionsFilter.AllowFilter = False
        Me.colBacksPrice.UnboundType = DevExpress.Data.UnboundColumnType.[Decimal]
        '
        'colBasesPrice
        '
        Me.colBasesPrice.Caption = "Bases Price"
        Me.colBasesPrice.DisplayFormat.FormatString = "c"
        Me.colBasesPrice.FieldName = "calcBasesPrice"
        Me.colBasesPrice.Name = "colBasesPrice"
        Me.colBasesPrice.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[True]
        Me.colBasesPrice.OptionsColumn.ReadOnly = True
        Me.colBasesPrice.OptionsColumn.TabStop = False
        Me.colBasesPrice.OptionsFilter.AllowFilter = False
        Me.colBasesPrice.UnboundType = DevExpress.Data.UnboundColumnType.[Decimal]
        '
        'pnlHeader
        '
        Me.pnlHeader.Appearance.BackColor = System.Drawing.SystemColors.Control
        Me.pnlHeader.Appearance.Options.UseBackColor = True
        Me.pnlHeader.Controls.Add(Me.btnShowSubtractions)
        Me.pnlHeader.Controls.Add(Me.grpNotes)
        Me.pnlHeader.Controls.Add(Me.btnDeleteRow)
        Me.pnlHeader.Controls.Add(Me.InvInvoiceIDLabel)
        Me.pnlHeader.Controls.Add(Me.QuoQuoteNumberTextBox)
        Me.pnlHeader.Controls.Add(QuoQuoteIDLabel)
        Me.pnlHeader.Controls.Add(Me.QuoQuoteIDTextBox)
        Me.pnlHeader.Controls.Add(Me.quoQuoteJobDate)
        Me.pnlHeader.Controls.Add(Label1)
        Me.pnlHeader.Controls.Add(Me.quoQuoteCreatedDate)
        Me.pnlHeader.Controls.Add(InvInvoiceCreated_dtLabel)
        Me.pnlHeader.Controls.Add(QuoClientIDLabel)
        Me.pnlHeader.Controls.Add(Me.QuoClientIDTextBox)
        Me.pnlHeader.Controls.Add(Me.lblHeader)
        Me.pnlHeader.Controls.Add(Me.grpInvoiceClient)
        Me.pnlHeader.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlHeader.Location = New System.Drawing.Point(1, 1)
        Me.pnlHeader.LookAndFeel.UseDefaultLookAndFeel = False
        Me.pnlHeader.LookAndFeel.UseWindowsXPTheme = True
        Me.pnlHeader.Name = "pnlHeader"
        Me.pnlHeader.Size = New System.Drawing.Size(990, 190)
        Me.pnlHeader.TabIndex = 3
        '
        'btnShowSubtractions
        '
        Me.btnShowSubtractions.Image = CType(resources.GetObject("btnShowSubtractions.Image"), System.Drawing.Image)
        Me.btnShowSubtractions.Location = New System.Drawing.Point(320, 160)
        Me.btnShowSubtractions.Name = "btnShowSubtractions"
        Me.btnShowSubtractions.Size = New System.Drawing.Size(124, 24)
        Me.btnShowSubtractions.TabIndex = 61
        Me.btnShowSubtractions.Tag = "1"
        Me.btnShowSubtractions.Text = "Show Subtractions"
        Me.btnShowSubtractions.ToolTip = "Allow a Length * Width area to be subtracted from the Total Area"
        '
        'grpNotes
        '
        Me.grpNotes.Controls.Add(Me.QuoQuoteNotesRichTextBox)
        Me.grpNotes.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpNotes.ForeColor = System.Drawing.Color.Black
        Me.grpNotes.Location = New System.Drawing.Point(314, 12)
        Me.grpNotes.Name = "grpNotes"
        Me.grpNotes.Size = New System.Drawing.Size(256, 142)
        Me.grpNotes.TabIndex = 60
        Me.grpNotes.TabStop = False
        Me.grpNotes.Text = "Notes"
        '
        'QuoQuoteNotesRichTextBox
        '
        Me.QuoQuoteNotesRichTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.QuoQuoteNotesRichTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblQuoteBindingSource, "quoQuoteNotes", True))
        Me.QuoQuoteNotesRichTextBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QuoQuoteNotesRichTextBox.Location = New System.Drawing.Point(6, 21)
        Me.QuoQuoteNotesRichTextBox.Name = "QuoQuoteNotesRichTextBox"
        Me.QuoQuoteNotesRichTextBox.Size = New System.Drawing.Size(244, 113)
        Me.QuoQuoteNotesRichTextBox.TabIndex = 1
        Me.QuoQuoteNotesRichTextBox.Text = ""
        '
        'TblQuoteBindingSource
        '
        Me.TblQuoteBindingSource.DataMember = "tblQuote"
        Me.TblQuoteBindingSource.DataSource = Me.CleanersmateDataSet
        '
        'btnDeleteRow
        '
        Me.btnDeleteRow.Image = CType(resources.GetObject("btnDeleteRow.Image"), System.Drawing.Image)
        Me.btnDeleteRow.Location = New System.Drawing.Point(471, 160)
        Me.btnDeleteRow.Name = "btnDeleteRow"
        Me.btnDeleteRow.Size = New System.Drawing.Size(93, 24)
        Me.btnDeleteRow.TabIndex = 59
        Me.btnDeleteRow.Text = "Delete Row"
        '
        'InvInvoiceIDLabel
        '
        Me.InvInvoiceIDLabel.AutoSize = True
        Me.InvInvoiceIDLabel.Location = New System.Drawing.Point(621, 63)
        Me.InvInvoiceIDLabel.Name = "InvInvoiceIDLabel"
        Me.InvInvoiceIDLabel.Size = New System.Drawing.Size(56, 13)
        Me.InvInvoiceIDLabel.TabIndex = 57
        Me.InvInvoiceIDLabel.Text = "Quote No:"
        '
        'QuoQuoteNumberTextBox
        '
        Me.QuoQuoteNumberTextBox.BackColor = System.Drawing.SystemColors.Control
        Me.QuoQuoteNumberTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.QuoQuoteNumberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblQuoteBindingSource, "quoQuoteNumber", True))
        Me.QuoQuoteNumberTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QuoQuoteNumberTextBox.ForeColor = System.Drawing.Color.DarkBlue
        Me.QuoQuoteNumberTextBox.Location = New System.Drawing.Point(722, 60)
        Me.QuoQuoteNumberTextBox.Name = "QuoQuoteNumberTextBox"
        Me.QuoQuoteNumberTextBox.Size = New System.Drawing.Size(145, 15)
        Me.QuoQuoteNumberTextBox.TabIndex = 56
        '
        'QuoQuoteIDTextBox
        '
        Me.QuoQuoteIDTextBox.BackColor = System.Drawing.SystemColors.Control
        Me.QuoQuoteIDTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.QuoQuoteIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblQuoteBindingSource, "quoQuoteID", True))
        Me.QuoQuoteIDTextBox.ForeColor = System.Drawing.SystemColors.Control
        Me.QuoQuoteIDTextBox.Location = New System.Drawing.Point(388, 30)
        Me.QuoQuoteIDTextBox.Name = "QuoQuoteIDTextBox"
        Me.QuoQuoteIDTextBox.Size = New System.Drawing.Size(100, 13)
        Me.QuoQuoteIDTextBox.TabIndex = 54
        '
        'quoQuoteJobDate
        '
        Me.quoQuoteJobDate.CustomFormat = "dd MMMM yyyy"
        Me.quoQuoteJobDate.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TblQuoteBindingSource, "quoQuoteJob_dt", True))
        Me.quoQuoteJobDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.quoQuoteJobDate.Location = New System.Drawing.Point(722, 134)
        Me.quoQuoteJobDate.Name = "quoQuoteJobDate"
        Me.quoQuoteJobDate.Size = New System.Drawing.Size(145, 20)
        Me.quoQuoteJobDate.TabIndex = 52
        Me.quoQuoteJobDate.Value = New Date(2008, 9, 18, 22, 30, 37, 100)
        '
        'quoQuoteCreatedDate
        '
        Me.quoQuoteCreatedDate.CustomFormat = "dd MMMM yyyy"
        Me.quoQuoteCreatedDate.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TblQuoteBindingSource, "quoQuoteCreated_dt", True))
        Me.quoQuoteCreatedDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.quoQuoteCreatedDate.Location = New System.Drawing.Point(722, 108)
        Me.quoQuoteCreatedDate.Name = "quoQuoteCreatedDate"
        Me.quoQuoteCreatedDate.Size = New System.Drawing.Size(145, 20)
        Me.quoQuoteCreatedDate.TabIndex = 50
        Me.quoQuoteCreatedDate.Value = New Date(2008, 9, 18, 22, 30, 37, 100)
        '
        'QuoClientIDTextBox
        '
        Me.QuoClientIDTextBox.BackColor = System.Drawing.SystemColors.Control
        Me.QuoClientIDTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.QuoClientIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblQuoteBindingSource, "quoClientID", True))
        Me.QuoClientIDTextBox.ForeColor = System.Drawing.SystemColors.Control
        Me.QuoClientIDTextBox.Location = New System.Drawing.Point(388, 11)
        Me.QuoClientIDTextBox.Name = "QuoClientIDTextBox"
        Me.QuoClientIDTextBox.ReadOnly = True
        Me.QuoClientIDTextBox.Size = New System.Drawing.Size(56, 13)
        Me.QuoClientIDTextBox.TabIndex = 49
        Me.QuoClientIDTextBox.TabStop = False
        '
        'lblHeader
        '
        Me.lblHeader.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHeader.ForeColor = System.Drawing.Color.DarkBlue
        Me.lblHeader.Location = New System.Drawing.Point(622, 6)
        Me.lblHeader.Name = "lblHeader"
        Me.lblHeader.Size = New System.Drawing.Size(290, 35)
        Me.lblHeader.TabIndex = 46
        Me.lblHeader.Text = "lblHeader"
        '
        'grpInvoiceClient
        '
        Me.grpInvoiceClient.Controls.Add(Me.imgHelpGoTo)
        Me.grpInvoiceClient.Controls.Add(Me.imgRefresh)
        Me.grpInvoiceClient.Controls.Add(Me.rtxtClient)
        Me.grpInvoiceClient.Controls.Add(Me.InvSeqQuoTextBox)
        Me.grpInvoiceClient.Controls.Add(Me.QuoSeqQuoTextBox)
        Me.grpInvoiceClient.Controls.Add(Me.InvSeqInvTextBox)
        Me.grpInvoiceClient.Controls.Add(Me.QuoTypeIDTextBox)
        Me.grpInvoiceClient.Controls.Add(Me.QuoPackagesTextBox)
        Me.grpInvoiceClient.Controls.Add(Me.QuoBulkDiscountsTextBox)
        Me.grpInvoiceClient.Controls.Add(Me.QuoMaintPlansTextBox)
        Me.grpInvoiceClient.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpInvoiceClient.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.grpInvoiceClient.Location = New System.Drawing.Point(12, 12)
        Me.grpInvoiceClient.Name = "grpInvoiceClient"
        Me.grpInvoiceClient.Size = New System.Drawing.Size(290, 167)
        Me.grpInvoiceClient.TabIndex = 45
        Me.grpInvoiceClient.TabStop = False
        Me.grpInvoiceClient.Text = "Client Details        "
        '
        'imgHelpGoTo
        '
        Me.imgHelpGoTo.Image = CType(resources.GetObject("imgHelpGoTo.Image"), System.Drawing.Image)
        Me.imgHelpGoTo.Location = New System.Drawing.Point(257, 0)
        Me.imgHelpGoTo.Name = "imgHelpGoTo"
        Me.imgHelpGoTo.Size = New System.Drawing.Size(20, 16)
        Me.imgHelpGoTo.TabIndex = 20
        Me.imgHelpGoTo.TabStop = False
        Me.imgHelpGoTo.Tag = "Enter any combination of one or more of the search fields..."
        '
        'imgRefresh
        '
        Me.imgRefresh.Cursor = System.Windows.Forms.Cursors.Hand
        Me.imgRefresh.Image = CType(resources.GetObject("imgRefresh.Image"), System.Drawing.Image)
        Me.imgRefresh.Location = New System.Drawing.Point(102, 0)
        Me.imgRefresh.Name = "imgRefresh"
        Me.imgRefresh.Size = New System.Drawing.Size(18, 18)
        Me.imgRefresh.TabIndex = 8
        Me.imgRefresh.TabStop = False
        '
        'rtxtClient
        '
        Me.rtxtClient.BackColor = System.Drawing.Color.White
        Me.rtxtClient.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.rtxtClient.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblQuoteBindingSource, "quoQuoteAddress", True))
        Me.rtxtClient.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rtxtClient.ForeColor = System.Drawing.SystemColors.ControlText
        Me.rtxtClient.Location = New System.Drawing.Point(6, 21)
        Me.rtxtClient.Name = "rtxtClient"
        Me.rtxtClient.Size = New System.Drawing.Size(279, 136)
        Me.rtxtClient.TabIndex = 7
        Me.rtxtClient.Text = ""
        '
        'InvSeqQuoTextBox
        '
        Me.InvSeqQuoTextBox.BackColor = System.Drawing.SystemColors.Control
        Me.InvSeqQuoTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.InvSeqQuoTextBox.Location = New System.Drawing.Point(229, 91)
        Me.InvSeqQuoTextBox.Name = "InvSeqQuoTextBox"
        Me.InvSeqQuoTextBox.Size = New System.Drawing.Size(56, 15)
        Me.InvSeqQuoTextBox.TabIndex = 63
        Me.InvSeqQuoTextBox.TabStop = False
        '
        'QuoSeqQuoTextBox
        '
        Me.QuoSeqQuoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblQuoteBindingSource, "quoSeqQuo", True))
        Me.QuoSeqQuoTextBox.Location = New System.Drawing.Point(229, 68)
        Me.QuoSeqQuoTextBox.Name = "QuoSeqQuoTextBox"
        Me.QuoSeqQuoTextBox.Size = New System.Drawing.Size(38, 22)
        Me.QuoSeqQuoTextBox.TabIndex = 55
        Me.QuoSeqQuoTextBox.TabStop = False
        '
        'InvSeqInvTextBox
        '
        Me.InvSeqInvTextBox.BackColor = System.Drawing.SystemColors.Control
        Me.InvSeqInvTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.InvSeqInvTextBox.Location = New System.Drawing.Point(229, 65)
        Me.InvSeqInvTextBox.Name = "InvSeqInvTextBox"
        Me.InvSeqInvTextBox.Size = New System.Drawing.Size(56, 15)
        Me.InvSeqInvTextBox.TabIndex = 62
        Me.InvSeqInvTextBox.TabStop = False
        '
        'QuoTypeIDTextBox
        '
        Me.QuoTypeIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblQuoteBindingSource, "quoTypeID", True))
        Me.QuoTypeIDTextBox.Location = New System.Drawing.Point(244, 96)
        Me.QuoTypeIDTextBox.Name = "QuoTypeIDTextBox"
        Me.QuoTypeIDTextBox.Size = New System.Drawing.Size(33, 22)
        Me.QuoTypeIDTextBox.TabIndex = 58
        Me.QuoTypeIDTextBox.TabStop = False
        '
        'QuoPackagesTextBox
        '
        Me.QuoPackagesTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblQuoteBindingSource, "quoPackages", True))
        Me.QuoPackagesTextBox.Location = New System.Drawing.Point(156, 129)
        Me.QuoPackagesTextBox.Name = "QuoPackagesTextBox"
        Me.QuoPackagesTextBox.Size = New System.Drawing.Size(44, 22)
        Me.QuoPackagesTextBox.TabIndex = 63
        Me.QuoPackagesTextBox.TabStop = False
        '
        'QuoBulkDiscountsTextBox
        '
        Me.QuoBulkDiscountsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblQuoteBindingSource, "quoBulkDiscounts", True))
        Me.QuoBulkDiscountsTextBox.Location = New System.Drawing.Point(156, 107)
        Me.QuoBulkDiscountsTextBox.Name = "QuoBulkDiscountsTextBox"
        Me.QuoBulkDiscountsTextBox.Size = New System.Drawing.Size(44, 22)
        Me.QuoBulkDiscountsTextBox.TabIndex = 62
        Me.QuoBulkDiscountsTextBox.TabStop = False
        '
        'QuoMaintPlansTextBox
        '
        Me.QuoMaintPlansTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblQuoteBindingSource, "quoMaintPlans", True))
        Me.QuoMaintPlansTextBox.Location = New System.Drawing.Point(156, 86)
        Me.QuoMaintPlansTextBox.Name = "QuoMaintPlansTextBox"
        Me.QuoMaintPlansTextBox.Size = New System.Drawing.Size(44, 22)
        Me.QuoMaintPlansTextBox.TabIndex = 61
        Me.QuoMaintPlansTextBox.TabStop = False
        '
        'btnHideRows
        '
        Me.btnHideRows.Location = New System.Drawing.Point(19, 9)
        Me.btnHideRows.Name = "btnHideRows"
        Me.btnHideRows.Size = New System.Drawing.Size(194, 19)
        Me.btnHideRows.TabIndex = 60
        Me.btnHideRows.Tag = "1"
        Me.btnHideRows.Text = "Hide Selected Rows"
        '
        'chkHideDimensions
        '
        Me.chkHideDimensions.AutoSize = True
        Me.chkHideDimensions.Location = New System.Drawing.Point(19, 34)
        Me.chkHideDimensions.Name = "chkHideDimensions"
        Me.chkHideDimensions.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkHideDimensions.Size = New System.Drawing.Size(144, 17)
        Me.chkHideDimensions.TabIndex = 35
        Me.chkHideDimensions.Text = "Hide dimensions on print:"
        Me.chkHideDimensions.UseVisualStyleBackColor = True
        '
        'lblPackages
        '
        Me.lblPackages.AutoSize = True
        Me.lblPackages.Location = New System.Drawing.Point(228, 1)
        Me.lblPackages.Name = "lblPackages"
        Me.lblPackages.Size = New System.Drawing.Size(80, 13)
        Me.lblPackages.TabIndex = 34
        Me.lblPackages.Text = "Add Packages:"
        '
        'chkdPackages
        '
        Me.chkdPackages.CheckOnClick = True
        Me.chkdPackages.DataSource = Me.TblPackageBindingSource
        Me.chkdPackages.DisplayMember = "tblPackageName"
        Me.chkdPackages.Location = New System.Drawing.Point(314, 1)
        Me.chkdPackages.Name = "chkdPackages"
        Me.chkdPackages.Size = New System.Drawing.Size(209, 82)
        Me.chkdPackages.TabIndex = 33
        Me.chkdPackages.ValueMember = "tblMaintenanceID"
        '
        'TblPackageBindingSource
        '
        Me.TblPackageBindingSource.DataMember = "tblPackage"
        Me.TblPackageBindingSource.DataSource = Me.CleanersmateDataSet
        '
        'lblMaintPlans
        '
        Me.lblMaintPlans.AutoSize = True
        Me.lblMaintPlans.Location = New System.Drawing.Point(594, 1)
        Me.lblMaintPlans.Name = "lblMaintPlans"
        Me.lblMaintPlans.Size = New System.Drawing.Size(123, 13)
        Me.lblMaintPlans.TabIndex = 31
        Me.lblMaintPlans.Text = "Add Maintenance Plans:"
        '
        'chkdMaintenancePlans
        '
        Me.chkdMaintenancePlans.CheckOnClick = True
        Me.chkdMaintenancePlans.DataSource = Me.TblMaintenanceBindingSource
        Me.chkdMaintenancePlans.DisplayMember = "tblMaintenanceName"
        Me.chkdMaintenancePlans.Location = New System.Drawing.Point(723, 1)
        Me.chkdMaintenancePlans.Name = "chkdMaintenancePlans"
        Me.chkdMaintenancePlans.Size = New System.Drawing.Size(209, 82)
        Me.chkdMaintenancePlans.TabIndex = 30
        Me.chkdMaintenancePlans.ValueMember = "tblMaintenanceID"
        '
        'TblMaintenanceBindingSource
        '
        Me.TblMaintenanceBindingSource.DataMember = "tblMaintenance"
        Me.TblMaintenanceBindingSource.DataSource = Me.CleanersmateDataSet
        '
        'pnlButtons
        '
        Me.pnlButtons.BackColor = System.Drawing.SystemColors.Control
        Me.pnlButtons.Controls.Add(Me.btnPrint)
        Me.pnlButtons.Controls.Add(Me.btnCancel)
        Me.pnlButtons.Controls.Add(Me.btnSave)
        Me.pnlButtons.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlButtons.Location = New System.Drawing.Point(0, 97)
        Me.pnlButtons.Name = "pnlButtons"
        Me.pnlButtons.Size = New System.Drawing.Size(992, 40)
        Me.pnlButtons.TabIndex = 29
        '
        'btnPrint
        '
        Me.btnPrint.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPrint.Image = CType(resources.GetObject("btnPrint.Image"), System.Drawing.Image)
        Me.btnPrint.Location = New System.Drawing.Point(644, 3)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.btnPrint.Size = New System.Drawing.Size(83, 27)
        Me.btnPrint.TabIndex = 2
        Me.btnPrint.Text = "Print"
        Me.btnPrint.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnPrint.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancel.Image = CType(resources.GetObject("btnCancel.Image"), System.Drawing.Image)
        Me.btnCancel.Location = New System.Drawing.Point(830, 3)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.btnCancel.Size = New System.Drawing.Size(83, 27)
        Me.btnCancel.TabIndex = 1
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'btnSave
        '
        Me.btnSave.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSave.Image = CType(resources.GetObject("btnSave.Image"), System.Drawing.Image)
        Me.btnSave.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnSave.Location = New System.Drawing.Point(733, 3)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.btnSave.Size = New System.Drawing.Size(91, 27)
        Me.btnSave.TabIndex = 0
        Me.btnSave.Text = "Save"
        Me.btnSave.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnSave.UseVisualStyleBackColor = True
        '
        'PlSubtractionReasonBindingSource
        '
        Me.PlSubtractionReasonBindingSource.DataMember = "plSubtractionReason"
        Me.PlSubtractionReasonBindingSource.DataSource = Me.CleanersmateDataSet
        '
        'TblQuoteItemTableAdapter
        '
        Me.TblQuoteItemTableAdapter.ClearBeforeFill = True
        '
        'TblQuoteTableAdapter
        '
        Me.TblQuoteTableAdapter.ClearBeforeFill = True
        '
        'ToolTip1
        '
        Me.ToolTip1.AutomaticDelay = 0
        Me.ToolTip1.AutoPopDelay = 5000
        Me.ToolTip1.InitialDelay = 0
        Me.ToolTip1.ReshowDelay = 0
        Me.ToolTip1.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        '
        'TblPackageLocationTableAdapter
        '
        Me.TblPackageLocationTableAdapter.ClearBeforeFill = True
        '
        'TblPackageItemTableAdapter
        '
        Me.TblPackageItemTableAdapter.ClearBeforeFill = True
        '
        'TblMaintenanceTableAdapter
        '
        Me.TblMaintenanceTableAdapter.ClearBeforeFill = True
        '
        'TblPackageTableAdapter
        '
        Me.TblPackageTableAdapter.ClearBeforeFill = True
        '
        'PlSubtractionReasonTableAdapter
        '
        Me.PlSubtractionReasonTableAdapter.ClearBeforeFill = True
        '
        'frmQuoteMaster
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(992, 666)
        Me.Controls.Add(Me.spltMain)
        Me.Name = "frmQuoteMaster"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Quote Master"
        CType(Me.spltMain, System.ComponentModel.ISupportInitialize).EndInit()
        Me.spltMain.ResumeLayout(False)
        CType(Me.grdQuotes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblQuoteItemBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CleanersmateDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdvwQuoteLines, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.repChkHide, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.repLkpLocation, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblPackageLocationBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.repCboLocation, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.repLkpItem, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblPackageItemBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.repCboSubReason, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pnlHeader, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlHeader.ResumeLayout(False)
        Me.pnlHeader.PerformLayout()
        Me.grpNotes.ResumeLayout(False)
        CType(Me.TblQuoteBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpInvoiceClient.ResumeLayout(False)
        Me.grpInvoiceClient.PerformLayout()
        CType(Me.imgHelpGoTo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgRefresh, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkdPackages, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblPackageBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkdMaintenancePlans, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblMaintenanceBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlButtons.ResumeLayout(False)
        CType(Me.PlSubtractionReasonBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
