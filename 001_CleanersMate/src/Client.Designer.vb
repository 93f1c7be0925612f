Partial Class Client
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim CliAccessLabel As System.Windows.Forms.Label
        Dim CliAdd1Label As System.Windows.Forms.Label
        Dim CliAdd2Label As System.Windows.Forms.Label
        Dim CliAdd3Label As System.Windows.Forms.Label
        Dim CliBusinessNameLabel As System.Windows.Forms.Label
        Dim CliClientFirstNameLabel As System.Windows.Forms.Label
        Dim CliClientLastNameLabel As System.Windows.Forms.Label
        Dim CliClientRefLabel As System.Windows.Forms.Label
        Dim CliClientTypeIdLabel As System.Windows.Forms.Label
        Dim CliCreated_dtLabel As System.Windows.Forms.Label
        Dim CliDeptLabel As System.Windows.Forms.Label
        Dim CliEmailLabel As System.Windows.Forms.Label
        Dim CliFaxNoLabel As System.Windows.Forms.Label
        Dim CliHomeTelLabel As System.Windows.Forms.Label
        Dim CliMobileLabel As System.Windows.Forms.Label
        Dim CliNoMailLabel As System.Windows.Forms.Label
        Dim CliNotesLabel As System.Windows.Forms.Label
        Dim CliSourceIDLabel As System.Windows.Forms.Label
        Dim CliTitleIDLabel As System.Windows.Forms.Label
        Dim CliWorkTelLabel As System.Windows.Forms.Label
        Dim InvoiceTotalLabel As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim superToolTip7 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim toolTipTitleItem3 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim toolTipItem3 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Client))
        Dim DataGridViewCellStyle33 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle39 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle68 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle69 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle63 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle64 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle65 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle66 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle34 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle35 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle36 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle37 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle38 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle70 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle71 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle72 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle73 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle74 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle40 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle41 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle42 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle43 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle44 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle45 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle46 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle47 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle48 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle49 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle50 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.lblTown = New System.Windows.Forms.Label()
        Me.lblCounty = New System.Windows.Forms.Label()
        Me.lblPostCode = New System.Windows.Forms.Label()
        Me.spltClientHoriz = New System.Windows.Forms.SplitContainer()
        Me.CliDeptTextBox = New System.Windows.Forms.TextBox()
        Me.TblClientBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CleanersmateDataSet = New CleanersMate.cleanersmateDataSet()
        Me.pagesDuplicates = New DevExpress.XtraTab.XtraTabControl()
        Me.tabDuplicates = New DevExpress.XtraTab.XtraTabPage()
        Me.lblDuplicateSelected = New DevExpress.XtraEditors.LabelControl()
        Me.btnDuplicateKeep = New DevExpress.XtraEditors.SimpleButton()
        Me.btnDuplicateLoad = New DevExpress.XtraEditors.SimpleButton()
        Me.lblDuplicates = New DevExpress.XtraEditors.LabelControl()
        Me.grdDuplicates = New DevExpress.XtraGrid.GridControl()
        Me.ClientDuplicatesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.vwDuplicates = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colcliClientID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colcliClientRef = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colcliBusinessName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colcliClientFirstName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colcliClientLastName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colcliAdd1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colcliPostCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.CliAccessComboBoxEdit = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.btnClientSMS = New System.Windows.Forms.Button()
        Me.CliFaxNoTextBox = New System.Windows.Forms.TextBox()
        Me.CliBusinessNameTextBox = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.CliNoMailCheckBox = New System.Windows.Forms.CheckBox()
        Me.CliClientTypeIdComboBox = New System.Windows.Forms.ComboBox()
        Me.PlClientTypeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.strpClient = New System.Windows.Forms.ToolStrip()
        Me.strpbtnNew = New System.Windows.Forms.ToolStripButton()
        Me.strpbtnDelete = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.strpbtnEmail = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.strpbtnInvoice = New System.Windows.Forms.ToolStripButton()
        Me.sepInvoices = New System.Windows.Forms.ToolStripSeparator()
        Me.strpbtnQuotes = New System.Windows.Forms.ToolStripButton()
        Me.strpbtnQuoteMaster = New System.Windows.Forms.ToolStripButton()
        Me.sepQuoteMaster = New System.Windows.Forms.ToolStripSeparator()
        Me.strpbtnLetters = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.strpbtnStatement = New System.Windows.Forms.ToolStripButton()
        Me.stpsepSchedule = New System.Windows.Forms.ToolStripSeparator()
        Me.stpbtnSchedule = New System.Windows.Forms.ToolStripButton()
        Me.CliClientRefTextBox = New System.Windows.Forms.TextBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.lnkViewMap = New System.Windows.Forms.LinkLabel()
        Me.CliTitleIDComboBox = New System.Windows.Forms.ComboBox()
        Me.PlTitleBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.btnClientEmail = New System.Windows.Forms.Button()
        Me.lblLine3 = New System.Windows.Forms.Label()
        Me.lblLine1 = New System.Windows.Forms.Label()
        Me.CliSourceIDComboBox = New System.Windows.Forms.ComboBox()
        Me.PlSourceBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CliClientIDTextBox = New System.Windows.Forms.TextBox()
        Me.CliClientFirstNameTextBox = New System.Windows.Forms.TextBox()
        Me.CliClientLastNameTextBox = New System.Windows.Forms.TextBox()
        Me.CliAdd1TextBox = New System.Windows.Forms.TextBox()
        Me.CliAdd2TextBox = New System.Windows.Forms.TextBox()
        Me.CliAdd3TextBox = New System.Windows.Forms.TextBox()
        Me.CliTownTextBox = New System.Windows.Forms.TextBox()
        Me.CliCountyTextBox = New System.Windows.Forms.TextBox()
        Me.CliPostCodeTextBox = New System.Windows.Forms.TextBox()
        Me.CliHomeTelTextBox = New System.Windows.Forms.TextBox()
        Me.CliWorkTelTextBox = New System.Windows.Forms.TextBox()
        Me.CliMobileTextBox = New System.Windows.Forms.TextBox()
        Me.CliEmailTextBox = New System.Windows.Forms.TextBox()
        Me.CliCreated_dtDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.CliNotesTextBox = New System.Windows.Forms.TextBox()
        Me.CliFilesLocTextBox = New System.Windows.Forms.TextBox()
        Me.tabClientExtras = New System.Windows.Forms.TabControl()
        Me.pgeInvoices = New System.Windows.Forms.TabPage()
        Me.InvoiceTotalTextBox = New System.Windows.Forms.TextBox()
        Me.TblInvoiceDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.invInvoiceNumber = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.invServicesSummary = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.invInvoiceTermsID = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.PlPaymentTermsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.invInvoiceTotal = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clmView = New System.Windows.Forms.DataGridViewImageColumn()
        Me.TblInvoiceBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.toolInvoices = New System.Windows.Forms.ToolStrip()
        Me.ToolStripLabel2 = New System.Windows.Forms.ToolStripLabel()
        Me.NewToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.OpenToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.PrintToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.EmailToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.toolStripSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.CopyToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.pgeQuotes = New System.Windows.Forms.TabPage()
        Me.TblQuoteDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewComboBoxColumn1 = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewImageColumn1 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.TblQuoteBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.toolQuotes = New System.Windows.Forms.ToolStrip()
        Me.ToolStripLabel3 = New System.Windows.Forms.ToolStripLabel()
        Me.NewQToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.OpenQToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.PrintQToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.EmailQToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.CopyQToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.pgeQuoteMaster = New System.Windows.Forms.TabPage()
        Me.TblQuoteMasterDataGridView = New System.Windows.Forms.DataGridView()
        Me.QuoQuoteIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.QuoQuoteNumberDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.QuoTypeIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.TblPackageTypeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.QuoQuoteCreateddtDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.QuoQuoteJobdtDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.QuoQuoteAddressDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.QuoQuoteNotesDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TblQuoteBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.toolQuoteMaster = New System.Windows.Forms.ToolStrip()
        Me.ToolStripLabel5 = New System.Windows.Forms.ToolStripLabel()
        Me.NewQMToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.OpenQMToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton4 = New System.Windows.Forms.ToolStripButton()
        Me.pgeMarketing = New System.Windows.Forms.TabPage()
        Me.QryMarketingSummaryDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.QryMarketingSummaryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ToolMarketing = New System.Windows.Forms.ToolStrip()
        Me.ToolStripLabel4 = New System.Windows.Forms.ToolStripLabel()
        Me.pgeFiles = New System.Windows.Forms.TabPage()
        Me.treeFiles = New DevExpress.XtraTreeList.TreeList()
        Me.FullName = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.FileName = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.DateModified = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.Type = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.Info = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.pnlCreateClientFolder = New System.Windows.Forms.Panel()
        Me.lnkFileCreateFolder = New System.Windows.Forms.LinkLabel()
        Me.lblNoFilesFolder = New DevExpress.XtraEditors.LabelControl()
        Me.pictFilePreview = New DevExpress.XtraEditors.PictureEdit()
        Me.toolFiles = New System.Windows.Forms.ToolStrip()
        Me.ToolStripLabel6 = New System.Windows.Forms.ToolStripLabel()
        Me.filesAddButton = New System.Windows.Forms.ToolStripButton()
        Me.filesNewFolderButton = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.fileOpenButton = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.filesDeleteButton = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.filesViewFolderButton = New System.Windows.Forms.ToolStripButton()
        Me.TblInvoiceDetailsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TblClientTableAdapter = New CleanersMate.cleanersmateDataSetTableAdapters.tblClientTableAdapter()
        Me.TblClientBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.TblClientBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.errProv = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.TblInvoiceTableAdapter = New CleanersMate.cleanersmateDataSetTableAdapters.tblInvoiceTableAdapter()
        Me.PlTitleTableAdapter = New CleanersMate.cleanersmateDataSetTableAdapters.plTitleTableAdapter()
        Me.PlClientTypeTableAdapter = New CleanersMate.cleanersmateDataSetTableAdapters.plClientTypeTableAdapter()
        Me.PlSourceTableAdapter = New CleanersMate.cleanersmateDataSetTableAdapters.plSourceTableAdapter()
        Me.pnlButtons = New System.Windows.Forms.Panel()
        Me.lblWait = New System.Windows.Forms.Label()
        Me.imgWaitAnim = New System.Windows.Forms.PictureBox()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.PlPaymentTermsTableAdapter = New CleanersMate.cleanersmateDataSetTableAdapters.plPaymentTermsTableAdapter()
        Me.TblInvoiceDetailsTableAdapter = New CleanersMate.cleanersmateDataSetTableAdapters.tblInvoiceDetailsTableAdapter()
        Me.TblQuoteTableAdapter = New CleanersMate.cleanersmateDataSetTableAdapters.tblInvoiceTableAdapter()
        Me.QryInvoiceReportTableAdapter = New CleanersMate.cleanersmateDataSetTableAdapters.plSourceTableAdapter()
        Me.QryInvoiceReportTableAdapter1 = New CleanersMate.cleanersmateDataSetTableAdapters.qryInvoiceReportTableAdapter()
        Me.QryInvoiceReportBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.QryMarketingSummaryTableAdapter = New CleanersMate.cleanersmateDataSetTableAdapters.qryMarketingSummaryTableAdapter()
        Me.TblQuoteTableAdapter1 = New CleanersMate.cleanersmateDataSetTableAdapters.tblQuoteTableAdapter()
        Me.TblPackageTypeTableAdapter = New CleanersMate.cleanersmateDataSetTableAdapters.tblPackageTypeTableAdapter()
        Me.filedlgNewFile = New System.Windows.Forms.OpenFileDialog()
        CliClientFirstNameLabel = New System.Windows.Forms.Label()
        CliClientLastNameLabel = New System.Windows.Forms.Label()
        CliAdd1Label = New System.Windows.Forms.Label()
        CliAdd2Label = New System.Windows.Forms.Label()
        CliAdd3Label = New System.Windows.Forms.Label()
        CliHomeTelLabel = New System.Windows.Forms.Label()
        CliWorkTelLabel = New System.Windows.Forms.Label()
        CliMobileLabel = New System.Windows.Forms.Label()
        CliEmailLabel = New System.Windows.Forms.Label()
        CliCreated_dtLabel = New System.Windows.Forms.Label()
        CliNotesLabel = New System.Windows.Forms.Label()
        CliSourceIDLabel = New System.Windows.Forms.Label()
        CliTitleIDLabel = New System.Windows.Forms.Label()
        CliClientRefLabel = New System.Windows.Forms.Label()
        Label1 = New System.Windows.Forms.Label()
        InvoiceTotalLabel = New System.Windows.Forms.Label()
        CliClientTypeIdLabel = New System.Windows.Forms.Label()
        CliNoMailLabel = New System.Windows.Forms.Label()
        CliBusinessNameLabel = New System.Windows.Forms.Label()
        CliFaxNoLabel = New System.Windows.Forms.Label()
        CliAccessLabel = New System.Windows.Forms.Label()
        CliDeptLabel = New System.Windows.Forms.Label()
        Me.spltClientHoriz.Panel1.SuspendLayout()
        Me.spltClientHoriz.Panel2.SuspendLayout()
        Me.spltClientHoriz.SuspendLayout()
        CType(Me.TblClientBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CleanersmateDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pagesDuplicates, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pagesDuplicates.SuspendLayout()
        Me.tabDuplicates.SuspendLayout()
        CType(Me.grdDuplicates, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClientDuplicatesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vwDuplicates, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CliAccessComboBoxEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PlClientTypeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.strpClient.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PlTitleBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PlSourceBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabClientExtras.SuspendLayout()
        Me.pgeInvoices.SuspendLayout()
        CType(Me.TblInvoiceDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PlPaymentTermsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblInvoiceBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.toolInvoices.SuspendLayout()
        Me.pgeQuotes.SuspendLayout()
        CType(Me.TblQuoteDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblQuoteBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.toolQuotes.SuspendLayout()
        Me.pgeQuoteMaster.SuspendLayout()
        CType(Me.TblQuoteMasterDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblPackageTypeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblQuoteBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.toolQuoteMaster.SuspendLayout()
        Me.pgeMarketing.SuspendLayout()
        CType(Me.QryMarketingSummaryDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.QryMarketingSummaryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolMarketing.SuspendLayout()
        Me.pgeFiles.SuspendLayout()
        CType(Me.treeFiles, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlCreateClientFolder.SuspendLayout()
        CType(Me.pictFilePreview.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.toolFiles.SuspendLayout()
        CType(Me.TblInvoiceDetailsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblClientBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TblClientBindingNavigator.SuspendLayout()
        CType(Me.errProv, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlButtons.SuspendLayout()
        CType(Me.imgWaitAnim, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.QryInvoiceReportBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        'CliClientFirstNameLabel
        CliClientFirstNameLabel.AutoSize = True
        CliClientFirstNameLabel.Location = New System.Drawing.Point(26, 107)
        CliClientFirstNameLabel.Name = "CliClientFirstNameLabel"
        CliClientFirstNameLabel.Size = New System.Drawing.Size(60, 13)
        CliClientFirstNameLabel.TabIndex = 2
        CliClientFirstNameLabel.Text = "First Name:"
        'CliClientLastNameLabel
        CliClientLastNameLabel.AutoSize = True
        CliClientLastNameLabel.Location = New System.Drawing.Point(26, 133)
        CliClientLastNameLabel.Name = "CliClientLastNameLabel"
        CliClientLastNameLabel.Size = New System.Drawing.Size(61, 13)
        CliClientLastNameLabel.TabIndex = 4
        CliClientLastNameLabel.Text = "Last Name:"
        'CliAdd1Label
        CliAdd1Label.AutoSize = True
        CliAdd1Label.Location = New System.Drawing.Point(26, 182)
        CliAdd1Label.Name = "CliAdd1Label"
        CliAdd1Label.Size = New System.Drawing.Size(57, 13)
        CliAdd1Label.TabIndex = 8
        CliAdd1Label.Text = "Address 1:"
        'CliAdd2Label
        CliAdd2Label.AutoSize = True
        CliAdd2Label.Location = New System.Drawing.Point(26, 208)
        CliAdd2Label.Name = "CliAdd2Label"
        CliAdd2Label.Size = New System.Drawing.Size(57, 13)
        CliAdd2Label.TabIndex = 10
        CliAdd2Label.Text = "Address 2:"
        'CliAdd3Label
        CliAdd3Label.AutoSize = True
        CliAdd3Label.Location = New System.Drawing.Point(26, 234)
        CliAdd3Label.Name = "CliAdd3Label"
        CliAdd3Label.Size = New System.Drawing.Size(57, 13)
        CliAdd3Label.TabIndex = 12
        CliAdd3Label.Text = "Address 3:"
        'CliHomeTelLabel
        CliHomeTelLabel.AutoSize = True
        CliHomeTelLabel.Location = New System.Drawing.Point(367, 81)
        CliHomeTelLabel.Name = "CliHomeTelLabel"
        CliHomeTelLabel.Size = New System.Drawing.Size(56, 13)
        CliHomeTelLabel.TabIndex = 20
        CliHomeTelLabel.Text = "Home Tel:"
        'CliWorkTelLabel
        CliWorkTelLabel.AutoSize = True
        CliWorkTelLabel.Location = New System.Drawing.Point(367, 107)
        CliWorkTelLabel.Name = "CliWorkTelLabel"
        CliWorkTelLabel.Size = New System.Drawing.Size(54, 13)
        CliWorkTelLabel.TabIndex = 22
        CliWorkTelLabel.Text = "Work Tel:"
        'CliMobileLabel
        CliMobileLabel.AutoSize = True
        CliMobileLabel.Location = New System.Drawing.Point(367, 159)
        CliMobileLabel.Name = "CliMobileLabel"
        CliMobileLabel.Size = New System.Drawing.Size(41, 13)
        CliMobileLabel.TabIndex = 24
        CliMobileLabel.Text = "Mobile:"
        'CliEmailLabel
        CliEmailLabel.AutoSize = True
        CliEmailLabel.Location = New System.Drawing.Point(367, 185)
        CliEmailLabel.Name = "CliEmailLabel"
        CliEmailLabel.Size = New System.Drawing.Size(35, 13)
        CliEmailLabel.TabIndex = 26
        CliEmailLabel.Text = "Email:"
        'CliCreated_dtLabel
        CliCreated_dtLabel.AutoSize = True
        CliCreated_dtLabel.Location = New System.Drawing.Point(367, 308)
        CliCreated_dtLabel.Name = "CliCreated_dtLabel"
        CliCreated_dtLabel.Size = New System.Drawing.Size(62, 13)
        CliCreated_dtLabel.TabIndex = 36
        CliCreated_dtLabel.Text = "Created on:"
        'CliNotesLabel
        CliNotesLabel.AutoSize = True
        CliNotesLabel.Location = New System.Drawing.Point(26, 357)
        CliNotesLabel.Name = "CliNotesLabel"
        CliNotesLabel.Size = New System.Drawing.Size(38, 13)
        CliNotesLabel.TabIndex = 38
        CliNotesLabel.Text = "Notes:"
        'CliSourceIDLabel
        CliSourceIDLabel.AutoSize = True
        CliSourceIDLabel.Location = New System.Drawing.Point(367, 255)
        CliSourceIDLabel.Name = "CliSourceIDLabel"
        CliSourceIDLabel.Size = New System.Drawing.Size(51, 13)
        CliSourceIDLabel.TabIndex = 41
        CliSourceIDLabel.Text = "Source: *"
        'CliTitleIDLabel
        CliTitleIDLabel.AutoSize = True
        CliTitleIDLabel.Location = New System.Drawing.Point(26, 81)
        CliTitleIDLabel.Name = "CliTitleIDLabel"
        CliTitleIDLabel.Size = New System.Drawing.Size(30, 13)
        CliTitleIDLabel.TabIndex = 47
        CliTitleIDLabel.Text = "Title:"
        'CliClientRefLabel
        CliClientRefLabel.AutoSize = True
        CliClientRefLabel.Location = New System.Drawing.Point(367, 55)
        CliClientRefLabel.Name = "CliClientRefLabel"
        CliClientRefLabel.Size = New System.Drawing.Size(89, 13)
        CliClientRefLabel.TabIndex = 53
        CliClientRefLabel.Text = "Client Reference:"
        'Label1
        Label1.AutoSize = True
        Label1.Location = New System.Drawing.Point(605, 50)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(21, 13)
        Label1.TabIndex = 54
        Label1.Text = "ID:"
        Label1.Visible = False
        'InvoiceTotalLabel
        InvoiceTotalLabel.AutoSize = True
        InvoiceTotalLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        InvoiceTotalLabel.Location = New System.Drawing.Point(568, 188)
        InvoiceTotalLabel.Name = "InvoiceTotalLabel"
        InvoiceTotalLabel.Size = New System.Drawing.Size(80, 13)
        InvoiceTotalLabel.TabIndex = 56
        InvoiceTotalLabel.Text = "Total Spend:"
        'CliClientTypeIdLabel
        CliClientTypeIdLabel.AutoSize = True
        CliClientTypeIdLabel.Location = New System.Drawing.Point(367, 229)
        CliClientTypeIdLabel.Name = "CliClientTypeIdLabel"
        CliClientTypeIdLabel.Size = New System.Drawing.Size(70, 13)
        CliClientTypeIdLabel.TabIndex = 55
        CliClientTypeIdLabel.Text = "Client Type: *"
        'CliNoMailLabel
        CliNoMailLabel.AutoSize = True
        CliNoMailLabel.Location = New System.Drawing.Point(635, 229)
        CliNoMailLabel.Name = "CliNoMailLabel"
        CliNoMailLabel.Size = New System.Drawing.Size(47, 13)
        CliNoMailLabel.TabIndex = 55
        CliNoMailLabel.Text = "Opt Out:"
        'CliBusinessNameLabel
        CliBusinessNameLabel.AutoSize = True
        CliBusinessNameLabel.Location = New System.Drawing.Point(26, 54)
        CliBusinessNameLabel.Name = "CliBusinessNameLabel"
        CliBusinessNameLabel.Size = New System.Drawing.Size(83, 13)
        CliBusinessNameLabel.TabIndex = 58
        CliBusinessNameLabel.Text = "Business Name:"
        'CliFaxNoLabel
        CliFaxNoLabel.AutoSize = True
        CliFaxNoLabel.Location = New System.Drawing.Point(367, 133)
        CliFaxNoLabel.Name = "CliFaxNoLabel"
        CliFaxNoLabel.Size = New System.Drawing.Size(44, 13)
        CliFaxNoLabel.TabIndex = 58
        CliFaxNoLabel.Text = "Fax No:"
        'CliAccessLabel
        CliAccessLabel.AutoSize = True
        CliAccessLabel.Location = New System.Drawing.Point(367, 282)
        CliAccessLabel.Name = "CliAccessLabel"
        CliAccessLabel.Size = New System.Drawing.Size(45, 13)
        CliAccessLabel.TabIndex = 59
        CliAccessLabel.Text = "Access:"
        'CliDeptLabel
        CliDeptLabel.AutoSize = True
        CliDeptLabel.Location = New System.Drawing.Point(218, 81)
        CliDeptLabel.Name = "CliDeptLabel"
        CliDeptLabel.Size = New System.Drawing.Size(33, 13)
        CliDeptLabel.TabIndex = 61
        CliDeptLabel.Text = "Dept:"
        'lblTown
        Me.lblTown.AutoSize = True
        Me.lblTown.Location = New System.Drawing.Point(26, 260)
        Me.lblTown.Name = "lblTown"
        Me.lblTown.Size = New System.Drawing.Size(37, 13)
        Me.lblTown.TabIndex = 14
        Me.lblTown.Text = "Town:"
        'lblCounty
        Me.lblCounty.AutoSize = True
        Me.lblCounty.Location = New System.Drawing.Point(26, 286)
        Me.lblCounty.Name = "lblCounty"
        Me.lblCounty.Size = New System.Drawing.Size(43, 13)
        Me.lblCounty.TabIndex = 16
        Me.lblCounty.Text = "County:"
        'lblPostCode
        Me.lblPostCode.AutoSize = True
        Me.lblPostCode.Location = New System.Drawing.Point(26, 312)
        Me.lblPostCode.Name = "lblPostCode"
        Me.lblPostCode.Size = New System.Drawing.Size(59, 13)
        Me.lblPostCode.TabIndex = 18
        Me.lblPostCode.Text = "Post Code:"
        'spltClientHoriz
        Me.spltClientHoriz.Dock = System.Windows.Forms.DockStyle.Top
        Me.spltClientHoriz.Location = New System.Drawing.Point(0, 0)
        Me.spltClientHoriz.Name = "spltClientHoriz"
        Me.spltClientHoriz.Orientation = System.Windows.Forms.Orientation.Horizontal
        'spltClientHoriz.Panel1
        Me.spltClientHoriz.Panel1.AutoScroll = True
        Me.spltClientHoriz.Panel1.BackColor = System.Drawing.SystemColors.Control
        Me.spltClientHoriz.Panel1.Controls.Add(CliDeptLabel)
        Me.spltClientHoriz.Panel1.Controls.Add(Me.CliDeptTextBox)
        Me.spltClientHoriz.Panel1.Controls.Add(Me.pagesDuplicates)
        Me.spltClientHoriz.Panel1.Controls.Add(CliAccessLabel)
        Me.spltClientHoriz.Panel1.Controls.Add(Me.CliAccessComboBoxEdit)
        Me.spltClientHoriz.Panel1.Controls.Add(Me.btnClientSMS)
        Me.spltClientHoriz.Panel1.Controls.Add(CliFaxNoLabel)
        Me.spltClientHoriz.Panel1.Controls.Add(Me.CliFaxNoTextBox)
        Me.spltClientHoriz.Panel1.Controls.Add(CliBusinessNameLabel)
        Me.spltClientHoriz.Panel1.Controls.Add(Me.CliBusinessNameTextBox)
        Me.spltClientHoriz.Panel1.Controls.Add(Me.Label3)
        Me.spltClientHoriz.Panel1.Controls.Add(Me.Label2)
        Me.spltClientHoriz.Panel1.Controls.Add(CliNoMailLabel)
        Me.spltClientHoriz.Panel1.Controls.Add(Me.CliNoMailCheckBox)
        Me.spltClientHoriz.Panel1.Controls.Add(CliClientTypeIdLabel)
        Me.spltClientHoriz.Panel1.Controls.Add(Me.CliClientTypeIdComboBox)
        Me.spltClientHoriz.Panel1.Controls.Add(Me.strpClient)
        Me.spltClientHoriz.Panel1.Controls.Add(Label1)
        Me.spltClientHoriz.Panel1.Controls.Add(CliClientRefLabel)
        Me.spltClientHoriz.Panel1.Controls.Add(Me.CliClientRefTextBox)
        Me.spltClientHoriz.Panel1.Controls.Add(Me.PictureBox1)
        Me.spltClientHoriz.Panel1.Controls.Add(Me.lnkViewMap)
        Me.spltClientHoriz.Panel1.Controls.Add(CliTitleIDLabel)
        Me.spltClientHoriz.Panel1.Controls.Add(Me.CliTitleIDComboBox)
        Me.spltClientHoriz.Panel1.Controls.Add(Me.btnClientEmail)
        Me.spltClientHoriz.Panel1.Controls.Add(Me.lblLine3)
        Me.spltClientHoriz.Panel1.Controls.Add(Me.lblLine1)
        Me.spltClientHoriz.Panel1.Controls.Add(CliSourceIDLabel)
        Me.spltClientHoriz.Panel1.Controls.Add(Me.CliSourceIDComboBox)
        Me.spltClientHoriz.Panel1.Controls.Add(Me.CliClientIDTextBox)
        Me.spltClientHoriz.Panel1.Controls.Add(CliClientFirstNameLabel)
        Me.spltClientHoriz.Panel1.Controls.Add(Me.CliClientFirstNameTextBox)
        Me.spltClientHoriz.Panel1.Controls.Add(CliClientLastNameLabel)
        Me.spltClientHoriz.Panel1.Controls.Add(Me.CliClientLastNameTextBox)
        Me.spltClientHoriz.Panel1.Controls.Add(CliAdd1Label)
        Me.spltClientHoriz.Panel1.Controls.Add(Me.CliAdd1TextBox)
        Me.spltClientHoriz.Panel1.Controls.Add(CliAdd2Label)
        Me.spltClientHoriz.Panel1.Controls.Add(Me.CliAdd2TextBox)
        Me.spltClientHoriz.Panel1.Controls.Add(CliAdd3Label)
        Me.spltClientHoriz.Panel1.Controls.Add(Me.CliAdd3TextBox)
        Me.spltClientHoriz.Panel1.Controls.Add(Me.lblTown)
        Me.spltClientHoriz.Panel1.Controls.Add(Me.CliTownTextBox)
        Me.spltClientHoriz.Panel1.Controls.Add(Me.lblCounty)
        Me.spltClientHoriz.Panel1.Controls.Add(Me.CliCountyTextBox)
        Me.spltClientHoriz.Panel1.Controls.Add(Me.lblPostCode)
        Me.spltClientHoriz.Panel1.Controls.Add(Me.CliPostCodeTextBox)
        Me.spltClientHoriz.Panel1.Controls.Add(CliHomeTelLabel)
        Me.spltClientHoriz.Panel1.Controls.Add(Me.CliHomeTelTextBox)
        Me.spltClientHoriz.Panel1.Controls.Add(CliWorkTelLabel)
        Me.spltClientHoriz.Panel1.Controls.Add(Me.CliWorkTelTextBox)
        Me.spltClientHoriz.Panel1.Controls.Add(CliMobileLabel)
        Me.spltClientHoriz.Panel1.Controls.Add(Me.CliMobileTextBox)
        Me.spltClientHoriz.Panel1.Controls.Add(CliEmailLabel)
        Me.spltClientHoriz.Panel1.Controls.Add(Me.CliEmailTextBox)
        Me.spltClientHoriz.Panel1.Controls.Add(CliCreated_dtLabel)
        Me.spltClientHoriz.Panel1.Controls.Add(Me.CliCreated_dtDateTimePicker)
        Me.spltClientHoriz.Panel1.Controls.Add(CliNotesLabel)
        Me.spltClientHoriz.Panel1.Controls.Add(Me.CliNotesTextBox)
        Me.spltClientHoriz.Panel1.Controls.Add(Me.CliFilesLocTextBox)
        'spltClientHoriz.Panel2
        Me.spltClientHoriz.Panel2.BackColor = System.Drawing.SystemColors.Control
        Me.spltClientHoriz.Panel2.Controls.Add(Me.tabClientExtras)
        Me.spltClientHoriz.Panel2.Padding = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.spltClientHoriz.Size = New System.Drawing.Size(788, 661)
        Me.spltClientHoriz.SplitterDistance = 416
        Me.spltClientHoriz.TabIndex = 0
        'CliDeptTextBox
        Me.CliDeptTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblClientBindingSource, "cliDept", True))
        Me.CliDeptTextBox.Location = New System.Drawing.Point(257, 78)
        Me.CliDeptTextBox.Name = "CliDeptTextBox"
        Me.CliDeptTextBox.Size = New System.Drawing.Size(78, 20)
        Me.CliDeptTextBox.TabIndex = 3
        'TblClientBindingSource
        Me.TblClientBindingSource.DataMember = "tblClient"
        Me.TblClientBindingSource.DataSource = Me.CleanersmateDataSet
        'CleanersmateDataSet
        Me.CleanersmateDataSet.DataSetName = "cleanersmateDataSet"
        Me.CleanersmateDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        'pagesDuplicates
        Me.pagesDuplicates.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.pagesDuplicates.Appearance.Options.UseBackColor = True
        Me.pagesDuplicates.Location = New System.Drawing.Point(346, 58)
        Me.pagesDuplicates.Name = "pagesDuplicates"
        Me.pagesDuplicates.SelectedTabPage = Me.tabDuplicates
        Me.pagesDuplicates.ShowTabHeader = DevExpress.Utils.DefaultBoolean.[False]
        Me.pagesDuplicates.Size = New System.Drawing.Size(430, 293)
        Me.pagesDuplicates.TabIndex = 61
        Me.pagesDuplicates.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tabDuplicates})
        Me.pagesDuplicates.Visible = False
        'tabDuplicates
        Me.tabDuplicates.Appearance.PageClient.BackColor = System.Drawing.Color.Transparent
        Me.tabDuplicates.Appearance.PageClient.Options.UseBackColor = True
        Me.tabDuplicates.Controls.Add(Me.lblDuplicateSelected)
        Me.tabDuplicates.Controls.Add(Me.btnDuplicateKeep)
        Me.tabDuplicates.Controls.Add(Me.btnDuplicateLoad)
        Me.tabDuplicates.Controls.Add(Me.lblDuplicates)
        Me.tabDuplicates.Controls.Add(Me.grdDuplicates)
        Me.tabDuplicates.Name = "tabDuplicates"
        Me.tabDuplicates.Size = New System.Drawing.Size(423, 286)
        Me.tabDuplicates.Text = "XtraTabPage1"
        'lblDuplicateSelected
        Me.lblDuplicateSelected.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDuplicateSelected.Appearance.ForeColor = System.Drawing.Color.Green
        Me.lblDuplicateSelected.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblDuplicateSelected.Location = New System.Drawing.Point(5, 192)
        Me.lblDuplicateSelected.Name = "lblDuplicateSelected"
        Me.lblDuplicateSelected.Size = New System.Drawing.Size(408, 24)
        Me.lblDuplicateSelected.TabIndex = 4
        Me.lblDuplicateSelected.Text = "No Client selected"
        'btnDuplicateKeep
        Me.btnDuplicateKeep.Location = New System.Drawing.Point(5, 254)
        Me.btnDuplicateKeep.Name = "btnDuplicateKeep"
        Me.btnDuplicateKeep.Size = New System.Drawing.Size(411, 28)
        Me.btnDuplicateKeep.TabIndex = 3
        Me.btnDuplicateKeep.Text = "Keep new record and ignore duplicates"
        'btnDuplicateLoad
        Me.btnDuplicateLoad.Enabled = False
        Me.btnDuplicateLoad.Location = New System.Drawing.Point(5, 220)
        Me.btnDuplicateLoad.Name = "btnDuplicateLoad"
        Me.btnDuplicateLoad.Size = New System.Drawing.Size(411, 28)
        Me.btnDuplicateLoad.TabIndex = 2
        Me.btnDuplicateLoad.Text = "Delete new record and load selected Client"
        'lblDuplicates
        Me.lblDuplicates.Appearance.Font = New System.Drawing.Font("Tahoma", 14.0!, System.Drawing.FontStyle.Bold)
        Me.lblDuplicates.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblDuplicates.Location = New System.Drawing.Point(10, 10)
        Me.lblDuplicates.Name = "lblDuplicates"
        Me.lblDuplicates.Size = New System.Drawing.Size(257, 23)
        Me.lblDuplicates.TabIndex = 1
        Me.lblDuplicates.Text = "Possible Duplicates Found!"
        'grdDuplicates
        Me.grdDuplicates.DataSource = Me.ClientDuplicatesBindingSource
        Me.grdDuplicates.Location = New System.Drawing.Point(5, 40)
        Me.grdDuplicates.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grdDuplicates.MainView = Me.vwDuplicates
        Me.grdDuplicates.Name = "grdDuplicates"
        Me.grdDuplicates.Size = New System.Drawing.Size(411, 149)
        Me.grdDuplicates.TabIndex = 0
        Me.grdDuplicates.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.vwDuplicates})
        'ClientDuplicatesBindingSource
        Me.ClientDuplicatesBindingSource.AllowNew = False
        Me.ClientDuplicatesBindingSource.DataMember = "tblClient"
        Me.ClientDuplicatesBindingSource.DataSource = Me.CleanersmateDataSet
        'vwDuplicates
        Me.vwDuplicates.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colcliClientID, Me.colcliClientRef, Me.colcliBusinessName, Me.colcliClientFirstName, Me.colcliClientLastName, Me.colcliAdd1, Me.colcliPostCode})
        Me.vwDuplicates.GridControl = Me.grdDuplicates
        Me.vwDuplicates.Name = "vwDuplicates"
        Me.vwDuplicates.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.vwDuplicates.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.vwDuplicates.OptionsBehavior.Editable = False
        Me.vwDuplicates.OptionsBehavior.ReadOnly = True
        Me.vwDuplicates.OptionsCustomization.AllowColumnMoving = False
        Me.vwDuplicates.OptionsCustomization.AllowGroup = False
        Me.vwDuplicates.OptionsDetail.EnableMasterViewMode = False
        Me.vwDuplicates.OptionsMenu.EnableColumnMenu = False
        Me.vwDuplicates.OptionsMenu.EnableFooterMenu = False
        Me.vwDuplicates.OptionsMenu.EnableGroupPanelMenu = False
        Me.vwDuplicates.OptionsView.ShowGroupPanel = False
        'colcliClientID
        Me.colcliClientID.FieldName = "cliClientID"
        Me.colcliClientID.Name = "colcliClientID"
        'colcliClientRef
        Me.colcliClientRef.Caption = "Ref:"
        Me.colcliClientRef.FieldName = "cliClientRef"
        Me.colcliClientRef.Name = "colcliClientRef"
        Me.colcliClientRef.Width = 136
        'colcliBusinessName
        Me.colcliBusinessName.Caption = "Business"
        Me.colcliBusinessName.FieldName = "cliBusinessName"
        Me.colcliBusinessName.Name = "colcliBusinessName"
        Me.colcliBusinessName.OptionsColumn.AllowMove = False
        Me.colcliBusinessName.Visible = True
        Me.colcliBusinessName.VisibleIndex = 0
        Me.colcliBusinessName.Width = 130
        'colcliClientFirstName
        Me.colcliClientFirstName.Caption = "First Name"
        Me.colcliClientFirstName.FieldName = "cliClientFirstName"
        Me.colcliClientFirstName.Name = "colcliClientFirstName"
        Me.colcliClientFirstName.OptionsColumn.AllowMove = False
        Me.colcliClientFirstName.Visible = True
        Me.colcliClientFirstName.VisibleIndex = 1
        Me.colcliClientFirstName.Width = 130
        'colcliClientLastName
        Me.colcliClientLastName.Caption = "Last Name"
        Me.colcliClientLastName.FieldName = "cliClientLastName"
        Me.colcliClientLastName.Name = "colcliClientLastName"
        Me.colcliClientLastName.OptionsColumn.AllowMove = False
        Me.colcliClientLastName.Visible = True
        Me.colcliClientLastName.VisibleIndex = 2
        Me.colcliClientLastName.Width = 132
        'colcliAdd1
        Me.colcliAdd1.Caption = "Address 1"
        Me.colcliAdd1.FieldName = "cliAdd1"
        Me.colcliAdd1.Name = "colcliAdd1"
        Me.colcliAdd1.OptionsColumn.AllowMove = False
        Me.colcliAdd1.Visible = True
        Me.colcliAdd1.VisibleIndex = 3
        Me.colcliAdd1.Width = 128
        'colcliPostCode
        Me.colcliPostCode.Caption = "Post Code"
        Me.colcliPostCode.FieldName = "cliPostCode"
        Me.colcliPostCode.Name = "colcliPostCode"
        Me.colcliPostCode.OptionsColumn.AllowMove = False
        Me.colcliPostCode.Visible = True
        Me.colcliPostCode.VisibleIndex = 4
        Me.colcliPostCode.Width = 128
        'CliAccessComboBoxEdit
        Me.CliAccessComboBoxEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.TblClientBindingSource, "cliAccess", True))
        Me.CliAccessComboBoxEdit.Location = New System.Drawing.Point(476, 279)
        Me.CliAccessComboBoxEdit.Name = "CliAccessComboBoxEdit"
        Me.CliAccessComboBoxEdit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CliAccessComboBoxEdit.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.CliAccessComboBoxEdit.Properties.LookAndFeel.UseWindowsXPTheme = True
        Me.CliAccessComboBoxEdit.Size = New System.Drawing.Size(140, 20)
        toolTipTitleItem3.Text = "Select Access"
        toolTipItem3.LeftIndent = 6
        toolTipItem3.Text = "Select an item from the list or type your own entry for this client."
        superToolTip7.Items.Add(toolTipTitleItem3)
        superToolTip7.Items.Add(toolTipItem3)
        Me.CliAccessComboBoxEdit.SuperTip = superToolTip7
        Me.CliAccessComboBoxEdit.TabIndex = 18
        'btnClientSMS
        Me.btnClientSMS.Image = CType(resources.GetObject("btnClientSMS.Image"), System.Drawing.Image)
        Me.btnClientSMS.Location = New System.Drawing.Point(622, 151)
        Me.btnClientSMS.Name = "btnClientSMS"
        Me.btnClientSMS.Size = New System.Drawing.Size(42, 28)
        Me.btnClientSMS.TabIndex = 59
        Me.btnClientSMS.Tag = "Send Text Message"
        Me.btnClientSMS.UseVisualStyleBackColor = True
        Me.btnClientSMS.Visible = False
        'CliFaxNoTextBox
        Me.CliFaxNoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblClientBindingSource, "cliFaxNo", True))
        Me.CliFaxNoTextBox.Location = New System.Drawing.Point(476, 130)
        Me.CliFaxNoTextBox.Name = "CliFaxNoTextBox"
        Me.CliFaxNoTextBox.Size = New System.Drawing.Size(140, 20)
        Me.CliFaxNoTextBox.TabIndex = 13
        'CliBusinessNameTextBox
        Me.CliBusinessNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblClientBindingSource, "cliBusinessName", True))
        Me.CliBusinessNameTextBox.Location = New System.Drawing.Point(135, 51)
        Me.CliBusinessNameTextBox.Name = "CliBusinessNameTextBox"
        Me.CliBusinessNameTextBox.Size = New System.Drawing.Size(200, 20)
        Me.CliBusinessNameTextBox.TabIndex = 1
        'Label3
        Me.Label3.Location = New System.Drawing.Point(635, 251)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(143, 48)
        Me.Label3.TabIndex = 58
        Me.Label3.Text = "Exclude Clients from future Marketing, when using the Marketing feature."
        'Label2
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2.Location = New System.Drawing.Point(366, 213)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(316, 1)
        Me.Label2.TabIndex = 57
        'CliNoMailCheckBox
        Me.CliNoMailCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.TblClientBindingSource, "cliNoMail", True))
        Me.CliNoMailCheckBox.Location = New System.Drawing.Point(694, 224)
        Me.CliNoMailCheckBox.Name = "CliNoMailCheckBox"
        Me.CliNoMailCheckBox.Size = New System.Drawing.Size(23, 24)
        Me.CliNoMailCheckBox.TabIndex = 20
        'CliClientTypeIdComboBox
        Me.CliClientTypeIdComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.TblClientBindingSource, "cliClientTypeID", True))
        Me.CliClientTypeIdComboBox.DataSource = Me.PlClientTypeBindingSource
        Me.CliClientTypeIdComboBox.DisplayMember = "plClientTypeValue"
        Me.CliClientTypeIdComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CliClientTypeIdComboBox.FormattingEnabled = True
        Me.errProv.SetIconPadding(Me.CliClientTypeIdComboBox, 5)
        Me.CliClientTypeIdComboBox.Location = New System.Drawing.Point(476, 226)
        Me.CliClientTypeIdComboBox.Name = "CliClientTypeIdComboBox"
        Me.CliClientTypeIdComboBox.Size = New System.Drawing.Size(140, 21)
        Me.CliClientTypeIdComboBox.TabIndex = 16
        Me.CliClientTypeIdComboBox.ValueMember = "plClientTypeID"
        'PlClientTypeBindingSource
        Me.PlClientTypeBindingSource.DataMember = "plClientType"
        Me.PlClientTypeBindingSource.DataSource = Me.CleanersmateDataSet
        'strpClient
        Me.strpClient.AutoSize = False
        Me.strpClient.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.strpClient.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.strpbtnNew, Me.strpbtnDelete, Me.ToolStripSeparator1, Me.strpbtnEmail, Me.ToolStripSeparator2, Me.strpbtnInvoice, Me.sepInvoices, Me.strpbtnQuotes, Me.strpbtnQuoteMaster, Me.sepQuoteMaster, Me.strpbtnLetters, Me.ToolStripSeparator6, Me.strpbtnStatement, Me.stpsepSchedule, Me.stpbtnSchedule})
        Me.strpClient.Location = New System.Drawing.Point(0, 0)
        Me.strpClient.Name = "strpClient"
        Me.strpClient.Padding = New System.Windows.Forms.Padding(10, 0, 1, 0)
        Me.strpClient.Size = New System.Drawing.Size(788, 45)
        Me.strpClient.TabIndex = 55
        Me.strpClient.Text = "ToolStrip1"
        'strpbtnNew
        Me.strpbtnNew.AutoSize = False
        Me.strpbtnNew.Image = CType(resources.GetObject("strpbtnNew.Image"), System.Drawing.Image)
        Me.strpbtnNew.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.strpbtnNew.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.strpbtnNew.Name = "strpbtnNew"
        Me.strpbtnNew.Size = New System.Drawing.Size(50, 42)
        Me.strpbtnNew.Text = "New"
        Me.strpbtnNew.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.strpbtnNew.ToolTipText = "Add New Client"
        'strpbtnDelete
        Me.strpbtnDelete.AutoSize = False
        Me.strpbtnDelete.Image = CType(resources.GetObject("strpbtnDelete.Image"), System.Drawing.Image)
        Me.strpbtnDelete.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.strpbtnDelete.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.strpbtnDelete.Name = "strpbtnDelete"
        Me.strpbtnDelete.Size = New System.Drawing.Size(50, 42)
        Me.strpbtnDelete.Text = "Delete"
        Me.strpbtnDelete.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.strpbtnDelete.ToolTipText = "Delete this Client"
        'ToolStripSeparator1
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 45)
        'strpbtnEmail
        Me.strpbtnEmail.AutoSize = False
        Me.strpbtnEmail.Image = CType(resources.GetObject("strpbtnEmail.Image"), System.Drawing.Image)
        Me.strpbtnEmail.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.strpbtnEmail.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.strpbtnEmail.Name = "strpbtnEmail"
        Me.strpbtnEmail.Size = New System.Drawing.Size(50, 42)
        Me.strpbtnEmail.Text = "Email"
        Me.strpbtnEmail.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.strpbtnEmail.ToolTipText = "Email this Client"
        'ToolStripSeparator2
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 45)
        'strpbtnInvoice
        Me.strpbtnInvoice.AutoSize = False
        Me.strpbtnInvoice.Image = My.Resources.resImages.invoice24
        Me.strpbtnInvoice.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.strpbtnInvoice.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.strpbtnInvoice.Name = "strpbtnInvoice"
        Me.strpbtnInvoice.Size = New System.Drawing.Size(55, 42)
        Me.strpbtnInvoice.Text = "Invoices"
        Me.strpbtnInvoice.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.strpbtnInvoice.ToolTipText = "View Invoices"
        'sepInvoices
        Me.sepInvoices.Name = "sepInvoices"
        Me.sepInvoices.Size = New System.Drawing.Size(6, 45)
        'strpbtnQuotes
        Me.strpbtnQuotes.AutoSize = False
        Me.strpbtnQuotes.Image = My.Resources.resImages.quote24
        Me.strpbtnQuotes.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.strpbtnQuotes.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.strpbtnQuotes.Name = "strpbtnQuotes"
        Me.strpbtnQuotes.Size = New System.Drawing.Size(50, 42)
        Me.strpbtnQuotes.Text = "Quotes"
        Me.strpbtnQuotes.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.strpbtnQuotes.ToolTipText = "View Quotes"
        'strpbtnQuoteMaster
        Me.strpbtnQuoteMaster.Image = CType(resources.GetObject("strpbtnQuoteMaster.Image"), System.Drawing.Image)
        Me.strpbtnQuoteMaster.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.strpbtnQuoteMaster.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.strpbtnQuoteMaster.Name = "strpbtnQuoteMaster"
        Me.strpbtnQuoteMaster.Size = New System.Drawing.Size(77, 42)
        Me.strpbtnQuoteMaster.Text = "Quote Master"
        Me.strpbtnQuoteMaster.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        'sepQuoteMaster
        Me.sepQuoteMaster.Name = "sepQuoteMaster"
        Me.sepQuoteMaster.Size = New System.Drawing.Size(6, 45)
        'strpbtnLetters
        Me.strpbtnLetters.AutoSize = False
        Me.strpbtnLetters.Image = CType(resources.GetObject("strpbtnLetters.Image"), System.Drawing.Image)
        Me.strpbtnLetters.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.strpbtnLetters.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.strpbtnLetters.Name = "strpbtnLetters"
        Me.strpbtnLetters.Size = New System.Drawing.Size(50, 42)
        Me.strpbtnLetters.Text = "Letter"
        Me.strpbtnLetters.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.strpbtnLetters.ToolTipText = "Send Letter"
        'ToolStripSeparator6
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(6, 45)
        'strpbtnStatement
        Me.strpbtnStatement.AutoSize = False
        Me.strpbtnStatement.Image = CType(resources.GetObject("strpbtnStatement.Image"), System.Drawing.Image)
        Me.strpbtnStatement.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.strpbtnStatement.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.strpbtnStatement.Name = "strpbtnStatement"
        Me.strpbtnStatement.Size = New System.Drawing.Size(61, 42)
        Me.strpbtnStatement.Text = "Statement"
        Me.strpbtnStatement.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.strpbtnStatement.ToolTipText = "Create Statement of Account"
        'stpsepSchedule
        Me.stpsepSchedule.Name = "stpsepSchedule"
        Me.stpsepSchedule.Size = New System.Drawing.Size(6, 45)
        'stpbtnSchedule
        Me.stpbtnSchedule.Image = My.Resources.resImages.cal24
        Me.stpbtnSchedule.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.stpbtnSchedule.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.stpbtnSchedule.Name = "stpbtnSchedule"
        Me.stpbtnSchedule.Size = New System.Drawing.Size(54, 42)
        Me.stpbtnSchedule.Text = "Schedule"
        Me.stpbtnSchedule.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.stpbtnSchedule.ToolTipText = "Schedule this Client in your Calendar"
        'CliClientRefTextBox
        Me.CliClientRefTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblClientBindingSource, "cliClientRef", True))
        Me.CliClientRefTextBox.Location = New System.Drawing.Point(476, 52)
        Me.CliClientRefTextBox.Name = "CliClientRefTextBox"
        Me.CliClientRefTextBox.Size = New System.Drawing.Size(100, 20)
        Me.CliClientRefTextBox.TabIndex = 1
        Me.CliClientRefTextBox.TabStop = False
        'PictureBox1
        Me.PictureBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(728, 51)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(48, 48)
        Me.PictureBox1.TabIndex = 52
        Me.PictureBox1.TabStop = False
        'lnkViewMap
        Me.lnkViewMap.AutoSize = True
        Me.lnkViewMap.Enabled = False
        Me.lnkViewMap.Location = New System.Drawing.Point(221, 313)
        Me.lnkViewMap.Name = "lnkViewMap"
        Me.lnkViewMap.Size = New System.Drawing.Size(54, 13)
        Me.lnkViewMap.TabIndex = 50
        Me.lnkViewMap.TabStop = True
        Me.lnkViewMap.Text = "View Map"
        'CliTitleIDComboBox
        Me.CliTitleIDComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.TblClientBindingSource, "cliTitleID", True))
        Me.CliTitleIDComboBox.DataSource = Me.PlTitleBindingSource
        Me.CliTitleIDComboBox.DisplayMember = "plTitleValue"
        Me.CliTitleIDComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CliTitleIDComboBox.FormattingEnabled = True
        Me.CliTitleIDComboBox.ItemHeight = 13
        Me.CliTitleIDComboBox.Location = New System.Drawing.Point(135, 77)
        Me.CliTitleIDComboBox.Name = "CliTitleIDComboBox"
        Me.CliTitleIDComboBox.Size = New System.Drawing.Size(77, 21)
        Me.CliTitleIDComboBox.TabIndex = 2
        Me.CliTitleIDComboBox.ValueMember = "plTitleId"
        'PlTitleBindingSource
        Me.PlTitleBindingSource.DataMember = "plTitle"
        Me.PlTitleBindingSource.DataSource = Me.CleanersmateDataSet
        'btnClientEmail
        Me.btnClientEmail.Image = CType(resources.GetObject("btnClientEmail.Image"), System.Drawing.Image)
        Me.btnClientEmail.Location = New System.Drawing.Point(657, 180)
        Me.btnClientEmail.Name = "btnClientEmail"
        Me.btnClientEmail.Size = New System.Drawing.Size(42, 22)
        Me.btnClientEmail.TabIndex = 47
        Me.btnClientEmail.Tag = "Send Email"
        Me.btnClientEmail.UseVisualStyleBackColor = True
        'lblLine3
        Me.lblLine3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblLine3.Location = New System.Drawing.Point(21, 343)
        Me.lblLine3.Name = "lblLine3"
        Me.lblLine3.Size = New System.Drawing.Size(750, 1)
        Me.lblLine3.TabIndex = 46
        'lblLine1
        Me.lblLine1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblLine1.Location = New System.Drawing.Point(21, 165)
        Me.lblLine1.Name = "lblLine1"
        Me.lblLine1.Size = New System.Drawing.Size(316, 1)
        Me.lblLine1.TabIndex = 44
        'CliSourceIDComboBox
        Me.CliSourceIDComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.TblClientBindingSource, "cliSourceID", True))
        Me.CliSourceIDComboBox.DataSource = Me.PlSourceBindingSource
        Me.CliSourceIDComboBox.DisplayMember = "plSourceValue"
        Me.CliSourceIDComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CliSourceIDComboBox.DropDownWidth = 140
        Me.CliSourceIDComboBox.FormattingEnabled = True
        Me.errProv.SetIconPadding(Me.CliSourceIDComboBox, 5)
        Me.CliSourceIDComboBox.ItemHeight = 13
        Me.CliSourceIDComboBox.Location = New System.Drawing.Point(476, 252)
        Me.CliSourceIDComboBox.Name = "CliSourceIDComboBox"
        Me.CliSourceIDComboBox.Size = New System.Drawing.Size(140, 21)
        Me.CliSourceIDComboBox.TabIndex = 17
        Me.CliSourceIDComboBox.ValueMember = "plSourceID"
        'PlSourceBindingSource
        Me.PlSourceBindingSource.DataMember = "plSource"
        Me.PlSourceBindingSource.DataSource = Me.CleanersmateDataSet
        'CliClientIDTextBox
        Me.CliClientIDTextBox.BackColor = System.Drawing.SystemColors.Control
        Me.CliClientIDTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.CliClientIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblClientBindingSource, "cliClientID", True))
        Me.CliClientIDTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CliClientIDTextBox.ForeColor = System.Drawing.SystemColors.Control
        Me.CliClientIDTextBox.Location = New System.Drawing.Point(632, 48)
        Me.CliClientIDTextBox.MinimumSize = New System.Drawing.Size(0, 21)
        Me.CliClientIDTextBox.Name = "CliClientIDTextBox"
        Me.CliClientIDTextBox.ReadOnly = True
        Me.CliClientIDTextBox.Size = New System.Drawing.Size(100, 14)
        Me.CliClientIDTextBox.TabIndex = 1
        Me.CliClientIDTextBox.TabStop = False
        'CliClientFirstNameTextBox
        Me.CliClientFirstNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblClientBindingSource, "cliClientFirstName", True))
        Me.CliClientFirstNameTextBox.Location = New System.Drawing.Point(135, 104)
        Me.CliClientFirstNameTextBox.Name = "CliClientFirstNameTextBox"
        Me.CliClientFirstNameTextBox.Size = New System.Drawing.Size(200, 20)
        Me.CliClientFirstNameTextBox.TabIndex = 4
        'CliClientLastNameTextBox
        Me.CliClientLastNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblClientBindingSource, "cliClientLastName", True))
        Me.errProv.SetIconPadding(Me.CliClientLastNameTextBox, 5)
        Me.CliClientLastNameTextBox.Location = New System.Drawing.Point(135, 130)
        Me.CliClientLastNameTextBox.Name = "CliClientLastNameTextBox"
        Me.CliClientLastNameTextBox.Size = New System.Drawing.Size(200, 20)
        Me.CliClientLastNameTextBox.TabIndex = 4
        'CliAdd1TextBox
        Me.CliAdd1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblClientBindingSource, "cliAdd1", True))
        Me.CliAdd1TextBox.Location = New System.Drawing.Point(135, 179)
        Me.CliAdd1TextBox.Name = "CliAdd1TextBox"
        Me.CliAdd1TextBox.Size = New System.Drawing.Size(200, 20)
        Me.CliAdd1TextBox.TabIndex = 5
        'CliAdd2TextBox
        Me.CliAdd2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblClientBindingSource, "cliAdd2", True))
        Me.CliAdd2TextBox.Location = New System.Drawing.Point(135, 205)
        Me.CliAdd2TextBox.Name = "CliAdd2TextBox"
        Me.CliAdd2TextBox.Size = New System.Drawing.Size(200, 20)
        Me.CliAdd2TextBox.TabIndex = 6
        'CliAdd3TextBox
        Me.CliAdd3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblClientBindingSource, "cliAdd3", True))
        Me.CliAdd3TextBox.Location = New System.Drawing.Point(135, 231)
        Me.CliAdd3TextBox.Name = "CliAdd3TextBox"
        Me.CliAdd3TextBox.Size = New System.Drawing.Size(200, 20)
        Me.CliAdd3TextBox.TabIndex = 7
        'CliTownTextBox
        Me.CliTownTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblClientBindingSource, "cliTown", True))
        Me.CliTownTextBox.Location = New System.Drawing.Point(135, 257)
        Me.CliTownTextBox.Name = "CliTownTextBox"
        Me.CliTownTextBox.Size = New System.Drawing.Size(200, 20)
        Me.CliTownTextBox.TabIndex = 8
        'CliCountyTextBox
        Me.CliCountyTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblClientBindingSource, "cliCounty", True))
        Me.CliCountyTextBox.Location = New System.Drawing.Point(135, 283)
        Me.CliCountyTextBox.Name = "CliCountyTextBox"
        Me.CliCountyTextBox.Size = New System.Drawing.Size(200, 20)
        Me.CliCountyTextBox.TabIndex = 9
        'CliPostCodeTextBox
        Me.CliPostCodeTextBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.CliPostCodeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblClientBindingSource, "cliPostCode", True))
        Me.CliPostCodeTextBox.Location = New System.Drawing.Point(135, 309)
        Me.CliPostCodeTextBox.Name = "CliPostCodeTextBox"
        Me.CliPostCodeTextBox.Size = New System.Drawing.Size(77, 20)
        Me.CliPostCodeTextBox.TabIndex = 10
        'CliHomeTelTextBox
        Me.CliHomeTelTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblClientBindingSource, "cliHomeTel", True))
        Me.CliHomeTelTextBox.Location = New System.Drawing.Point(476, 78)
        Me.CliHomeTelTextBox.Name = "CliHomeTelTextBox"
        Me.CliHomeTelTextBox.Size = New System.Drawing.Size(140, 20)
        Me.CliHomeTelTextBox.TabIndex = 11
        'CliWorkTelTextBox
        Me.CliWorkTelTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblClientBindingSource, "cliWorkTel", True))
        Me.CliWorkTelTextBox.Location = New System.Drawing.Point(476, 104)
        Me.CliWorkTelTextBox.Name = "CliWorkTelTextBox"
        Me.CliWorkTelTextBox.Size = New System.Drawing.Size(140, 20)
        Me.CliWorkTelTextBox.TabIndex = 12
        'CliMobileTextBox
        Me.CliMobileTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblClientBindingSource, "cliMobile", True))
        Me.CliMobileTextBox.Location = New System.Drawing.Point(476, 156)
        Me.CliMobileTextBox.Name = "CliMobileTextBox"
        Me.CliMobileTextBox.Size = New System.Drawing.Size(140, 20)
        Me.CliMobileTextBox.TabIndex = 14
        'CliEmailTextBox
        Me.CliEmailTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblClientBindingSource, "cliEmail", True))
        Me.CliEmailTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CliEmailTextBox.Location = New System.Drawing.Point(476, 182)
        Me.CliEmailTextBox.MinimumSize = New System.Drawing.Size(4, 20)
        Me.CliEmailTextBox.Name = "CliEmailTextBox"
        Me.CliEmailTextBox.Size = New System.Drawing.Size(175, 20)
        Me.CliEmailTextBox.TabIndex = 15
        'CliCreated_dtDateTimePicker
        Me.CliCreated_dtDateTimePicker.CustomFormat = "dd MMMM yyyy"
        Me.CliCreated_dtDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TblClientBindingSource, "cliCreated_dt", True))
        Me.CliCreated_dtDateTimePicker.Enabled = False
        Me.CliCreated_dtDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.CliCreated_dtDateTimePicker.Location = New System.Drawing.Point(476, 305)
        Me.CliCreated_dtDateTimePicker.Name = "CliCreated_dtDateTimePicker"
        Me.CliCreated_dtDateTimePicker.Size = New System.Drawing.Size(124, 20)
        Me.CliCreated_dtDateTimePicker.TabIndex = 19
        Me.CliCreated_dtDateTimePicker.TabStop = False
        'CliNotesTextBox
        Me.CliNotesTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblClientBindingSource, "cliNotes", True))
        Me.CliNotesTextBox.Location = New System.Drawing.Point(135, 354)
        Me.CliNotesTextBox.Multiline = True
        Me.CliNotesTextBox.Name = "CliNotesTextBox"
        Me.CliNotesTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.CliNotesTextBox.Size = New System.Drawing.Size(637, 57)
        Me.CliNotesTextBox.TabIndex = 21
        'CliFilesLocTextBox
        Me.CliFilesLocTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblClientBindingSource, "cliFilesLoc", True))
        Me.CliFilesLocTextBox.Location = New System.Drawing.Point(229, 357)
        Me.CliFilesLocTextBox.Name = "CliFilesLocTextBox"
        Me.CliFilesLocTextBox.Size = New System.Drawing.Size(422, 20)
        Me.CliFilesLocTextBox.TabIndex = 60
        Me.CliFilesLocTextBox.TabStop = False
        'tabClientExtras
        Me.tabClientExtras.Controls.Add(Me.pgeInvoices)
        Me.tabClientExtras.Controls.Add(Me.pgeQuotes)
        Me.tabClientExtras.Controls.Add(Me.pgeQuoteMaster)
        Me.tabClientExtras.Controls.Add(Me.pgeMarketing)
        Me.tabClientExtras.Controls.Add(Me.pgeFiles)
        Me.tabClientExtras.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tabClientExtras.Location = New System.Drawing.Point(5, 0)
        Me.tabClientExtras.Name = "tabClientExtras"
        Me.tabClientExtras.SelectedIndex = 0
        Me.tabClientExtras.Size = New System.Drawing.Size(778, 241)
        Me.tabClientExtras.TabIndex = 0
        'pgeInvoices
        Me.pgeInvoices.AutoScroll = True
        Me.pgeInvoices.BackColor = System.Drawing.Color.Transparent
        Me.pgeInvoices.Controls.Add(InvoiceTotalLabel)
        Me.pgeInvoices.Controls.Add(Me.InvoiceTotalTextBox)
        Me.pgeInvoices.Controls.Add(Me.TblInvoiceDataGridView)
        Me.pgeInvoices.Controls.Add(Me.toolInvoices)
        Me.pgeInvoices.Location = New System.Drawing.Point(4, 22)
        Me.pgeInvoices.Name = "pgeInvoices"
        Me.pgeInvoices.Padding = New System.Windows.Forms.Padding(3)
        Me.pgeInvoices.Size = New System.Drawing.Size(770, 215)
        Me.pgeInvoices.TabIndex = 0
        Me.pgeInvoices.Text = "Invoices"
        Me.pgeInvoices.UseVisualStyleBackColor = True
        'InvoiceTotalTextBox
        Me.InvoiceTotalTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblClientBindingSource, "cliClientTotalSpend", True))
        Me.InvoiceTotalTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InvoiceTotalTextBox.Location = New System.Drawing.Point(663, 185)
        Me.InvoiceTotalTextBox.Name = "InvoiceTotalTextBox"
        Me.InvoiceTotalTextBox.Size = New System.Drawing.Size(100, 20)
        Me.InvoiceTotalTextBox.TabIndex = 57
        Me.InvoiceTotalTextBox.Text = "0"
        Me.InvoiceTotalTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'TblInvoiceDataGridView
        Me.TblInvoiceDataGridView.AllowUserToAddRows = False
        Me.TblInvoiceDataGridView.AllowUserToDeleteRows = False
        DataGridViewCellStyle33.BackColor = System.Drawing.Color.LightYellow
        Me.TblInvoiceDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle33
        Me.TblInvoiceDataGridView.AutoGenerateColumns = False
        DataGridViewCellStyle39.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle39.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle39.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle39.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle39.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle39.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle39.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.TblInvoiceDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle39
        Me.TblInvoiceDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.invInvoiceNumber, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn5, Me.invServicesSummary, Me.invInvoiceTermsID, Me.invInvoiceTotal, Me.clmView})
        Me.TblInvoiceDataGridView.DataSource = Me.TblInvoiceBindingSource
        DataGridViewCellStyle68.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle68.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle68.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle68.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle68.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle68.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle68.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.TblInvoiceDataGridView.DefaultCellStyle = DataGridViewCellStyle68
        Me.TblInvoiceDataGridView.Dock = System.Windows.Forms.DockStyle.Top
        Me.TblInvoiceDataGridView.Location = New System.Drawing.Point(3, 39)
        Me.TblInvoiceDataGridView.MultiSelect = False
        Me.TblInvoiceDataGridView.Name = "TblInvoiceDataGridView"
        Me.TblInvoiceDataGridView.ReadOnly = True
        DataGridViewCellStyle69.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle69.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle69.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle69.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle69.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle69.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle69.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.TblInvoiceDataGridView.RowHeadersDefaultCellStyle = DataGridViewCellStyle69
        Me.TblInvoiceDataGridView.RowHeadersWidth = 20
        Me.TblInvoiceDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.TblInvoiceDataGridView.Size = New System.Drawing.Size(764, 140)
        Me.TblInvoiceDataGridView.TabIndex = 1
        'DataGridViewTextBoxColumn1
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "invInvoiceID"
        DataGridViewCellStyle63.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.DataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle63
        Me.DataGridViewTextBoxColumn1.HeaderText = "Invoice ID"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Visible = False
        Me.DataGridViewTextBoxColumn1.Width = 80
        'invInvoiceNumber
        Me.invInvoiceNumber.DataPropertyName = "invInvoiceNumber"
        Me.invInvoiceNumber.HeaderText = "Invoice No"
        Me.invInvoiceNumber.Name = "invInvoiceNumber"
        Me.invInvoiceNumber.ReadOnly = True
        Me.invInvoiceNumber.Width = 80
        'DataGridViewTextBoxColumn3
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "invInvoiceOurRef"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Invoice Ref"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Width = 85
        'DataGridViewTextBoxColumn5
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "invInvoiceCreated_dt"
        DataGridViewCellStyle64.Format = "dd MMMM yyyy"
        DataGridViewCellStyle64.NullValue = Nothing
        Me.DataGridViewTextBoxColumn5.DefaultCellStyle = DataGridViewCellStyle64
        Me.DataGridViewTextBoxColumn5.HeaderText = "Created"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Width = 105
        'invServicesSummary
        Me.invServicesSummary.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.invServicesSummary.DataPropertyName = "invServicesSummary"
        DataGridViewCellStyle65.Padding = New System.Windows.Forms.Padding(0, 3, 0, 0)
        DataGridViewCellStyle65.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.invServicesSummary.DefaultCellStyle = DataGridViewCellStyle65
        Me.invServicesSummary.HeaderText = "Services"
        Me.invServicesSummary.Name = "invServicesSummary"
        Me.invServicesSummary.ReadOnly = True
        'invInvoiceTermsID
        Me.invInvoiceTermsID.DataPropertyName = "invInvoiceTermsID"
        Me.invInvoiceTermsID.DataSource = Me.PlPaymentTermsBindingSource
        Me.invInvoiceTermsID.DisplayMember = "plPaymentTermsValue"
        Me.invInvoiceTermsID.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.invInvoiceTermsID.HeaderText = "Terms"
        Me.invInvoiceTermsID.Name = "invInvoiceTermsID"
        Me.invInvoiceTermsID.ReadOnly = True
        Me.invInvoiceTermsID.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.invInvoiceTermsID.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.invInvoiceTermsID.ValueMember = "plPaymentTermsID"
        'PlPaymentTermsBindingSource
        Me.PlPaymentTermsBindingSource.DataMember = "plPaymentTerms"
        Me.PlPaymentTermsBindingSource.DataSource = Me.CleanersmateDataSet
        'invInvoiceTotal
        Me.invInvoiceTotal.DataPropertyName = "invInvoiceTotal"
        DataGridViewCellStyle66.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle66.Format = "C2"
        DataGridViewCellStyle66.NullValue = "0.00"
        Me.invInvoiceTotal.DefaultCellStyle = DataGridViewCellStyle66
        Me.invInvoiceTotal.HeaderText = "Total"
        Me.invInvoiceTotal.Name = "invInvoiceTotal"
        Me.invInvoiceTotal.ReadOnly = True
        Me.invInvoiceTotal.Width = 85
        'clmView
        DataGridViewCellStyle34.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle34.NullValue = Nothing
        DataGridViewCellStyle34.Padding = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.clmView.DefaultCellStyle = DataGridViewCellStyle34
        Me.clmView.Description = "View Invoice"
        Me.clmView.HeaderText = ""
        Me.clmView.Image = CType(resources.GetObject("clmView.Image"), System.Drawing.Image)
        Me.clmView.Name = "clmView"
        Me.clmView.ReadOnly = True
        Me.clmView.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.clmView.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.clmView.ToolTipText = "View Invoice"
        Me.clmView.Width = 24
        'TblInvoiceBindingSource
        Me.TblInvoiceBindingSource.DataMember = "tblClienttblInvoice"
        Me.TblInvoiceBindingSource.DataSource = Me.TblClientBindingSource
        'toolInvoices
        Me.toolInvoices.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.toolInvoices.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripLabel2, Me.NewToolStripButton, Me.OpenToolStripButton, Me.PrintToolStripButton, Me.EmailToolStripButton, Me.toolStripSeparator, Me.CopyToolStripButton})
        Me.toolInvoices.Location = New System.Drawing.Point(3, 3)
        Me.toolInvoices.Name = "toolInvoices"
        Me.toolInvoices.Padding = New System.Windows.Forms.Padding(15, 0, 1, 0)
        Me.toolInvoices.Size = New System.Drawing.Size(764, 36)
        Me.toolInvoices.TabIndex = 0
        Me.toolInvoices.Text = "Invoice Buttons"
        'ToolStripLabel2
        Me.ToolStripLabel2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripLabel2.Name = "ToolStripLabel2"
        Me.ToolStripLabel2.Padding = New System.Windows.Forms.Padding(15, 0, 0, 0)
        Me.ToolStripLabel2.Size = New System.Drawing.Size(77, 33)
        Me.ToolStripLabel2.Text = "Invoices"
        'NewToolStripButton
        Me.NewToolStripButton.Image = CType(resources.GetObject("NewToolStripButton.Image"), System.Drawing.Image)
        Me.NewToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.NewToolStripButton.Name = "NewToolStripButton"
        Me.NewToolStripButton.Size = New System.Drawing.Size(30, 33)
        Me.NewToolStripButton.Text = "Add"
        Me.NewToolStripButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.NewToolStripButton.ToolTipText = "Add New Invoice"
        'OpenToolStripButton
        Me.OpenToolStripButton.Image = CType(resources.GetObject("OpenToolStripButton.Image"), System.Drawing.Image)
        Me.OpenToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.OpenToolStripButton.Name = "OpenToolStripButton"
        Me.OpenToolStripButton.Size = New System.Drawing.Size(37, 33)
        Me.OpenToolStripButton.Text = "Open"
        Me.OpenToolStripButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.OpenToolStripButton.ToolTipText = "Open Selected Invoice"
        'PrintToolStripButton
        Me.PrintToolStripButton.Image = CType(resources.GetObject("PrintToolStripButton.Image"), System.Drawing.Image)
        Me.PrintToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.PrintToolStripButton.Name = "PrintToolStripButton"
        Me.PrintToolStripButton.Size = New System.Drawing.Size(33, 33)
        Me.PrintToolStripButton.Text = "Print"
        Me.PrintToolStripButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.PrintToolStripButton.ToolTipText = "Print Selected Invoice"
        'EmailToolStripButton
        Me.EmailToolStripButton.Image = CType(resources.GetObject("EmailToolStripButton.Image"), System.Drawing.Image)
        Me.EmailToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.EmailToolStripButton.Name = "EmailToolStripButton"
        Me.EmailToolStripButton.Size = New System.Drawing.Size(35, 33)
        Me.EmailToolStripButton.Text = "Email"
        Me.EmailToolStripButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.EmailToolStripButton.ToolTipText = "Email this Invoice (pdf)"
        'toolStripSeparator
        Me.toolStripSeparator.Name = "toolStripSeparator"
        Me.toolStripSeparator.Size = New System.Drawing.Size(6, 36)
        'CopyToolStripButton
        Me.CopyToolStripButton.Image = CType(resources.GetObject("CopyToolStripButton.Image"), System.Drawing.Image)
        Me.CopyToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.CopyToolStripButton.Name = "CopyToolStripButton"
        Me.CopyToolStripButton.Size = New System.Drawing.Size(36, 33)
        Me.CopyToolStripButton.Text = "Copy"
        Me.CopyToolStripButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.CopyToolStripButton.ToolTipText = "Copy Invoice (create new from selected)"
        'pgeQuotes
        Me.pgeQuotes.Controls.Add(Me.TblQuoteDataGridView)
        Me.pgeQuotes.Controls.Add(Me.toolQuotes)
        Me.pgeQuotes.Location = New System.Drawing.Point(4, 22)
        Me.pgeQuotes.Name = "pgeQuotes"
        Me.pgeQuotes.Padding = New System.Windows.Forms.Padding(3)
        Me.pgeQuotes.Size = New System.Drawing.Size(770, 215)
        Me.pgeQuotes.TabIndex = 1
        Me.pgeQuotes.Text = "Quotes"
        Me.pgeQuotes.UseVisualStyleBackColor = True
        'TblQuoteDataGridView
        Me.TblQuoteDataGridView.AllowUserToAddRows = False
        Me.TblQuoteDataGridView.AllowUserToDeleteRows = False
        DataGridViewCellStyle35.BackColor = System.Drawing.Color.Honeydew
        Me.TblQuoteDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle35
        Me.TblQuoteDataGridView.AutoGenerateColumns = False
        DataGridViewCellStyle36.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle36.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle36.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle36.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle36.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle36.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle36.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.TblQuoteDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle36
        Me.TblQuoteDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn7, Me.DataGridViewComboBoxColumn1, Me.DataGridViewTextBoxColumn11, Me.DataGridViewImageColumn1})
        Me.TblQuoteDataGridView.DataSource = Me.TblQuoteBindingSource
        DataGridViewCellStyle37.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle37.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle37.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle37.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle37.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle37.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle37.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.TblQuoteDataGridView.DefaultCellStyle = DataGridViewCellStyle37
        Me.TblQuoteDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TblQuoteDataGridView.Location = New System.Drawing.Point(3, 39)
        Me.TblQuoteDataGridView.MultiSelect = False
        Me.TblQuoteDataGridView.Name = "TblQuoteDataGridView"
        Me.TblQuoteDataGridView.ReadOnly = True
        DataGridViewCellStyle38.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle38.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle38.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle38.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle38.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle38.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle38.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.TblQuoteDataGridView.RowHeadersDefaultCellStyle = DataGridViewCellStyle38
        Me.TblQuoteDataGridView.RowHeadersWidth = 20
        Me.TblQuoteDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.TblQuoteDataGridView.Size = New System.Drawing.Size(764, 173)
        Me.TblQuoteDataGridView.TabIndex = 3
        'DataGridViewTextBoxColumn2
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "invInvoiceID"
        DataGridViewCellStyle70.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.DataGridViewTextBoxColumn2.DefaultCellStyle = DataGridViewCellStyle70
        Me.DataGridViewTextBoxColumn2.HeaderText = "Quote ID"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Visible = False
        Me.DataGridViewTextBoxColumn2.Width = 80
        'DataGridViewTextBoxColumn4
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "invInvoiceNumber"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Quote No"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Width = 80
        'DataGridViewTextBoxColumn6
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "invInvoiceOurRef"
        Me.DataGridViewTextBoxColumn6.HeaderText = "Quote Ref"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        Me.DataGridViewTextBoxColumn6.Width = 85
        'DataGridViewTextBoxColumn8
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "invInvoiceCreated_dt"
        DataGridViewCellStyle71.Format = "dd MMMM yyyy"
        DataGridViewCellStyle71.NullValue = Nothing
        Me.DataGridViewTextBoxColumn8.DefaultCellStyle = DataGridViewCellStyle71
        Me.DataGridViewTextBoxColumn8.HeaderText = "Created"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        Me.DataGridViewTextBoxColumn8.Width = 105
        'DataGridViewTextBoxColumn7
        Me.DataGridViewTextBoxColumn7.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "invServicesSummary"
        DataGridViewCellStyle72.Padding = New System.Windows.Forms.Padding(0, 3, 0, 0)
        DataGridViewCellStyle72.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn7.DefaultCellStyle = DataGridViewCellStyle72
        Me.DataGridViewTextBoxColumn7.HeaderText = "Services"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        'DataGridViewComboBoxColumn1
        Me.DataGridViewComboBoxColumn1.DataPropertyName = "invInvoiceTermsID"
        Me.DataGridViewComboBoxColumn1.DataSource = Me.PlPaymentTermsBindingSource
        Me.DataGridViewComboBoxColumn1.DisplayMember = "plPaymentTermsValue"
        Me.DataGridViewComboBoxColumn1.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.DataGridViewComboBoxColumn1.HeaderText = "Terms"
        Me.DataGridViewComboBoxColumn1.Name = "DataGridViewComboBoxColumn1"
        Me.DataGridViewComboBoxColumn1.ReadOnly = True
        Me.DataGridViewComboBoxColumn1.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewComboBoxColumn1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewComboBoxColumn1.ValueMember = "plPaymentTermsID"
        'DataGridViewTextBoxColumn11
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "invInvoiceTotal"
        DataGridViewCellStyle73.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle73.Format = "C2"
        DataGridViewCellStyle73.NullValue = "0.00"
        Me.DataGridViewTextBoxColumn11.DefaultCellStyle = DataGridViewCellStyle73
        Me.DataGridViewTextBoxColumn11.HeaderText = "Total"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.ReadOnly = True
        Me.DataGridViewTextBoxColumn11.Width = 85
        'DataGridViewImageColumn1
        DataGridViewCellStyle74.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle74.NullValue = Nothing
        DataGridViewCellStyle74.Padding = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.DataGridViewImageColumn1.DefaultCellStyle = DataGridViewCellStyle74
        Me.DataGridViewImageColumn1.Description = "View Invoice"
        Me.DataGridViewImageColumn1.HeaderText = ""
        Me.DataGridViewImageColumn1.Image = CType(resources.GetObject("DataGridViewImageColumn1.Image"), System.Drawing.Image)
        Me.DataGridViewImageColumn1.Name = "DataGridViewImageColumn1"
        Me.DataGridViewImageColumn1.ReadOnly = True
        Me.DataGridViewImageColumn1.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewImageColumn1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewImageColumn1.ToolTipText = "View Invoice"
        Me.DataGridViewImageColumn1.Width = 24
        'TblQuoteBindingSource
        Me.TblQuoteBindingSource.DataMember = "tblClienttblInvoice"
        Me.TblQuoteBindingSource.DataSource = Me.TblClientBindingSource
        'toolQuotes
        Me.toolQuotes.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.toolQuotes.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripLabel3, Me.NewQToolStripButton, Me.OpenQToolStripButton, Me.PrintQToolStripButton, Me.EmailQToolStripButton, Me.ToolStripSeparator5, Me.CopyQToolStripButton})
        Me.toolQuotes.Location = New System.Drawing.Point(3, 3)
        Me.toolQuotes.Name = "toolQuotes"
        Me.toolQuotes.Padding = New System.Windows.Forms.Padding(15, 0, 1, 0)
        Me.toolQuotes.Size = New System.Drawing.Size(764, 36)
        Me.toolQuotes.TabIndex = 2
        Me.toolQuotes.Text = "Quote Buttons"
        'ToolStripLabel3
        Me.ToolStripLabel3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripLabel3.Name = "ToolStripLabel3"
        Me.ToolStripLabel3.Padding = New System.Windows.Forms.Padding(15, 0, 0, 0)
        Me.ToolStripLabel3.Size = New System.Drawing.Size(69, 33)
        Me.ToolStripLabel3.Text = "Quotes"
        'NewQToolStripButton
        Me.NewQToolStripButton.Image = CType(resources.GetObject("NewQToolStripButton.Image"), System.Drawing.Image)
        Me.NewQToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.NewQToolStripButton.Name = "NewQToolStripButton"
        Me.NewQToolStripButton.Size = New System.Drawing.Size(30, 33)
        Me.NewQToolStripButton.Text = "Add"
        Me.NewQToolStripButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.NewQToolStripButton.ToolTipText = "Add New Quote"
        'OpenQToolStripButton
        Me.OpenQToolStripButton.Image = CType(resources.GetObject("OpenQToolStripButton.Image"), System.Drawing.Image)
        Me.OpenQToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.OpenQToolStripButton.Name = "OpenQToolStripButton"
        Me.OpenQToolStripButton.Size = New System.Drawing.Size(37, 33)
        Me.OpenQToolStripButton.Text = "Open"
        Me.OpenQToolStripButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.OpenQToolStripButton.ToolTipText = "Open Selected Quote"
        'PrintQToolStripButton
        Me.PrintQToolStripButton.Image = CType(resources.GetObject("PrintQToolStripButton.Image"), System.Drawing.Image)
        Me.PrintQToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.PrintQToolStripButton.Name = "PrintQToolStripButton"
        Me.PrintQToolStripButton.Size = New System.Drawing.Size(33, 33)
        Me.PrintQToolStripButton.Text = "Print"
        Me.PrintQToolStripButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.PrintQToolStripButton.ToolTipText = "Print Selected Quote"
        'EmailQToolStripButton
        Me.EmailQToolStripButton.Image = CType(resources.GetObject("EmailQToolStripButton.Image"), System.Drawing.Image)
        Me.EmailQToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.EmailQToolStripButton.Name = "EmailQToolStripButton"
        Me.EmailQToolStripButton.Size = New System.Drawing.Size(35, 33)
        Me.EmailQToolStripButton.Text = "Email"
        Me.EmailQToolStripButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.EmailQToolStripButton.ToolTipText = "Email this Quote (pdf)"
        'ToolStripSeparator5
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(6, 36)
        'CopyQToolStripButton
        Me.CopyQToolStripButton.Image = CType(resources.GetObject("CopyQToolStripButton.Image"), System.Drawing.Image)
        Me.CopyQToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.CopyQToolStripButton.Name = "CopyQToolStripButton"
        Me.CopyQToolStripButton.Size = New System.Drawing.Size(36, 33)
        Me.CopyQToolStripButton.Text = "Copy"
        Me.CopyQToolStripButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.CopyQToolStripButton.ToolTipText = "Copy Quote (create new from selected)"
        'pgeQuoteMaster
        Me.pgeQuoteMaster.Controls.Add(Me.TblQuoteMasterDataGridView)
        Me.pgeQuoteMaster.Controls.Add(Me.toolQuoteMaster)
        Me.pgeQuoteMaster.Location = New System.Drawing.Point(4, 22)
        Me.pgeQuoteMaster.Name = "pgeQuoteMaster"
        Me.pgeQuoteMaster.Padding = New System.Windows.Forms.Padding(3)
        Me.pgeQuoteMaster.Size = New System.Drawing.Size(770, 215)
        Me.pgeQuoteMaster.TabIndex = 3
        Me.pgeQuoteMaster.Text = "Quote Master"
        Me.pgeQuoteMaster.UseVisualStyleBackColor = True
        'TblQuoteMasterDataGridView
        Me.TblQuoteMasterDataGridView.AllowUserToAddRows = False
        Me.TblQuoteMasterDataGridView.AllowUserToDeleteRows = False
        DataGridViewCellStyle40.BackColor = System.Drawing.Color.Honeydew
        Me.TblQuoteMasterDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle40
        Me.TblQuoteMasterDataGridView.AutoGenerateColumns = False
        DataGridViewCellStyle41.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle41.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle41.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle41.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle41.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle41.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle41.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.TblQuoteMasterDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle41
        Me.TblQuoteMasterDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.QuoQuoteIDDataGridViewTextBoxColumn, Me.QuoQuoteNumberDataGridViewTextBoxColumn, Me.QuoTypeIDDataGridViewTextBoxColumn, Me.QuoQuoteCreateddtDataGridViewTextBoxColumn, Me.QuoQuoteJobdtDataGridViewTextBoxColumn, Me.QuoQuoteAddressDataGridViewTextBoxColumn, Me.QuoQuoteNotesDataGridViewTextBoxColumn})
        Me.TblQuoteMasterDataGridView.DataSource = Me.TblQuoteBindingSource1
        DataGridViewCellStyle42.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle42.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle42.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle42.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle42.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle42.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle42.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.TblQuoteMasterDataGridView.DefaultCellStyle = DataGridViewCellStyle42
        Me.TblQuoteMasterDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TblQuoteMasterDataGridView.Location = New System.Drawing.Point(3, 39)
        Me.TblQuoteMasterDataGridView.MultiSelect = False
        Me.TblQuoteMasterDataGridView.Name = "TblQuoteMasterDataGridView"
        Me.TblQuoteMasterDataGridView.ReadOnly = True
        DataGridViewCellStyle43.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle43.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle43.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle43.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle43.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle43.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle43.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.TblQuoteMasterDataGridView.RowHeadersDefaultCellStyle = DataGridViewCellStyle43
        Me.TblQuoteMasterDataGridView.RowHeadersWidth = 20
        Me.TblQuoteMasterDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.TblQuoteMasterDataGridView.Size = New System.Drawing.Size(764, 173)
        Me.TblQuoteMasterDataGridView.TabIndex = 5
        'QuoQuoteIDDataGridViewTextBoxColumn
        Me.QuoQuoteIDDataGridViewTextBoxColumn.DataPropertyName = "quoQuoteID"
        Me.QuoQuoteIDDataGridViewTextBoxColumn.HeaderText = "quoQuoteID"
        Me.QuoQuoteIDDataGridViewTextBoxColumn.Name = "QuoQuoteIDDataGridViewTextBoxColumn"
        Me.QuoQuoteIDDataGridViewTextBoxColumn.ReadOnly = True
        Me.QuoQuoteIDDataGridViewTextBoxColumn.Visible = False
        'QuoQuoteNumberDataGridViewTextBoxColumn
        Me.QuoQuoteNumberDataGridViewTextBoxColumn.DataPropertyName = "quoQuoteNumber"
        Me.QuoQuoteNumberDataGridViewTextBoxColumn.HeaderText = "Quote Number"
        Me.QuoQuoteNumberDataGridViewTextBoxColumn.Name = "QuoQuoteNumberDataGridViewTextBoxColumn"
        Me.QuoQuoteNumberDataGridViewTextBoxColumn.ReadOnly = True
        'QuoTypeIDDataGridViewTextBoxColumn
        Me.QuoTypeIDDataGridViewTextBoxColumn.DataPropertyName = "quoTypeID"
        Me.QuoTypeIDDataGridViewTextBoxColumn.DataSource = Me.TblPackageTypeBindingSource
        Me.QuoTypeIDDataGridViewTextBoxColumn.DisplayMember = "plPackageTypeValue"
        Me.QuoTypeIDDataGridViewTextBoxColumn.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.QuoTypeIDDataGridViewTextBoxColumn.HeaderText = "Type"
        Me.QuoTypeIDDataGridViewTextBoxColumn.Name = "QuoTypeIDDataGridViewTextBoxColumn"
        Me.QuoTypeIDDataGridViewTextBoxColumn.ReadOnly = True
        Me.QuoTypeIDDataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.QuoTypeIDDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.QuoTypeIDDataGridViewTextBoxColumn.ValueMember = "plPackageTypeID"
        'TblPackageTypeBindingSource
        Me.TblPackageTypeBindingSource.DataMember = "tblPackageType"
        Me.TblPackageTypeBindingSource.DataSource = Me.CleanersmateDataSet
        'QuoQuoteCreateddtDataGridViewTextBoxColumn
        Me.QuoQuoteCreateddtDataGridViewTextBoxColumn.DataPropertyName = "quoQuoteCreated_dt"
        DataGridViewCellStyle44.Format = "dd MMMM yyyy"
        DataGridViewCellStyle44.NullValue = Nothing
        Me.QuoQuoteCreateddtDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle44
        Me.QuoQuoteCreateddtDataGridViewTextBoxColumn.HeaderText = "Created"
        Me.QuoQuoteCreateddtDataGridViewTextBoxColumn.Name = "QuoQuoteCreateddtDataGridViewTextBoxColumn"
        Me.QuoQuoteCreateddtDataGridViewTextBoxColumn.ReadOnly = True
        Me.QuoQuoteCreateddtDataGridViewTextBoxColumn.Width = 105
        'QuoQuoteJobdtDataGridViewTextBoxColumn
        Me.QuoQuoteJobdtDataGridViewTextBoxColumn.DataPropertyName = "quoQuoteJob_dt"
        DataGridViewCellStyle45.Format = "dd MMMM yyyy"
        Me.QuoQuoteJobdtDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle45
        Me.QuoQuoteJobdtDataGridViewTextBoxColumn.HeaderText = "Job Date"
        Me.QuoQuoteJobdtDataGridViewTextBoxColumn.Name = "QuoQuoteJobdtDataGridViewTextBoxColumn"
        Me.QuoQuoteJobdtDataGridViewTextBoxColumn.ReadOnly = True
        Me.QuoQuoteJobdtDataGridViewTextBoxColumn.Width = 105
        'QuoQuoteAddressDataGridViewTextBoxColumn
        Me.QuoQuoteAddressDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.QuoQuoteAddressDataGridViewTextBoxColumn.DataPropertyName = "quoQuoteAddress"
        DataGridViewCellStyle46.Padding = New System.Windows.Forms.Padding(0, 3, 0, 0)
        DataGridViewCellStyle46.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.QuoQuoteAddressDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle46
        Me.QuoQuoteAddressDataGridViewTextBoxColumn.HeaderText = "Address"
        Me.QuoQuoteAddressDataGridViewTextBoxColumn.Name = "QuoQuoteAddressDataGridViewTextBoxColumn"
        Me.QuoQuoteAddressDataGridViewTextBoxColumn.ReadOnly = True
        'QuoQuoteNotesDataGridViewTextBoxColumn
        Me.QuoQuoteNotesDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.QuoQuoteNotesDataGridViewTextBoxColumn.DataPropertyName = "quoQuoteNotes"
        Me.QuoQuoteNotesDataGridViewTextBoxColumn.HeaderText = "Notes"
        Me.QuoQuoteNotesDataGridViewTextBoxColumn.Name = "QuoQuoteNotesDataGridViewTextBoxColumn"
        Me.QuoQuoteNotesDataGridViewTextBoxColumn.ReadOnly = True
        'TblQuoteBindingSource1
        Me.TblQuoteBindingSource1.DataMember = "tblQuote"
        Me.TblQuoteBindingSource1.DataSource = Me.CleanersmateDataSet
        'toolQuoteMaster
        Me.toolQuoteMaster.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.toolQuoteMaster.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripLabel5, Me.NewQMToolStripButton, Me.OpenQMToolStripButton, Me.ToolStripButton3, Me.ToolStripButton4})
        Me.toolQuoteMaster.Location = New System.Drawing.Point(3, 3)
        Me.toolQuoteMaster.Name = "toolQuoteMaster"
        Me.toolQuoteMaster.Padding = New System.Windows.Forms.Padding(15, 0, 1, 0)
        Me.toolQuoteMaster.Size = New System.Drawing.Size(764, 36)
        Me.toolQuoteMaster.TabIndex = 4
        Me.toolQuoteMaster.Text = "Quote Buttons"
        'ToolStripLabel5
        Me.ToolStripLabel5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripLabel5.Name = "ToolStripLabel5"
        Me.ToolStripLabel5.Padding = New System.Windows.Forms.Padding(15, 0, 0, 0)
        Me.ToolStripLabel5.Size = New System.Drawing.Size(112, 33)
        Me.ToolStripLabel5.Text = "Quote Master"
        'NewQMToolStripButton
        Me.NewQMToolStripButton.Image = CType(resources.GetObject("NewQMToolStripButton.Image"), System.Drawing.Image)
        Me.NewQMToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.NewQMToolStripButton.Name = "NewQMToolStripButton"
        Me.NewQMToolStripButton.Size = New System.Drawing.Size(30, 33)
        Me.NewQMToolStripButton.Text = "Add"
        Me.NewQMToolStripButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.NewQMToolStripButton.ToolTipText = "Add New Quote"
        'OpenQMToolStripButton
        Me.OpenQMToolStripButton.Image = CType(resources.GetObject("OpenQMToolStripButton.Image"), System.Drawing.Image)
        Me.OpenQMToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.OpenQMToolStripButton.Name = "OpenQMToolStripButton"
        Me.OpenQMToolStripButton.Size = New System.Drawing.Size(37, 33)
        Me.OpenQMToolStripButton.Text = "Open"
        Me.OpenQMToolStripButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.OpenQMToolStripButton.ToolTipText = "Open Selected Quote"
        'ToolStripButton3
        Me.ToolStripButton3.Image = CType(resources.GetObject("ToolStripButton3.Image"), System.Drawing.Image)
        Me.ToolStripButton3.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton3.Name = "ToolStripButton3"
        Me.ToolStripButton3.Size = New System.Drawing.Size(33, 33)
        Me.ToolStripButton3.Text = "Print"
        Me.ToolStripButton3.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ToolStripButton3.ToolTipText = "Print Selected Quote"
        Me.ToolStripButton3.Visible = False
        'ToolStripButton4
        Me.ToolStripButton4.Image = CType(resources.GetObject("ToolStripButton4.Image"), System.Drawing.Image)
        Me.ToolStripButton4.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton4.Name = "ToolStripButton4"
        Me.ToolStripButton4.Size = New System.Drawing.Size(35, 33)
        Me.ToolStripButton4.Text = "Email"
        Me.ToolStripButton4.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ToolStripButton4.ToolTipText = "Email this Quote (pdf)"
        Me.ToolStripButton4.Visible = False
        'pgeMarketing
        Me.pgeMarketing.AutoScroll = True
        Me.pgeMarketing.Controls.Add(Me.QryMarketingSummaryDataGridView)
        Me.pgeMarketing.Controls.Add(Me.ToolMarketing)
        Me.pgeMarketing.Location = New System.Drawing.Point(4, 22)
        Me.pgeMarketing.Name = "pgeMarketing"
        Me.pgeMarketing.Padding = New System.Windows.Forms.Padding(3)
        Me.pgeMarketing.Size = New System.Drawing.Size(770, 215)
        Me.pgeMarketing.TabIndex = 2
        Me.pgeMarketing.Text = "Marketing"
        Me.pgeMarketing.UseVisualStyleBackColor = True
        'QryMarketingSummaryDataGridView
        Me.QryMarketingSummaryDataGridView.AllowUserToAddRows = False
        Me.QryMarketingSummaryDataGridView.AllowUserToDeleteRows = False
        DataGridViewCellStyle47.BackColor = System.Drawing.Color.LavenderBlush
        Me.QryMarketingSummaryDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle47
        Me.QryMarketingSummaryDataGridView.AutoGenerateColumns = False
        DataGridViewCellStyle48.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle48.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle48.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle48.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle48.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle48.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle48.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.QryMarketingSummaryDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle48
        Me.QryMarketingSummaryDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn17})
        Me.QryMarketingSummaryDataGridView.DataSource = Me.QryMarketingSummaryBindingSource
        DataGridViewCellStyle49.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle49.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle49.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle49.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle49.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle49.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle49.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.QryMarketingSummaryDataGridView.DefaultCellStyle = DataGridViewCellStyle49
        Me.QryMarketingSummaryDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.QryMarketingSummaryDataGridView.Location = New System.Drawing.Point(3, 39)
        Me.QryMarketingSummaryDataGridView.Name = "QryMarketingSummaryDataGridView"
        Me.QryMarketingSummaryDataGridView.ReadOnly = True
        DataGridViewCellStyle50.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle50.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle50.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle50.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle50.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle50.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle50.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.QryMarketingSummaryDataGridView.RowHeadersDefaultCellStyle = DataGridViewCellStyle50
        Me.QryMarketingSummaryDataGridView.RowHeadersWidth = 25
        Me.QryMarketingSummaryDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.QryMarketingSummaryDataGridView.Size = New System.Drawing.Size(764, 173)
        Me.QryMarketingSummaryDataGridView.TabIndex = 0
        'DataGridViewTextBoxColumn9
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "mrkMarketingID"
        Me.DataGridViewTextBoxColumn9.HeaderText = "mrkMarketingID"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        Me.DataGridViewTextBoxColumn9.Visible = False
        'DataGridViewTextBoxColumn12
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "lnkCliMrkClientID"
        Me.DataGridViewTextBoxColumn12.HeaderText = "lnkCliMrkClientID"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.ReadOnly = True
        Me.DataGridViewTextBoxColumn12.Visible = False
        'DataGridViewTextBoxColumn13
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "Type"
        Me.DataGridViewTextBoxColumn13.HeaderText = "Type"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.ReadOnly = True
        'DataGridViewTextBoxColumn14
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "Name"
        Me.DataGridViewTextBoxColumn14.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.ReadOnly = True
        'DataGridViewTextBoxColumn15
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "Date"
        Me.DataGridViewTextBoxColumn15.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.ReadOnly = True
        Me.DataGridViewTextBoxColumn15.Width = 110
        'DataGridViewTextBoxColumn16
        Me.DataGridViewTextBoxColumn16.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "Merge Document"
        Me.DataGridViewTextBoxColumn16.HeaderText = "Merge Document"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.ReadOnly = True
        'DataGridViewTextBoxColumn17
        Me.DataGridViewTextBoxColumn17.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "Email Template"
        Me.DataGridViewTextBoxColumn17.HeaderText = "Email Template"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        Me.DataGridViewTextBoxColumn17.ReadOnly = True
        'QryMarketingSummaryBindingSource
        Me.QryMarketingSummaryBindingSource.DataMember = "qryMarketingSummary"
        Me.QryMarketingSummaryBindingSource.DataSource = Me.CleanersmateDataSet
        'ToolMarketing
        Me.ToolMarketing.AutoSize = False
        Me.ToolMarketing.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolMarketing.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripLabel4})
        Me.ToolMarketing.Location = New System.Drawing.Point(3, 3)
        Me.ToolMarketing.Name = "ToolMarketing"
        Me.ToolMarketing.Padding = New System.Windows.Forms.Padding(15, 0, 1, 0)
        Me.ToolMarketing.Size = New System.Drawing.Size(764, 36)
        Me.ToolMarketing.TabIndex = 1
        Me.ToolMarketing.Text = "Invoice Buttons"
        'ToolStripLabel4
        Me.ToolStripLabel4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripLabel4.Name = "ToolStripLabel4"
        Me.ToolStripLabel4.Padding = New System.Windows.Forms.Padding(15, 0, 0, 0)
        Me.ToolStripLabel4.Size = New System.Drawing.Size(88, 33)
        Me.ToolStripLabel4.Text = "Marketing"
        'pgeFiles
        Me.pgeFiles.Controls.Add(Me.treeFiles)
        Me.pgeFiles.Controls.Add(Me.pnlCreateClientFolder)
        Me.pgeFiles.Controls.Add(Me.pictFilePreview)
        Me.pgeFiles.Controls.Add(Me.toolFiles)
        Me.pgeFiles.Location = New System.Drawing.Point(4, 22)
        Me.pgeFiles.Name = "pgeFiles"
        Me.pgeFiles.Padding = New System.Windows.Forms.Padding(3)
        Me.pgeFiles.Size = New System.Drawing.Size(770, 215)
        Me.pgeFiles.TabIndex = 4
        Me.pgeFiles.Text = "Files"
        Me.pgeFiles.UseVisualStyleBackColor = True
        'treeFiles
        Me.treeFiles.Columns.AddRange(New DevExpress.XtraTreeList.Columns.TreeListColumn() {Me.FullName, Me.FileName, Me.DateModified, Me.Type, Me.Info})
        Me.treeFiles.Dock = System.Windows.Forms.DockStyle.Fill
        Me.treeFiles.Location = New System.Drawing.Point(3, 39)
        Me.treeFiles.LookAndFeel.UseDefaultLookAndFeel = False
        Me.treeFiles.LookAndFeel.UseWindowsXPTheme = True
        Me.treeFiles.Name = "treeFiles"
        Me.treeFiles.OptionsBehavior.Editable = False
        Me.treeFiles.OptionsBehavior.ImmediateEditor = False
        Me.treeFiles.Size = New System.Drawing.Size(320, 173)
        Me.treeFiles.TabIndex = 7
        'FullName
        Me.FullName.Caption = "Full Name"
        Me.FullName.FieldName = "FullName"
        Me.FullName.MinWidth = 150
        Me.FullName.Name = "FullName"
        Me.FullName.Width = 150
        'FileName
        Me.FileName.Caption = "File Name"
        Me.FileName.FieldName = "Name"
        Me.FileName.Name = "FileName"
        Me.FileName.Visible = True
        Me.FileName.VisibleIndex = 0
        Me.FileName.Width = 150
        'DateModified
        Me.DateModified.Caption = "Date Modified"
        Me.DateModified.FieldName = "Modified"
        Me.DateModified.Name = "DateModified"
        Me.DateModified.SortOrder = System.Windows.Forms.SortOrder.Descending
        Me.DateModified.Visible = True
        Me.DateModified.VisibleIndex = 1
        'Type
        Me.Type.Caption = "Type"
        Me.Type.FieldName = "Type"
        Me.Type.Name = "Type"
        Me.Type.Visible = True
        Me.Type.VisibleIndex = 2
        'Info
        Me.Info.Caption = "Info"
        Me.Info.FieldName = "Info"
        Me.Info.Name = "Info"
        'pnlCreateClientFolder
        Me.pnlCreateClientFolder.Controls.Add(Me.lnkFileCreateFolder)
        Me.pnlCreateClientFolder.Controls.Add(Me.lblNoFilesFolder)
        Me.pnlCreateClientFolder.Dock = System.Windows.Forms.DockStyle.Right
        Me.pnlCreateClientFolder.Location = New System.Drawing.Point(323, 39)
        Me.pnlCreateClientFolder.Name = "pnlCreateClientFolder"
        Me.pnlCreateClientFolder.Padding = New System.Windows.Forms.Padding(5)
        Me.pnlCreateClientFolder.Size = New System.Drawing.Size(222, 173)
        Me.pnlCreateClientFolder.TabIndex = 8
        'lnkFileCreateFolder
        Me.lnkFileCreateFolder.Location = New System.Drawing.Point(6, 54)
        Me.lnkFileCreateFolder.Name = "lnkFileCreateFolder"
        Me.lnkFileCreateFolder.Size = New System.Drawing.Size(210, 22)
        Me.lnkFileCreateFolder.TabIndex = 8
        Me.lnkFileCreateFolder.TabStop = True
        Me.lnkFileCreateFolder.Text = "Click here to create client folder."
        Me.lnkFileCreateFolder.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'lblNoFilesFolder
        Me.lblNoFilesFolder.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblNoFilesFolder.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblNoFilesFolder.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblNoFilesFolder.Location = New System.Drawing.Point(6, 25)
        Me.lblNoFilesFolder.Name = "lblNoFilesFolder"
        Me.lblNoFilesFolder.Size = New System.Drawing.Size(210, 26)
        Me.lblNoFilesFolder.TabIndex = 7
        Me.lblNoFilesFolder.Text = "Client folder not created yet!"
        'pictFilePreview
        Me.pictFilePreview.Dock = System.Windows.Forms.DockStyle.Right
        Me.pictFilePreview.Location = New System.Drawing.Point(545, 39)
        Me.pictFilePreview.Name = "pictFilePreview"
        Me.pictFilePreview.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Zoom
        Me.pictFilePreview.Size = New System.Drawing.Size(222, 173)
        Me.pictFilePreview.TabIndex = 4
        'toolFiles
        Me.toolFiles.AutoSize = False
        Me.toolFiles.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.toolFiles.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripLabel6, Me.filesAddButton, Me.filesNewFolderButton, Me.ToolStripSeparator7, Me.fileOpenButton, Me.ToolStripSeparator3, Me.filesDeleteButton, Me.ToolStripSeparator4, Me.filesViewFolderButton})
        Me.toolFiles.Location = New System.Drawing.Point(3, 3)
        Me.toolFiles.Name = "toolFiles"
        Me.toolFiles.Padding = New System.Windows.Forms.Padding(15, 0, 1, 0)
        Me.toolFiles.Size = New System.Drawing.Size(764, 36)
        Me.toolFiles.TabIndex = 2
        Me.toolFiles.Text = "Invoice Buttons"
        'ToolStripLabel6
        Me.ToolStripLabel6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripLabel6.Name = "ToolStripLabel6"
        Me.ToolStripLabel6.Padding = New System.Windows.Forms.Padding(15, 0, 0, 0)
        Me.ToolStripLabel6.Size = New System.Drawing.Size(50, 33)
        Me.ToolStripLabel6.Text = "Files"
        'filesAddButton
        Me.filesAddButton.Image = CType(resources.GetObject("filesAddButton.Image"), System.Drawing.Image)
        Me.filesAddButton.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.filesAddButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.filesAddButton.Name = "filesAddButton"
        Me.filesAddButton.Size = New System.Drawing.Size(49, 33)
        Me.filesAddButton.Text = "Add File"
        Me.filesAddButton.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.filesAddButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.filesAddButton.ToolTipText = "Add new file to this folder"
        'filesNewFolderButton
        Me.filesNewFolderButton.Image = CType(resources.GetObject("filesNewFolderButton.Image"), System.Drawing.Image)
        Me.filesNewFolderButton.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.filesNewFolderButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.filesNewFolderButton.Name = "filesNewFolderButton"
        Me.filesNewFolderButton.Size = New System.Drawing.Size(65, 33)
        Me.filesNewFolderButton.Text = "New Folder"
        Me.filesNewFolderButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        'ToolStripSeparator7
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(6, 36)
        'fileOpenButton
        Me.fileOpenButton.Image = CType(resources.GetObject("fileOpenButton.Image"), System.Drawing.Image)
        Me.fileOpenButton.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.fileOpenButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.fileOpenButton.Name = "fileOpenButton"
        Me.fileOpenButton.Size = New System.Drawing.Size(37, 33)
        Me.fileOpenButton.Text = "Open"
        Me.fileOpenButton.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.fileOpenButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.fileOpenButton.ToolTipText = "Open selected file (Double click)"
        'ToolStripSeparator3
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 36)
        'filesDeleteButton
        Me.filesDeleteButton.Image = CType(resources.GetObject("filesDeleteButton.Image"), System.Drawing.Image)
        Me.filesDeleteButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.filesDeleteButton.Name = "filesDeleteButton"
        Me.filesDeleteButton.Size = New System.Drawing.Size(42, 33)
        Me.filesDeleteButton.Text = "Delete"
        Me.filesDeleteButton.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.filesDeleteButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.filesDeleteButton.ToolTipText = "Delete selected file"
        'ToolStripSeparator4
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(6, 36)
        'filesViewFolderButton
        Me.filesViewFolderButton.Image = CType(resources.GetObject("filesViewFolderButton.Image"), System.Drawing.Image)
        Me.filesViewFolderButton.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.filesViewFolderButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.filesViewFolderButton.Name = "filesViewFolderButton"
        Me.filesViewFolderButton.Size = New System.Drawing.Size(70, 33)
        Me.filesViewFolderButton.Text = "Open Folder"
        Me.filesViewFolderButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.filesViewFolderButton.ToolTipText = "Open parent folder in explorer"
        'TblInvoiceDetailsBindingSource
        Me.TblInvoiceDetailsBindingSource.DataMember = "tblInvoiceDetails"
        Me.TblInvoiceDetailsBindingSource.DataSource = Me.CleanersmateDataSet
        'TblClientTableAdapter
        Me.TblClientTableAdapter.ClearBeforeFill = True
        'TblClientBindingNavigator
        Me.TblClientBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.TblClientBindingNavigator.BindingSource = Me.TblClientBindingSource
        Me.TblClientBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.TblClientBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.TblClientBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.TblClientBindingNavigatorSaveItem, Me.ToolStripLabel1})
        Me.TblClientBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.TblClientBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.TblClientBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.TblClientBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.TblClientBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.TblClientBindingNavigator.Name = "TblClientBindingNavigator"
        Me.TblClientBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.TblClientBindingNavigator.Size = New System.Drawing.Size(732, 25)
        Me.TblClientBindingNavigator.TabIndex = 1
        Me.TblClientBindingNavigator.Text = "BindingNavigator1"
        Me.TblClientBindingNavigator.Visible = False
        'BindingNavigatorAddNewItem
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAddNewItem.Image = CType(resources.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorAddNewItem.Text = "Add new"
        'BindingNavigatorCountItem
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(36, 22)
        Me.BindingNavigatorCountItem.Text = "of {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Total number of items"
        'BindingNavigatorDeleteItem
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorDeleteItem.Image = CType(resources.GetObject("BindingNavigatorDeleteItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorDeleteItem.Text = "Delete"
        'BindingNavigatorMoveFirstItem
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveFirstItem.Text = "Move first"
        'BindingNavigatorMovePreviousItem
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMovePreviousItem.Text = "Move previous"
        'BindingNavigatorSeparator
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 25)
        'BindingNavigatorPositionItem
        Me.BindingNavigatorPositionItem.AccessibleName = "Position"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 21)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "Current position"
        'BindingNavigatorSeparator1
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 25)
        'BindingNavigatorMoveNextItem
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveNextItem.Text = "Move next"
        'BindingNavigatorMoveLastItem
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveLastItem.Text = "Move last"
        'BindingNavigatorSeparator2
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
        'TblClientBindingNavigatorSaveItem
        Me.TblClientBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.TblClientBindingNavigatorSaveItem.Image = CType(resources.GetObject("TblClientBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.TblClientBindingNavigatorSaveItem.Name = "TblClientBindingNavigatorSaveItem"
        Me.TblClientBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.TblClientBindingNavigatorSaveItem.Text = "Save Data"
        'ToolStripLabel1
        Me.ToolStripLabel1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Padding = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.ToolStripLabel1.Size = New System.Drawing.Size(83, 22)
        Me.ToolStripLabel1.Text = "ClientRef"
        'errProv
        Me.errProv.ContainerControl = Me
        'TblInvoiceTableAdapter
        Me.TblInvoiceTableAdapter.ClearBeforeFill = True
        'PlTitleTableAdapter
        Me.PlTitleTableAdapter.ClearBeforeFill = True
        'PlClientTypeTableAdapter
        Me.PlClientTypeTableAdapter.ClearBeforeFill = True
        'PlSourceTableAdapter
        Me.PlSourceTableAdapter.ClearBeforeFill = True
        'pnlButtons
        Me.pnlButtons.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlButtons.Controls.Add(Me.lblWait)
        Me.pnlButtons.Controls.Add(Me.imgWaitAnim)
        Me.pnlButtons.Controls.Add(Me.btnCancel)
        Me.pnlButtons.Controls.Add(Me.btnSave)
        Me.pnlButtons.Location = New System.Drawing.Point(56, 661)
        Me.pnlButtons.Name = "pnlButtons"
        Me.pnlButtons.Size = New System.Drawing.Size(732, 39)
        Me.pnlButtons.TabIndex = 2
        'lblWait
        Me.lblWait.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWait.Location = New System.Drawing.Point(29, 10)
        Me.lblWait.Name = "lblWait"
        Me.lblWait.Size = New System.Drawing.Size(183, 17)
        Me.lblWait.TabIndex = 5
        Me.lblWait.Text = "Please Wait..."
        Me.lblWait.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblWait.Visible = False
        'imgWaitAnim
        Me.imgWaitAnim.Image = CType(resources.GetObject("imgWaitAnim.Image"), System.Drawing.Image)
        Me.imgWaitAnim.Location = New System.Drawing.Point(224, 6)
        Me.imgWaitAnim.Name = "imgWaitAnim"
        Me.imgWaitAnim.Size = New System.Drawing.Size(90, 22)
        Me.imgWaitAnim.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgWaitAnim.TabIndex = 4
        Me.imgWaitAnim.TabStop = False
        Me.imgWaitAnim.Visible = False
        'btnCancel
        Me.btnCancel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancel.Image = CType(resources.GetObject("btnCancel.Image"), System.Drawing.Image)
        Me.btnCancel.Location = New System.Drawing.Point(637, 6)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.btnCancel.Size = New System.Drawing.Size(83, 27)
        Me.btnCancel.TabIndex = 3
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnCancel.UseVisualStyleBackColor = True
        'btnSave
        Me.btnSave.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSave.Image = CType(resources.GetObject("btnSave.Image"), System.Drawing.Image)
        Me.btnSave.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnSave.Location = New System.Drawing.Point(540, 6)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.btnSave.Size = New System.Drawing.Size(91, 27)
        Me.btnSave.TabIndex = 2
        Me.btnSave.Text = "Save"
        Me.btnSave.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnSave.UseVisualStyleBackColor = True
        'PlPaymentTermsTableAdapter
        Me.PlPaymentTermsTableAdapter.ClearBeforeFill = True
        'TblInvoiceDetailsTableAdapter
        Me.TblInvoiceDetailsTableAdapter.ClearBeforeFill = True
        'TblQuoteTableAdapter
        Me.TblQuoteTableAdapter.ClearBeforeFill = True
        'QryInvoiceReportTableAdapter
        Me.QryInvoiceReportTableAdapter.ClearBeforeFill = True
        'QryInvoiceReportTableAdapter1
        Me.QryInvoiceReportTableAdapter1.ClearBeforeFill = True
        'QryInvoiceReportBindingSource
        Me.QryInvoiceReportBindingSource.DataMember = "qryInvoiceReport"
        Me.QryInvoiceReportBindingSource.DataSource = Me.CleanersmateDataSet
        'QryMarketingSummaryTableAdapter
        Me.QryMarketingSummaryTableAdapter.ClearBeforeFill = True
        'TblQuoteTableAdapter1
        Me.TblQuoteTableAdapter1.ClearBeforeFill = True
        'TblPackageTypeTableAdapter
        Me.TblPackageTypeTableAdapter.ClearBeforeFill = True
        'filedlgNewFile
        Me.filedlgNewFile.Title = "Select a file to add to this Client"
        'Client
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(788, 700)
        Me.Controls.Add(Me.spltClientHoriz)
        Me.Controls.Add(Me.pnlButtons)
        Me.Controls.Add(Me.TblClientBindingNavigator)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Client"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Client"
        Me.spltClientHoriz.Panel1.ResumeLayout(False)
        Me.spltClientHoriz.Panel1.PerformLayout()
        Me.spltClientHoriz.Panel2.ResumeLayout(False)
        Me.spltClientHoriz.ResumeLayout(False)
        CType(Me.TblClientBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CleanersmateDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pagesDuplicates, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pagesDuplicates.ResumeLayout(False)
        Me.tabDuplicates.ResumeLayout(False)
        Me.tabDuplicates.PerformLayout()
        CType(Me.grdDuplicates, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClientDuplicatesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vwDuplicates, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CliAccessComboBoxEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PlClientTypeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.strpClient.ResumeLayout(False)
        Me.strpClient.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PlTitleBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PlSourceBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabClientExtras.ResumeLayout(False)
        Me.pgeInvoices.ResumeLayout(False)
        Me.pgeInvoices.PerformLayout()
        CType(Me.TblInvoiceDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PlPaymentTermsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblInvoiceBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.toolInvoices.ResumeLayout(False)
        Me.toolInvoices.PerformLayout()
        Me.pgeQuotes.ResumeLayout(False)
        Me.pgeQuotes.PerformLayout()
        CType(Me.TblQuoteDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblQuoteBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.toolQuotes.ResumeLayout(False)
        Me.toolQuotes.PerformLayout()
        Me.pgeQuoteMaster.ResumeLayout(False)
        Me.pgeQuoteMaster.PerformLayout()
        CType(Me.TblQuoteMasterDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblPackageTypeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblQuoteBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.toolQuoteMaster.ResumeLayout(False)
        Me.toolQuoteMaster.PerformLayout()
        Me.pgeMarketing.ResumeLayout(False)
        CType(Me.QryMarketingSummaryDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.QryMarketingSummaryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolMarketing.ResumeLayout(False)
        Me.ToolMarketing.PerformLayout()
        Me.pgeFiles.ResumeLayout(False)
        CType(Me.treeFiles, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlCreateClientFolder.ResumeLayout(False)
        CType(Me.pictFilePreview.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.toolFiles.ResumeLayout(False)
        Me.toolFiles.PerformLayout()
        CType(Me.TblInvoiceDetailsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblClientBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TblClientBindingNavigator.ResumeLayout(False)
        Me.TblClientBindingNavigator.PerformLayout()
        CType(Me.errProv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlButtons.ResumeLayout(False)
        CType(Me.imgWaitAnim, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.QryInvoiceReportBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
