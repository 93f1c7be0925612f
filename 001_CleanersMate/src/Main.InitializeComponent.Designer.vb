Partial Class Main
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim lblMergeSourceLabel As System.Windows.Forms.Label
        Dim lblMergeServiceLabel As System.Windows.Forms.Label
        Dim lblSalesEmailSubject As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Main))
        Me.CleanersmateDataSet = New CleanersMate.cleanersmateDataSet()
        Me.PlClientTypeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PlClientTypeTableAdapter = New CleanersMate.cleanersmateDataSetTableAdapters.plClientTypeTableAdapter()
        Me.TblClientBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TblClientTableAdapter = New CleanersMate.cleanersmateDataSetTableAdapters.tblClientTableAdapter()
        Me.TblInvoiceBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TblInvoiceTableAdapter = New CleanersMate.cleanersmateDataSetTableAdapters.tblInvoiceTableAdapter()
        Me.tblQuoteBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TblQuoteTableAdapter = New CleanersMate.cleanersmateDataSetTableAdapters.tblInvoiceTableAdapter()
        Me.QryMainInvoiceListTableAdapter = New CleanersMate.cleanersmateDataSetTableAdapters.qryMainInvoiceListTableAdapter()
        Me.PlPaymentTermsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PlPaymentTermsTableAdapter = New CleanersMate.cleanersmateDataSetTableAdapters.plPaymentTermsTableAdapter()
        Me.PlServiceBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PlServiceTableAdapter = New CleanersMate.cleanersmateDataSetTableAdapters.plServiceTableAdapter()
        Me.PlInvoiceSourceBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PlInvoiceSourceTableAdapter = New CleanersMate.cleanersmateDataSetTableAdapters.plInvoiceSourceTableAdapter()
        Me.PlTotalAmtBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PlTotalAmtTableAdapter = New CleanersMate.cleanersmateDataSetTableAdapters.plTotalAmtTableAdapter()
        Me.TblAppointmentBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TblAppointmentBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.TblAppointmentTableAdapter = New CleanersMate.cleanersmateDataSetTableAdapters.tblAppointmentTableAdapter()
        Me.PlResourcesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PlResourcesTableAdapter = New CleanersMate.cleanersmateDataSetTableAdapters.plResourcesTableAdapter()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.errProv = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.tmrClock = New System.Windows.Forms.Timer(Me.components)
        Me.opnFile = New System.Windows.Forms.OpenFileDialog()
        Me.sveFile = New System.Windows.Forms.SaveFileDialog()
        Me.DefaultLookAndFeel1 = New DevExpress.LookAndFeel.DefaultLookAndFeel(Me.components)
        Me.ToolTipController1 = New DevExpress.Utils.ToolTipController(Me.components)
        Me.stpTabSearch = New System.Windows.Forms.ToolStripButton()
        Me.stpTabClients = New System.Windows.Forms.ToolStripButton()
        Me.stpTabInvoices = New System.Windows.Forms.ToolStripButton()
        Me.stpTabQuotes = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.stpTabMerge = New System.Windows.Forms.ToolStripButton()
        Me.stpTabReports = New System.Windows.Forms.ToolStripButton()
        Me.stpTabSales = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripLabel2 = New System.Windows.Forms.ToolStripLabel()
        Me.stpMainCalendar = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripLabel3 = New System.Windows.Forms.ToolStripLabel()
        Me.stpMainSettings = New System.Windows.Forms.ToolStripButton()
        Me.stpMainFranchise = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripLabel4 = New System.Windows.Forms.ToolStripLabel()
        Me.stpMain = New System.Windows.Forms.ToolStrip()
        Me.strplblClock = New System.Windows.Forms.ToolStripStatusLabel()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtNameSearch = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txtBusinessSearch = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtTelSearch = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtAddressSearch = New System.Windows.Forms.TextBox()
        Me.lblSearchPostcode = New System.Windows.Forms.Label()
        Me.txtPostCodeSearch = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.cboTypeSearch = New System.Windows.Forms.ComboBox()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.lblSearch = New System.Windows.Forms.Label()
        Me.imgHelp = New System.Windows.Forms.PictureBox()
        Me.btnSearch = New System.Windows.Forms.Button()
        Me.btnClear = New System.Windows.Forms.Button()
        Me.pnlCriteria = New CleanersMate.CustomPanel()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtClientGo = New System.Windows.Forms.TextBox()
        Me.lblInvSearch = New System.Windows.Forms.Label()
        Me.txtInvoiceGo = New System.Windows.Forms.TextBox()
        Me.lblQuoSearch = New System.Windows.Forms.Label()
        Me.txtQuoteGo = New System.Windows.Forms.TextBox()
        Me.tblLayoutCriteria = New System.Windows.Forms.TableLayoutPanel()
        Me.lblGoTo = New System.Windows.Forms.Label()
        Me.imgHelpGoTo = New System.Windows.Forms.PictureBox()
        Me.btnFind = New System.Windows.Forms.Button()
        Me.btnClearGo = New System.Windows.Forms.Button()
        Me.CustomPanel1 = New CleanersMate.CustomPanel()
        Me.imgSearchlogo = New System.Windows.Forms.PictureBox()
        Me.lblDeveloped = New System.Windows.Forms.Label()
        Me.lnkDevelopedTorreRex = New System.Windows.Forms.LinkLabel()
        Me.lblDeveloped2 = New System.Windows.Forms.Label()
        Me.lblResults = New System.Windows.Forms.Label()
        Me.pnlResultsHeader = New System.Windows.Forms.Panel()
        Me.lstSearchResults = New System.Windows.Forms.ListView()
        Me.rtxCompany = New System.Windows.Forms.RichTextBox()
        Me.imgLogo = New System.Windows.Forms.PictureBox()
        Me.rtxTest = New System.Windows.Forms.RichTextBox()
        Me.pnlUserDetails = New System.Windows.Forms.Panel()
        Me.spltSearchResults = New System.Windows.Forms.SplitContainer()
        Me.spltSearch = New System.Windows.Forms.SplitContainer()
        Me.pgeSearch = New System.Windows.Forms.TabPage()
        Me.stpClientNew = New System.Windows.Forms.ToolStripButton()
        Me.stpClientEdit = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator16 = New System.Windows.Forms.ToolStripSeparator()
        Me.stpClientDelete = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator17 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ShowRetailToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ShowNoMailToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem7 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem8 = New System.Windows.Forms.ToolStripMenuItem()
        Me.stpClientView = New System.Windows.Forms.ToolStripSplitButton()
        Me.ToolStripSeparator18 = New System.Windows.Forms.ToolStripSeparator()
        Me.stpClientLabel = New System.Windows.Forms.ToolStripLabel()
        Me.strpClients = New System.Windows.Forms.ToolStrip()
        Me.TblClientDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn34 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cliBusinessName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn22 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn24 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn36 = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.DataGridViewTextBoxColumn25 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn26 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn27 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colView = New System.Windows.Forms.DataGridViewImageColumn()
        Me.pgeClients = New System.Windows.Forms.TabPage()
        Me.stpbtnInvNew = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.stpbtnInvEdit = New System.Windows.Forms.ToolStripButton()
        Me.stpbtnInvDelete = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.stpInvoiceLabel = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.strpInvoices = New System.Windows.Forms.ToolStrip()
        Me.CustomPanel3 = New CleanersMate.CustomPanel()
        Me.TblInvoiceDataGridView = New System.Windows.Forms.DataGridView()
        Me.invInvoiceID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.invServicesSummary = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.invInvoiceTermsID = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cliHomeTel = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cliWorkTel = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cliMobile = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colOpen = New System.Windows.Forms.DataGridViewImageColumn()
        Me.pgeInvoices = New System.Windows.Forms.TabPage()
        Me.stpbtnQuoNew = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.stpbtnQuoEdit = New System.Windows.Forms.ToolStripButton()
        Me.stpbtnQuoDelete = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.stpQuoteLabel = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.strpQuotes = New System.Windows.Forms.ToolStrip()
        Me.TblQuoteDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.invClientID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.invInvoiceNumber = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewImageColumn1 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.pgeQuotes = New System.Windows.Forms.TabPage()
        Me.rdo1Greater = New System.Windows.Forms.RadioButton()
        Me.dtMoreThan = New System.Windows.Forms.DateTimePicker()
        Me.rdo2Less = New System.Windows.Forms.RadioButton()
        Me.dtLessThan = New System.Windows.Forms.DateTimePicker()
        Me.rdo3Between = New System.Windows.Forms.RadioButton()
        Me.rdo4None = New System.Windows.Forms.RadioButton()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.cboMergeMonth = New System.Windows.Forms.ComboBox()
        Me.imgMarketMonthClear = New System.Windows.Forms.PictureBox()
        Me.cboMergeYear = New System.Windows.Forms.ComboBox()
        Me.grpMergeInvoiceDate = New System.Windows.Forms.GroupBox()
        Me.lblMerge = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.cboMergeType = New System.Windows.Forms.ComboBox()
        lblMergeSourceLabel = New System.Windows.Forms.Label()
        Me.cboMergeSource = New System.Windows.Forms.ComboBox()
        Me.imgMergeSourceClear = New System.Windows.Forms.PictureBox()
        lblMergeServiceLabel = New System.Windows.Forms.Label()
        Me.cboMergeService = New System.Windows.Forms.ComboBox()
        Me.imgMergeServiceClear = New System.Windows.Forms.PictureBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.cboMergeTotalAmt = New System.Windows.Forms.ComboBox()
        Me.imgMergeSpendClear = New System.Windows.Forms.PictureBox()
        Me.lblMergePostCode = New System.Windows.Forms.Label()
        Me.txtMergePostCode = New System.Windows.Forms.TextBox()
        Me.imgMergePostCodeClear = New System.Windows.Forms.PictureBox()
        Me.chkMergeEmail = New System.Windows.Forms.CheckBox()
        Me.chkMergeMobile = New System.Windows.Forms.CheckBox()
        Me.lblMergeSelection = New System.Windows.Forms.Label()
        Me.btnMergeGet = New System.Windows.Forms.Button()
        Me.pnlMergeTopCorners = New CleanersMate.CustomPanel()
        Me.pnlMergeTop = New System.Windows.Forms.Panel()
        Me.dgvMergeResults = New System.Windows.Forms.DataGridView()
        Me.lblMergeResults = New System.Windows.Forms.Label()
        Me.btnMergeDoc = New System.Windows.Forms.Button()
        Me.CustomPanel4 = New CleanersMate.CustomPanel()
        Me.pnlMergeBottomButtons = New System.Windows.Forms.Panel()
        Me.pnlMergeBottom = New System.Windows.Forms.Panel()
        Me.pnlTabMerge = New System.Windows.Forms.Panel()
        Me.pgeMerge = New System.Windows.Forms.TabPage()
        Me.rdoRepInvoiceTotal = New System.Windows.Forms.RadioButton()
        Me.rdoRepInvoiceTotalPaid = New System.Windows.Forms.RadioButton()
        Me.rdoRepClientType = New System.Windows.Forms.RadioButton()
        Me.rdoRepInvSource = New System.Windows.Forms.RadioButton()
        Me.rdoRepService = New System.Windows.Forms.RadioButton()
        Me.grpRepType = New System.Windows.Forms.GroupBox()
        Me.rdoRepGreater = New System.Windows.Forms.RadioButton()
        Me.dtRepMoreThan = New System.Windows.Forms.DateTimePicker()
        Me.rdoRepLess = New System.Windows.Forms.RadioButton()
        Me.dtRepLessThan = New System.Windows.Forms.DateTimePicker()
        Me.rdoRepBetween = New System.Windows.Forms.RadioButton()
        Me.rdoRepNone = New System.Windows.Forms.RadioButton()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.cboRepMonth = New System.Windows.Forms.ComboBox()
        Me.imgRepMonthClear = New System.Windows.Forms.PictureBox()
        Me.cboRepYear = New System.Windows.Forms.ComboBox()
        Me.grpRepDates = New System.Windows.Forms.GroupBox()
        Me.rdoRepVATShow = New System.Windows.Forms.RadioButton()
        Me.rdoRepVATHide = New System.Windows.Forms.RadioButton()
        Me.grpShowVAT = New System.Windows.Forms.GroupBox()
        Me.chkIncludeArchived = New System.Windows.Forms.CheckBox()
        Me.btnReports = New System.Windows.Forms.Button()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.lblReportTotal = New System.Windows.Forms.Label()
        Me.lblReportInvoices = New System.Windows.Forms.Label()
        Me.lblReportAverage = New System.Windows.Forms.Label()
        Me.lblReportVATTotal = New System.Windows.Forms.Label()
        Me.grpRepSummary = New System.Windows.Forms.GroupBox()
        Me.pnlReportsTopCorners = New CleanersMate.CustomPanel()
        Me.pnlReportsTop = New System.Windows.Forms.Panel()
        Me.zGraph = New ZedGraph.ZedGraphControl()
        Me.lblChartHere = New System.Windows.Forms.Label()
        Me.pnlReportsBottom = New System.Windows.Forms.Panel()
        Me.pnlTabReports = New System.Windows.Forms.Panel()
        Me.pgeReports = New System.Windows.Forms.TabPage()
        Me.rdoSalesGreater = New System.Windows.Forms.RadioButton()
        Me.dtSalesMoreThan = New System.Windows.Forms.DateTimePicker()
        Me.rdoSalesLess = New System.Windows.Forms.RadioButton()
        Me.dtSalesLessThan = New System.Windows.Forms.DateTimePicker()
        Me.rdoSalesBetween = New System.Windows.Forms.RadioButton()
        Me.rdoSalesNone = New System.Windows.Forms.RadioButton()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.cboSalesMonth = New System.Windows.Forms.ComboBox()
        Me.imgSalesMonthClear = New System.Windows.Forms.PictureBox()
        Me.cboSalesYear = New System.Windows.Forms.ComboBox()
        Me.grpSalesDates = New System.Windows.Forms.GroupBox()
        Me.rdoSalesShowAll = New System.Windows.Forms.RadioButton()
        Me.rdoSalesShowPaid = New System.Windows.Forms.RadioButton()
        Me.grpSalesPaidOption = New System.Windows.Forms.GroupBox()
        Me.btnSales = New System.Windows.Forms.Button()
        Me.imgSalesHelp = New System.Windows.Forms.PictureBox()
        Me.lblSalesWait = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.btnSalesSaveCSV = New System.Windows.Forms.Button()
        Me.grpSalesCSV = New System.Windows.Forms.GroupBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtSalesEmail = New System.Windows.Forms.TextBox()
        lblSalesEmailSubject = New System.Windows.Forms.Label()
        Me.txtSalesEmailSubject = New System.Windows.Forms.TextBox()
        Me.btnSalesEmail = New System.Windows.Forms.Button()
        Me.grpSalesEmail = New System.Windows.Forms.GroupBox()
        Me.CustomPanel5 = New CleanersMate.CustomPanel()
        Me.dgvSaleResults = New System.Windows.Forms.DataGridView()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.pgeSales = New System.Windows.Forms.TabPage()
        Me.SchedulerStorage1 = New DevExpress.XtraScheduler.SchedulerStorage(Me.components)
        Me.calCalendar = New DevExpress.XtraScheduler.SchedulerControl()
        Me.calDateNavigator = New DevExpress.XtraScheduler.DateNavigator()
        Me.chkEmployees = New DevExpress.XtraEditors.CheckEdit()
        Me.btnCalEditResources = New DevExpress.XtraEditors.SimpleButton()
        Me.ResourcesPopupCheckedListBoxControl1 = New DevExpress.XtraScheduler.UI.ResourcesPopupCheckedListBoxControl()
        Me.pnlEmployees = New DevExpress.XtraEditors.PanelControl()
        Me.calBarDock = New DevExpress.XtraBars.StandaloneBarDockControl()
        Me.calbtnPrint = New DevExpress.XtraBars.BarButtonItem()
        Me.ViewSelectorItem1 = New DevExpress.XtraScheduler.UI.ViewSelectorItem()
        Me.ViewSelectorItem2 = New DevExpress.XtraScheduler.UI.ViewSelectorItem()
        Me.ViewSelectorItem3 = New DevExpress.XtraScheduler.UI.ViewSelectorItem()
        Me.ViewSelectorItem4 = New DevExpress.XtraScheduler.UI.ViewSelectorItem()
        Me.ViewSelectorItem5 = New DevExpress.XtraScheduler.UI.ViewSelectorItem()
        Me.calViewSelectorBar = New DevExpress.XtraScheduler.UI.ViewSelectorBar()
        Me.ViewNavigatorBackwardItem1 = New DevExpress.XtraScheduler.UI.ViewNavigatorBackwardItem()
        Me.ViewNavigatorForwardItem1 = New DevExpress.XtraScheduler.UI.ViewNavigatorForwardItem()
        Me.ViewNavigatorTodayItem1 = New DevExpress.XtraScheduler.UI.ViewNavigatorTodayItem()
        Me.ViewNavigatorZoomInItem1 = New DevExpress.XtraScheduler.UI.ViewNavigatorZoomInItem()
        Me.ViewNavigatorZoomOutItem1 = New DevExpress.XtraScheduler.UI.ViewNavigatorZoomOutItem()
        Me.calVewNavigatorBar = New DevExpress.XtraScheduler.UI.ViewNavigatorBar()
        Me.calBar = New DevExpress.XtraBars.Bar()
        Me.ViewSelector1 = New DevExpress.XtraScheduler.UI.ViewSelector(Me.components)
        Me.ViewNavigator1 = New DevExpress.XtraScheduler.UI.ViewNavigator(Me.components)
        Me.calBarManager = New DevExpress.XtraBars.BarManager(Me.components)
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.pgeCalendar = New System.Windows.Forms.TabPage()
        Me.tabMain = New System.Windows.Forms.TabControl()
        Me.pnlMain = New System.Windows.Forms.Panel()
        CType(Me.CleanersmateDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PlClientTypeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblClientBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblInvoiceBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tblQuoteBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PlPaymentTermsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PlServiceBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PlInvoiceSourceBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PlTotalAmtBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblAppointmentBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblAppointmentBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PlResourcesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.errProv, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.stpMain.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.imgHelp, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlCriteria.SuspendLayout()
        Me.tblLayoutCriteria.SuspendLayout()
        CType(Me.imgHelpGoTo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CustomPanel1.SuspendLayout()
        CType(Me.imgSearchlogo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlResultsHeader.SuspendLayout()
        CType(Me.imgLogo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlUserDetails.SuspendLayout()
        CType(Me.spltSearchResults, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.spltSearchResults.Panel1.SuspendLayout()
        Me.spltSearchResults.Panel2.SuspendLayout()
        Me.spltSearchResults.SuspendLayout()
        CType(Me.spltSearch, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.spltSearch.Panel1.SuspendLayout()
        Me.spltSearch.Panel2.SuspendLayout()
        Me.spltSearch.SuspendLayout()
        Me.pgeSearch.SuspendLayout()
        Me.strpClients.SuspendLayout()
        CType(Me.TblClientDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pgeClients.SuspendLayout()
        Me.strpInvoices.SuspendLayout()
        Me.CustomPanel3.SuspendLayout()
        CType(Me.TblInvoiceDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pgeInvoices.SuspendLayout()
        Me.strpQuotes.SuspendLayout()
        CType(Me.TblQuoteDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pgeQuotes.SuspendLayout()
        CType(Me.imgMarketMonthClear, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpMergeInvoiceDate.SuspendLayout()
        CType(Me.imgMergeSourceClear, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgMergeServiceClear, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgMergeSpendClear, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgMergePostCodeClear, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlMergeTopCorners.SuspendLayout()
        Me.pnlMergeTop.SuspendLayout()
        CType(Me.dgvMergeResults, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CustomPanel4.SuspendLayout()
        Me.pnlMergeBottomButtons.SuspendLayout()
        Me.pnlMergeBottom.SuspendLayout()
        Me.pnlTabMerge.SuspendLayout()
        Me.pgeMerge.SuspendLayout()
        Me.grpRepType.SuspendLayout()
        CType(Me.imgRepMonthClear, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpRepDates.SuspendLayout()
        Me.grpShowVAT.SuspendLayout()
        Me.grpRepSummary.SuspendLayout()
        Me.pnlReportsTopCorners.SuspendLayout()
        Me.pnlReportsTop.SuspendLayout()
        Me.pnlReportsBottom.SuspendLayout()
        Me.pnlTabReports.SuspendLayout()
        Me.pgeReports.SuspendLayout()
        CType(Me.imgSalesMonthClear, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpSalesDates.SuspendLayout()
        Me.grpSalesPaidOption.SuspendLayout()
        CType(Me.imgSalesHelp, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpSalesCSV.SuspendLayout()
        Me.grpSalesEmail.SuspendLayout()
        Me.CustomPanel5.SuspendLayout()
        CType(Me.dgvSaleResults, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.pgeSales.SuspendLayout()
        CType(Me.SchedulerStorage1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlEmployees.SuspendLayout()
        CType(Me.pnlEmployees, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pgeCalendar.SuspendLayout()
        Me.tabMain.SuspendLayout()
        Me.pnlMain.SuspendLayout()
        Me.SuspendLayout()
        '
        'CleanersmateDataSet
        '
        Me.CleanersmateDataSet.DataSetName = "cleanersmateDataSet"
        Me.CleanersmateDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'PlClientTypeBindingSource
        '
        Me.PlClientTypeBindingSource.DataMember = "plClientType"
        Me.PlClientTypeBindingSource.DataSource = Me.CleanersmateDataSet
        '
        'PlClientTypeTableAdapter
        '
        Me.PlClientTypeTableAdapter.ClearBeforeFill = True
        '
        'TblClientBindingSource
        '
        Me.TblClientBindingSource.DataMember = "tblClient"
        Me.TblClientBindingSource.DataSource = Me.CleanersmateDataSet
        '
        'TblClientTableAdapter
        '
        Me.TblClientTableAdapter.ClearBeforeFill = True
        '
        'TblInvoiceBindingSource
        '
        Me.TblInvoiceBindingSource.DataMember = "qryMainInvoiceList"
        Me.TblInvoiceBindingSource.DataSource = Me.CleanersmateDataSet
        '
        'TblInvoiceTableAdapter
        '
        Me.TblInvoiceTableAdapter.ClearBeforeFill = True
        '
        'tblQuoteBindingSource
        '
        Me.tblQuoteBindingSource.DataMember = "qryMainInvoiceList"
        Me.tblQuoteBindingSource.DataSource = Me.CleanersmateDataSet
        '
        'TblQuoteTableAdapter
        '
        Me.TblQuoteTableAdapter.ClearBeforeFill = True
        '
        'QryMainInvoiceListTableAdapter
        '
        Me.QryMainInvoiceListTableAdapter.ClearBeforeFill = True
        '
        'PlPaymentTermsBindingSource
        '
        Me.PlPaymentTermsBindingSource.DataMember = "plPaymentTerms"
        Me.PlPaymentTermsBindingSource.DataSource = Me.CleanersmateDataSet
        '
        'PlPaymentTermsTableAdapter
        '
        Me.PlPaymentTermsTableAdapter.ClearBeforeFill = True
        '
        'PlServiceBindingSource
        '
        Me.PlServiceBindingSource.DataMember = "plService"
        Me.PlServiceBindingSource.DataSource = Me.CleanersmateDataSet
        '
        'PlServiceTableAdapter
        '
        Me.PlServiceTableAdapter.ClearBeforeFill = True
        '
        'PlInvoiceSourceBindingSource
        '
        Me.PlInvoiceSourceBindingSource.DataMember = "plInvoiceSource"
        Me.PlInvoiceSourceBindingSource.DataSource = Me.CleanersmateDataSet
        '
        'PlInvoiceSourceTableAdapter
        '
        Me.PlInvoiceSourceTableAdapter.ClearBeforeFill = True
        '
        'PlTotalAmtBindingSource
        '
        Me.PlTotalAmtBindingSource.DataMember = "plTotalAmt"
        Me.PlTotalAmtBindingSource.DataSource = Me.CleanersmateDataSet
        '
        'PlTotalAmtTableAdapter
        '
        Me.PlTotalAmtTableAdapter.ClearBeforeFill = True
        '
        'TblAppointmentBindingSource
        '
        Me.TblAppointmentBindingSource.DataMember = "tblAppointment"
        Me.TblAppointmentBindingSource.DataSource = Me.CleanersmateDataSet
        '
        'TblAppointmentBindingSource1
        '
        Me.TblAppointmentBindingSource1.DataMember = "tblAppointment"
        Me.TblAppointmentBindingSource1.DataSource = Me.CleanersmateDataSet
        '
        'TblAppointmentTableAdapter
        '
        Me.TblAppointmentTableAdapter.ClearBeforeFill = True
        '
        'PlResourcesBindingSource
        '
        Me.PlResourcesBindingSource.DataMember = "plResources"
        Me.PlResourcesBindingSource.DataSource = Me.CleanersmateDataSet
        '
        'PlResourcesTableAdapter
        '
        Me.PlResourcesTableAdapter.ClearBeforeFill = True
        '
        'ToolTip1
        '
        Me.ToolTip1.IsBalloon = True
        Me.ToolTip1.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.ToolTip1.ToolTipTitle = "CleanersMate"
        '
        'errProv
        '
        Me.errProv.ContainerControl = Me
        '
        'tmrClock
        '
        Me.tmrClock.Enabled = True
        Me.tmrClock.Interval = 1000
        '
        'opnFile
        '
        Me.opnFile.FileName = "opnFile"
        '
        'sveFile
        '
        '
        'DefaultLookAndFeel1
        '
        Me.DefaultLookAndFeel1.LookAndFeel.SkinName = "Blue"
        '
        'ToolTipController1
        '
        Me.ToolTipController1.Rounded = True
        Me.ToolTipController1.ShowBeak = True
        '
        'stpTabSearch
        '
        Me.stpTabSearch.Image = CType(resources.GetObject("stpTabSearch.Image"), System.Drawing.Image)
        Me.stpTabSearch.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.stpTabSearch.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.stpTabSearch.Name = "stpTabSearch"
        Me.stpTabSearch.Size = New System.Drawing.Size(66, 44)
        Me.stpTabSearch.Text = "Search"
        Me.stpTabSearch.ToolTipText = "Search for Clients"
        Me.stpTabSearch.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'stpTabClients
        '
        Me.stpTabClients.Image = CType(resources.GetObject("stpTabClients.Image"), System.Drawing.Image)
        Me.stpTabClients.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.stpTabClients.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.stpTabClients.Name = "stpTabClients"
        Me.stpTabClients.Size = New System.Drawing.Size(66, 44)
        Me.stpTabClients.Text = "Clients"
        Me.stpTabClients.ToolTipText = "List all Clients"
        Me.stpTabClients.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'stpTabInvoices
        '
        Me.stpTabInvoices.Image = My.Resources.resImages.invoice24
        Me.stpTabInvoices.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.stpTabInvoices.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.stpTabInvoices.Name = "stpTabInvoices"
        Me.stpTabInvoices.Size = New System.Drawing.Size(66, 44)
        Me.stpTabInvoices.Text = "Invoices"
        Me.stpTabInvoices.ToolTipText = "List all Invoices"
        Me.stpTabInvoices.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'stpTabQuotes
        '
        Me.stpTabQuotes.Image = My.Resources.resImages.quote24
        Me.stpTabQuotes.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.stpTabQuotes.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.stpTabQuotes.Name = "stpTabQuotes"
        Me.stpTabQuotes.Size = New System.Drawing.Size(66, 44)
        Me.stpTabQuotes.Text = "Quotes"
        Me.stpTabQuotes.ToolTipText = "List all Quotes"
        Me.stpTabQuotes.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(10, 44)
        Me.ToolStripLabel1.Text = " "
        '
        'stpTabMerge
        '
        Me.stpTabMerge.Image = CType(resources.GetObject("stpTabMerge.Image"), System.Drawing.Image)
        Me.stpTabMerge.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.stpTabMerge.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.stpTabMerge.Name = "stpTabMerge"
        Me.stpTabMerge.Size = New System.Drawing.Size(66, 44)
        Me.stpTabMerge.Text = "Mail Merge"
        Me.stpTabMerge.ToolTipText = "Letters, Emails and Texts to a selection of Clients"
        Me.stpTabMerge.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'stpTabReports
        '
        Me.stpTabReports.Image = CType(resources.GetObject("stpTabReports.Image"), System.Drawing.Image)
        Me.stpTabReports.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.stpTabReports.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.stpTabReports.Name = "stpTabReports"
        Me.stpTabReports.Size = New System.Drawing.Size(66, 44)
        Me.stpTabReports.Text = "Reports"
        Me.stpTabReports.ToolTipText = "Charts of your Invoice Totals"
        Me.stpTabReports.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'stpTabSales
        '
        Me.stpTabSales.Image = CType(resources.GetObject("stpTabSales.Image"), System.Drawing.Image)
        Me.stpTabSales.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.stpTabSales.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.stpTabSales.Name = "stpTabSales"
        Me.stpTabSales.Size = New System.Drawing.Size(66, 44)
        Me.stpTabSales.Text = "Sales"
        Me.stpTabSales.ToolTipText = "VAT Sales Summary for your Accountant"
        Me.stpTabSales.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripLabel2
        '
        Me.ToolStripLabel2.Name = "ToolStripLabel2"
        Me.ToolStripLabel2.Size = New System.Drawing.Size(10, 44)
        Me.ToolStripLabel2.Text = " "
        '
        'stpMainCalendar
        '
        Me.stpMainCalendar.Image = My.Resources.resImages.cal24
        Me.stpMainCalendar.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.stpMainCalendar.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.stpMainCalendar.Name = "stpMainCalendar"
        Me.stpMainCalendar.Size = New System.Drawing.Size(66, 44)
        Me.stpMainCalendar.Text = "Calendar"
        Me.stpMainCalendar.ToolTipText = "Appointments Calendar"
        Me.stpMainCalendar.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripLabel3
        '
        Me.ToolStripLabel3.Name = "ToolStripLabel3"
        Me.ToolStripLabel3.Size = New System.Drawing.Size(10, 44)
        Me.ToolStripLabel3.Text = " "
        '
        'stpMainSettings
        '
        Me.stpMainSettings.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.stpMainSettings.Image = CType(resources.GetObject("stpMainSettings.Image"), System.Drawing.Image)
        Me.stpMainSettings.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.stpMainSettings.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.stpMainSettings.Name = "stpMainSettings"
        Me.stpMainSettings.Size = New System.Drawing.Size(66, 44)
        Me.stpMainSettings.Text = "Settings"
        Me.stpMainSettings.ToolTipText = "Company Details, Users and Settings"
        Me.stpMainSettings.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'stpMainFranchise
        '
        Me.stpMainFranchise.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.stpMainFranchise.Image = CType(resources.GetObject("stpMainFranchise.Image"), System.Drawing.Image)
        Me.stpMainFranchise.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.stpMainFranchise.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.stpMainFranchise.Name = "stpMainFranchise"
        Me.stpMainFranchise.Size = New System.Drawing.Size(66, 44)
        Me.stpMainFranchise.Text = "Franchise"
        Me.stpMainFranchise.ToolTipText = "Franchise Invoice Summaries"
        Me.stpMainFranchise.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripLabel4
        '
        Me.ToolStripLabel4.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripLabel4.Name = "ToolStripLabel4"
        Me.ToolStripLabel4.Size = New System.Drawing.Size(10, 44)
        Me.ToolStripLabel4.Text = " "
        '
        'stpMain
        '
        Me.stpMain.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.stpMain.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.stpTabSearch, Me.stpTabClients, Me.stpTabInvoices, Me.stpTabQuotes, Me.ToolStripLabel1, Me.stpTabMerge, Me.stpTabReports, Me.stpTabSales, Me.ToolStripLabel2, Me.stpMainCalendar, Me.ToolStripLabel3, Me.ToolStripLabel4, Me.stpMainFranchise, Me.stpMainSettings})
        Me.stpMain.Location = New System.Drawing.Point(0, 0)
        Me.stpMain.Name = "stpMain"
        Me.stpMain.Padding = New System.Windows.Forms.Padding(10, 0, 1, 0)
        Me.stpMain.Size = New System.Drawing.Size(1000, 47)
        Me.stpMain.TabIndex = 1
        Me.stpMain.Text = "ToolStrip1"
        '
        'strplblClock
        '
        Me.strplblClock.Name = "strplblClock"
        Me.strplblClock.Size = New System.Drawing.Size(985, 17)
        Me.strplblClock.Spring = True
        Me.strplblClock.Text = " "
        Me.strplblClock.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.strplblClock})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 658)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(1000, 22)
        Me.StatusStrip1.TabIndex = 2
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Location = New System.Drawing.Point(3, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(38, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Name:"
        Me.Label1.Anchor = System.Windows.Forms.AnchorStyles.Left
        '
        'txtNameSearch
        '
        Me.txtNameSearch.Location = New System.Drawing.Point(93, 5)
        Me.txtNameSearch.Name = "txtNameSearch"
        Me.txtNameSearch.Size = New System.Drawing.Size(170, 20)
        Me.txtNameSearch.TabIndex = 1
        Me.txtNameSearch.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Location = New System.Drawing.Point(3, 37)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(52, 13)
        Me.Label11.TabIndex = 2
        Me.Label11.Text = "Business:"
        Me.Label11.Anchor = System.Windows.Forms.AnchorStyles.Left
        '
        'txtBusinessSearch
        '
        Me.txtBusinessSearch.Location = New System.Drawing.Point(93, 34)
        Me.txtBusinessSearch.Name = "txtBusinessSearch"
        Me.txtBusinessSearch.Size = New System.Drawing.Size(170, 20)
        Me.txtBusinessSearch.TabIndex = 3
        Me.txtBusinessSearch.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Location = New System.Drawing.Point(3, 66)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(61, 13)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Telephone:"
        Me.Label2.Anchor = System.Windows.Forms.AnchorStyles.Left
        '
        'txtTelSearch
        '
        Me.txtTelSearch.Location = New System.Drawing.Point(93, 63)
        Me.txtTelSearch.Name = "txtTelSearch"
        Me.txtTelSearch.Size = New System.Drawing.Size(170, 20)
        Me.txtTelSearch.TabIndex = 5
        Me.txtTelSearch.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Location = New System.Drawing.Point(3, 95)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(48, 13)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Address:"
        Me.Label4.Anchor = System.Windows.Forms.AnchorStyles.Left
        '
        'txtAddressSearch
        '
        Me.txtAddressSearch.Location = New System.Drawing.Point(93, 92)
        Me.txtAddressSearch.Name = "txtAddressSearch"
        Me.txtAddressSearch.Size = New System.Drawing.Size(170, 20)
        Me.txtAddressSearch.TabIndex = 7
        Me.txtAddressSearch.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        '
        'lblSearchPostcode
        '
        Me.lblSearchPostcode.AutoSize = True
        Me.lblSearchPostcode.BackColor = System.Drawing.Color.Transparent
        Me.lblSearchPostcode.Location = New System.Drawing.Point(3, 124)
        Me.lblSearchPostcode.Name = "lblSearchPostcode"
        Me.lblSearchPostcode.Size = New System.Drawing.Size(59, 13)
        Me.lblSearchPostcode.TabIndex = 8
        Me.lblSearchPostcode.Text = "Post Code:"
        Me.lblSearchPostcode.Anchor = System.Windows.Forms.AnchorStyles.Left
        '
        'txtPostCodeSearch
        '
        Me.txtPostCodeSearch.Location = New System.Drawing.Point(93, 121)
        Me.txtPostCodeSearch.Name = "txtPostCodeSearch"
        Me.txtPostCodeSearch.Size = New System.Drawing.Size(170, 20)
        Me.txtPostCodeSearch.TabIndex = 9
        Me.txtPostCodeSearch.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtPostCodeSearch.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Location = New System.Drawing.Point(3, 153)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(63, 13)
        Me.Label5.TabIndex = 10
        Me.Label5.Text = "Client Type:"
        Me.Label5.Anchor = System.Windows.Forms.AnchorStyles.Left
        '
        'cboTypeSearch
        '
        Me.cboTypeSearch.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cboTypeSearch.DataSource = Me.PlClientTypeBindingSource
        Me.cboTypeSearch.DisplayMember = "plClientTypeValue"
        Me.cboTypeSearch.ValueMember = "plClientTypeID"
        Me.cboTypeSearch.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboTypeSearch.FormattingEnabled = True
        Me.cboTypeSearch.Location = New System.Drawing.Point(93, 149)
        Me.cboTypeSearch.Name = "cboTypeSearch"
        Me.cboTypeSearch.Size = New System.Drawing.Size(170, 21)
        Me.cboTypeSearch.TabIndex = 11
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.BackColor = System.Drawing.Color.Transparent
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 90.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Label1, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.txtNameSearch, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label11, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.txtBusinessSearch, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label2, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.txtTelSearch, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Label4, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.txtAddressSearch, 1, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.lblSearchPostcode, 0, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.txtPostCodeSearch, 1, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.Label5, 0, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.cboTypeSearch, 1, 5)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(8, 30)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 6
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 29.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 29.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 29.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 29.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 29.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 29.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(266, 174)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'lblSearch
        '
        Me.lblSearch.AutoSize = True
        Me.lblSearch.BackColor = System.Drawing.Color.Transparent
        Me.lblSearch.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSearch.Location = New System.Drawing.Point(8, 9)
        Me.lblSearch.Name = "lblSearch"
        Me.lblSearch.Size = New System.Drawing.Size(117, 13)
        Me.lblSearch.TabIndex = 1
        Me.lblSearch.Text = "Search for a Client"
        '
        'imgHelp
        '
        Me.imgHelp.Cursor = System.Windows.Forms.Cursors.Hand
        Me.imgHelp.Image = CType(resources.GetObject("imgHelp.Image"), System.Drawing.Image)
        Me.imgHelp.Location = New System.Drawing.Point(254, 7)
        Me.imgHelp.Name = "imgHelp"
        Me.imgHelp.Size = New System.Drawing.Size(16, 16)
        Me.imgHelp.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.imgHelp.TabIndex = 2
        Me.imgHelp.TabStop = False
        Me.ToolTip1.SetToolTip(Me.imgHelp, "Help on Searching")
        '
        'btnSearch
        '
        Me.btnSearch.Location = New System.Drawing.Point(118, 210)
        Me.btnSearch.Name = "btnSearch"
        Me.btnSearch.Size = New System.Drawing.Size(75, 24)
        Me.btnSearch.TabIndex = 3
        Me.btnSearch.Text = "Search"
        Me.btnSearch.UseVisualStyleBackColor = True
        '
        'btnClear
        '
        Me.btnClear.Location = New System.Drawing.Point(199, 210)
        Me.btnClear.Name = "btnClear"
        Me.btnClear.Size = New System.Drawing.Size(75, 24)
        Me.btnClear.TabIndex = 4
        Me.btnClear.Text = "Clear"
        Me.btnClear.UseVisualStyleBackColor = True
        '
        'pnlCriteria
        '
        Me.pnlCriteria.Controls.Add(Me.btnClear)
        Me.pnlCriteria.Controls.Add(Me.btnSearch)
        Me.pnlCriteria.Controls.Add(Me.imgHelp)
        Me.pnlCriteria.Controls.Add(Me.lblSearch)
        Me.pnlCriteria.Controls.Add(Me.TableLayoutPanel1)
        Me.pnlCriteria.BackColor = System.Drawing.Color.AliceBlue
        Me.pnlCriteria.BorderColor = System.Drawing.Color.SteelBlue
        Me.pnlCriteria.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlCriteria.Curvature = 10
        Me.pnlCriteria.Location = New System.Drawing.Point(8, 8)
        Me.pnlCriteria.Name = "pnlCriteria"
        Me.pnlCriteria.Size = New System.Drawing.Size(282, 244)
        Me.pnlCriteria.TabIndex = 0
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Location = New System.Drawing.Point(3, 8)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(57, 13)
        Me.Label6.TabIndex = 0
        Me.Label6.Text = "Client Ref:"
        Me.Label6.Anchor = System.Windows.Forms.AnchorStyles.Left
        '
        'txtClientGo
        '
        Me.txtClientGo.Location = New System.Drawing.Point(93, 5)
        Me.txtClientGo.Name = "txtClientGo"
        Me.txtClientGo.Size = New System.Drawing.Size(170, 20)
        Me.txtClientGo.TabIndex = 1
        Me.txtClientGo.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        '
        'lblInvSearch
        '
        Me.lblInvSearch.AutoSize = True
        Me.lblInvSearch.BackColor = System.Drawing.Color.Transparent
        Me.lblInvSearch.Location = New System.Drawing.Point(3, 37)
        Me.lblInvSearch.Name = "lblInvSearch"
        Me.lblInvSearch.Size = New System.Drawing.Size(62, 13)
        Me.lblInvSearch.TabIndex = 2
        Me.lblInvSearch.Text = "Invoice No:"
        Me.lblInvSearch.Anchor = System.Windows.Forms.AnchorStyles.Left
        '
        'txtInvoiceGo
        '
        Me.txtInvoiceGo.Location = New System.Drawing.Point(93, 34)
        Me.txtInvoiceGo.Name = "txtInvoiceGo"
        Me.txtInvoiceGo.Size = New System.Drawing.Size(170, 20)
        Me.txtInvoiceGo.TabIndex = 3
        Me.txtInvoiceGo.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        '
        'lblQuoSearch
        '
        Me.lblQuoSearch.AutoSize = True
        Me.lblQuoSearch.BackColor = System.Drawing.Color.Transparent
        Me.lblQuoSearch.Location = New System.Drawing.Point(3, 66)
        Me.lblQuoSearch.Name = "lblQuoSearch"
        Me.lblQuoSearch.Size = New System.Drawing.Size(56, 13)
        Me.lblQuoSearch.TabIndex = 4
        Me.lblQuoSearch.Text = "Quote No:"
        Me.lblQuoSearch.Anchor = System.Windows.Forms.AnchorStyles.Left
        '
        'txtQuoteGo
        '
        Me.txtQuoteGo.Location = New System.Drawing.Point(93, 63)
        Me.txtQuoteGo.Name = "txtQuoteGo"
        Me.txtQuoteGo.Size = New System.Drawing.Size(170, 20)
        Me.txtQuoteGo.TabIndex = 5
        Me.txtQuoteGo.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        '
        'tblLayoutCriteria
        '
        Me.tblLayoutCriteria.BackColor = System.Drawing.Color.Transparent
        Me.tblLayoutCriteria.ColumnCount = 2
        Me.tblLayoutCriteria.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 90.0!))
        Me.tblLayoutCriteria.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tblLayoutCriteria.Controls.Add(Me.Label6, 0, 0)
        Me.tblLayoutCriteria.Controls.Add(Me.txtClientGo, 1, 0)
        Me.tblLayoutCriteria.Controls.Add(Me.lblInvSearch, 0, 1)
        Me.tblLayoutCriteria.Controls.Add(Me.txtInvoiceGo, 1, 1)
        Me.tblLayoutCriteria.Controls.Add(Me.lblQuoSearch, 0, 2)
        Me.tblLayoutCriteria.Controls.Add(Me.txtQuoteGo, 1, 2)
        Me.tblLayoutCriteria.Location = New System.Drawing.Point(8, 30)
        Me.tblLayoutCriteria.Name = "tblLayoutCriteria"
        Me.tblLayoutCriteria.RowCount = 3
        Me.tblLayoutCriteria.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 29.0!))
        Me.tblLayoutCriteria.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 29.0!))
        Me.tblLayoutCriteria.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 29.0!))
        Me.tblLayoutCriteria.Size = New System.Drawing.Size(266, 87)
        Me.tblLayoutCriteria.TabIndex = 0
        '
        'lblGoTo
        '
        Me.lblGoTo.AutoSize = True
        Me.lblGoTo.BackColor = System.Drawing.Color.Transparent
        Me.lblGoTo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGoTo.Location = New System.Drawing.Point(8, 9)
        Me.lblGoTo.Name = "lblGoTo"
        Me.lblGoTo.Size = New System.Drawing.Size(140, 13)
        Me.lblGoTo.TabIndex = 1
        Me.lblGoTo.Text = "Go straight to a Record"
        '
        'imgHelpGoTo
        '
        Me.imgHelpGoTo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.imgHelpGoTo.Image = CType(resources.GetObject("imgHelpGoTo.Image"), System.Drawing.Image)
        Me.imgHelpGoTo.Location = New System.Drawing.Point(254, 7)
        Me.imgHelpGoTo.Name = "imgHelpGoTo"
        Me.imgHelpGoTo.Size = New System.Drawing.Size(16, 16)
        Me.imgHelpGoTo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.imgHelpGoTo.TabIndex = 2
        Me.imgHelpGoTo.TabStop = False
        Me.ToolTip1.SetToolTip(Me.imgHelpGoTo, "Help on Go To")
        '
        'btnFind
        '
        Me.btnFind.Location = New System.Drawing.Point(118, 124)
        Me.btnFind.Name = "btnFind"
        Me.btnFind.Size = New System.Drawing.Size(75, 24)
        Me.btnFind.TabIndex = 3
        Me.btnFind.Text = "Find"
        Me.btnFind.UseVisualStyleBackColor = True
        '
        'btnClearGo
        '
        Me.btnClearGo.Location = New System.Drawing.Point(199, 124)
        Me.btnClearGo.Name = "btnClearGo"
        Me.btnClearGo.Size = New System.Drawing.Size(75, 24)
        Me.btnClearGo.TabIndex = 4
        Me.btnClearGo.Text = "Clear"
        Me.btnClearGo.UseVisualStyleBackColor = True
        '
        'CustomPanel1
        '
        Me.CustomPanel1.Controls.Add(Me.btnClearGo)
        Me.CustomPanel1.Controls.Add(Me.btnFind)
        Me.CustomPanel1.Controls.Add(Me.imgHelpGoTo)
        Me.CustomPanel1.Controls.Add(Me.lblGoTo)
        Me.CustomPanel1.Controls.Add(Me.tblLayoutCriteria)
        Me.CustomPanel1.BackColor = System.Drawing.Color.AliceBlue
        Me.CustomPanel1.BorderColor = System.Drawing.Color.SteelBlue
        Me.CustomPanel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CustomPanel1.Curvature = 10
        Me.CustomPanel1.Location = New System.Drawing.Point(8, 260)
        Me.CustomPanel1.Name = "CustomPanel1"
        Me.CustomPanel1.Size = New System.Drawing.Size(282, 158)
        Me.CustomPanel1.TabIndex = 1
        '
        'imgSearchlogo
        '
        Me.imgSearchlogo.Image = CType(resources.GetObject("imgSearchlogo.Image"), System.Drawing.Image)
        Me.imgSearchlogo.Location = New System.Drawing.Point(8, 426)
        Me.imgSearchlogo.Name = "imgSearchlogo"
        Me.imgSearchlogo.Size = New System.Drawing.Size(282, 80)
        Me.imgSearchlogo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.imgSearchlogo.TabIndex = 2
        Me.imgSearchlogo.TabStop = False
        '
        'lblDeveloped
        '
        Me.lblDeveloped.AutoSize = True
        Me.lblDeveloped.BackColor = System.Drawing.Color.Transparent
        Me.lblDeveloped.Location = New System.Drawing.Point(8, 514)
        Me.lblDeveloped.Name = "lblDeveloped"
        Me.lblDeveloped.Size = New System.Drawing.Size(69, 13)
        Me.lblDeveloped.TabIndex = 3
        Me.lblDeveloped.Text = "Developed by"
        '
        'lnkDevelopedTorreRex
        '
        Me.lnkDevelopedTorreRex.AutoSize = True
        Me.lnkDevelopedTorreRex.Location = New System.Drawing.Point(78, 514)
        Me.lnkDevelopedTorreRex.Name = "lnkDevelopedTorreRex"
        Me.lnkDevelopedTorreRex.Size = New System.Drawing.Size(52, 13)
        Me.lnkDevelopedTorreRex.TabIndex = 4
        Me.lnkDevelopedTorreRex.TabStop = True
        Me.lnkDevelopedTorreRex.Text = "TorreRex"
        '
        'lblDeveloped2
        '
        Me.lblDeveloped2.AutoSize = True
        Me.lblDeveloped2.BackColor = System.Drawing.Color.Transparent
        Me.lblDeveloped2.Location = New System.Drawing.Point(8, 530)
        Me.lblDeveloped2.Name = "lblDeveloped2"
        Me.lblDeveloped2.Size = New System.Drawing.Size(105, 13)
        Me.lblDeveloped2.TabIndex = 5
        Me.lblDeveloped2.Text = "Copyright 2008-2009"
        '
        'lblResults
        '
        Me.lblResults.BackColor = System.Drawing.Color.Transparent
        Me.lblResults.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResults.Location = New System.Drawing.Point(0, 0)
        Me.lblResults.Name = "lblResults"
        Me.lblResults.Size = New System.Drawing.Size(680, 28)
        Me.lblResults.TabIndex = 0
        Me.lblResults.Text = "Search Results"
        Me.lblResults.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblResults.Padding = New System.Windows.Forms.Padding(6, 0, 0, 0)
        Me.lblResults.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlResultsHeader
        '
        Me.pnlResultsHeader.Controls.Add(Me.lblResults)
        Me.pnlResultsHeader.BackColor = System.Drawing.Color.SteelBlue
        Me.pnlResultsHeader.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlResultsHeader.ForeColor = System.Drawing.Color.White
        Me.pnlResultsHeader.Location = New System.Drawing.Point(0, 0)
        Me.pnlResultsHeader.Name = "pnlResultsHeader"
        Me.pnlResultsHeader.Size = New System.Drawing.Size(680, 28)
        Me.pnlResultsHeader.TabIndex = 1
        '
        'lstSearchResults
        '
        Me.lstSearchResults.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lstSearchResults.FullRowSelect = True
        Me.lstSearchResults.GridLines = True
        Me.lstSearchResults.HideSelection = False
        Me.lstSearchResults.Location = New System.Drawing.Point(0, 28)
        Me.lstSearchResults.MultiSelect = False
        Me.lstSearchResults.Name = "lstSearchResults"
        Me.lstSearchResults.Size = New System.Drawing.Size(680, 402)
        Me.lstSearchResults.TabIndex = 0
        Me.lstSearchResults.UseCompatibleStateImageBehavior = False
        Me.lstSearchResults.View = System.Windows.Forms.View.Details
        Me.ToolTip1.SetToolTip(Me.lstSearchResults, "Double click a Client to open their record")
        '
        'rtxCompany
        '
        Me.rtxCompany.BackColor = System.Drawing.Color.White
        Me.rtxCompany.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.rtxCompany.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rtxCompany.Location = New System.Drawing.Point(8, 8)
        Me.rtxCompany.Name = "rtxCompany"
        Me.rtxCompany.ReadOnly = True
        Me.rtxCompany.Size = New System.Drawing.Size(514, 124)
        Me.rtxCompany.TabIndex = 0
        Me.rtxCompany.Text = ""
        '
        'imgLogo
        '
        Me.imgLogo.Dock = System.Windows.Forms.DockStyle.Right
        Me.imgLogo.Image = CType(resources.GetObject("imgLogo.Image"), System.Drawing.Image)
        Me.imgLogo.Location = New System.Drawing.Point(522, 8)
        Me.imgLogo.Name = "imgLogo"
        Me.imgLogo.Size = New System.Drawing.Size(150, 124)
        Me.imgLogo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.imgLogo.TabIndex = 1
        Me.imgLogo.TabStop = False
        '
        'rtxTest
        '
        Me.rtxTest.Location = New System.Drawing.Point(8, 8)
        Me.rtxTest.Name = "rtxTest"
        Me.rtxTest.Size = New System.Drawing.Size(100, 20)
        Me.rtxTest.TabIndex = 2
        Me.rtxTest.Text = ""
        Me.rtxTest.Visible = False
        '
        'pnlUserDetails
        '
        Me.pnlUserDetails.Controls.Add(Me.rtxCompany)
        Me.pnlUserDetails.Controls.Add(Me.imgLogo)
        Me.pnlUserDetails.Controls.Add(Me.rtxTest)
        Me.pnlUserDetails.BackColor = System.Drawing.Color.White
        Me.pnlUserDetails.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlUserDetails.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlUserDetails.Location = New System.Drawing.Point(0, 0)
        Me.pnlUserDetails.Name = "pnlUserDetails"
        Me.pnlUserDetails.Padding = New System.Windows.Forms.Padding(8)
        Me.pnlUserDetails.Size = New System.Drawing.Size(680, 142)
        Me.pnlUserDetails.TabIndex = 0
        '
        'spltSearchResults
        '
        Me.spltSearchResults.Dock = System.Windows.Forms.DockStyle.Fill
        Me.spltSearchResults.FixedPanel = System.Windows.Forms.FixedPanel.Panel2
        Me.spltSearchResults.Location = New System.Drawing.Point(0, 0)
        Me.spltSearchResults.Name = "spltSearchResults"
        Me.spltSearchResults.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.spltSearchResults.Panel1.Controls.Add(Me.lstSearchResults)
        Me.spltSearchResults.Panel1.Controls.Add(Me.pnlResultsHeader)
        Me.spltSearchResults.Panel2.Controls.Add(Me.pnlUserDetails)
        Me.spltSearchResults.Size = New System.Drawing.Size(680, 577)
        Me.spltSearchResults.SplitterDistance = 430
        Me.spltSearchResults.TabIndex = 0
        '
        'spltSearch
        '
        Me.spltSearch.Dock = System.Windows.Forms.DockStyle.Fill
        Me.spltSearch.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.spltSearch.IsSplitterFixed = True
        Me.spltSearch.Location = New System.Drawing.Point(3, 3)
        Me.spltSearch.Name = "spltSearch"
        Me.spltSearch.Panel1.Controls.Add(Me.lblDeveloped2)
        Me.spltSearch.Panel1.Controls.Add(Me.lnkDevelopedTorreRex)
        Me.spltSearch.Panel1.Controls.Add(Me.lblDeveloped)
        Me.spltSearch.Panel1.Controls.Add(Me.imgSearchlogo)
        Me.spltSearch.Panel1.Controls.Add(Me.CustomPanel1)
        Me.spltSearch.Panel1.Controls.Add(Me.pnlCriteria)
        Me.spltSearch.Panel2.Controls.Add(Me.spltSearchResults)
        Me.spltSearch.Size = New System.Drawing.Size(986, 577)
        Me.spltSearch.SplitterDistance = 345
        Me.spltSearch.TabIndex = 0
        '
        'pgeSearch
        '
        Me.pgeSearch.Controls.Add(Me.spltSearch)
        Me.pgeSearch.Location = New System.Drawing.Point(4, 22)
        Me.pgeSearch.Name = "pgeSearch"
        Me.pgeSearch.Padding = New System.Windows.Forms.Padding(3)
        Me.pgeSearch.Size = New System.Drawing.Size(992, 583)
        Me.pgeSearch.TabIndex = 0
        Me.pgeSearch.Text = "Search"
        Me.pgeSearch.UseVisualStyleBackColor = True
        '
        'stpClientNew
        '
        Me.stpClientNew.Image = CType(resources.GetObject("stpClientNew.Image"), System.Drawing.Image)
        Me.stpClientNew.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.stpClientNew.Name = "stpClientNew"
        Me.stpClientNew.Text = "New Client"
        Me.stpClientNew.ToolTipText = "Add a New Client"
        '
        'stpClientEdit
        '
        Me.stpClientEdit.Image = CType(resources.GetObject("stpClientEdit.Image"), System.Drawing.Image)
        Me.stpClientEdit.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.stpClientEdit.Name = "stpClientEdit"
        Me.stpClientEdit.Text = "Edit Client"
        Me.stpClientEdit.ToolTipText = "Open the selected Client"
        '
        'ToolStripSeparator16
        '
        Me.ToolStripSeparator16.Name = "ToolStripSeparator16"
        Me.ToolStripSeparator16.Size = New System.Drawing.Size(6, 25)
        '
        'stpClientDelete
        '
        Me.stpClientDelete.Image = CType(resources.GetObject("stpClientDelete.Image"), System.Drawing.Image)
        Me.stpClientDelete.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.stpClientDelete.Name = "stpClientDelete"
        Me.stpClientDelete.Text = "Delete Client"
        Me.stpClientDelete.ToolTipText = "Delete the selected Client and their Invoices"
        '
        'ToolStripSeparator17
        '
        Me.ToolStripSeparator17.Name = "ToolStripSeparator17"
        Me.ToolStripSeparator17.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripMenuItem5
        '
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        Me.ToolStripMenuItem5.Size = New System.Drawing.Size(152, 22)
        Me.ToolStripMenuItem5.Text = "All Clients"
        '
        'ShowRetailToolStripMenuItem
        '
        Me.ShowRetailToolStripMenuItem.Name = "ShowRetailToolStripMenuItem"
        Me.ShowRetailToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.ShowRetailToolStripMenuItem.Text = "Show Retail"
        '
        'ShowNoMailToolStripMenuItem
        '
        Me.ShowNoMailToolStripMenuItem.Name = "ShowNoMailToolStripMenuItem"
        Me.ShowNoMailToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.ShowNoMailToolStripMenuItem.Text = "Show No Mail"
        '
        'ToolStripMenuItem7
        '
        Me.ToolStripMenuItem7.Name = "ToolStripMenuItem7"
        Me.ToolStripMenuItem7.Size = New System.Drawing.Size(152, 22)
        Me.ToolStripMenuItem7.Text = "By Last Name"
        '
        'ToolStripMenuItem8
        '
        Me.ToolStripMenuItem8.Name = "ToolStripMenuItem8"
        Me.ToolStripMenuItem8.Size = New System.Drawing.Size(152, 22)
        Me.ToolStripMenuItem8.Text = "By Client Ref"
        '
        'stpClientView
        '
        Me.stpClientView.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem5, Me.ShowRetailToolStripMenuItem, Me.ShowNoMailToolStripMenuItem, Me.ToolStripMenuItem7, Me.ToolStripMenuItem8})
        Me.stpClientView.Image = CType(resources.GetObject("stpClientView.Image"), System.Drawing.Image)
        Me.stpClientView.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.stpClientView.Name = "stpClientView"
        Me.stpClientView.Size = New System.Drawing.Size(60, 22)
        Me.stpClientView.Text = "View"
        Me.stpClientView.Visible = False
        '
        'ToolStripSeparator18
        '
        Me.ToolStripSeparator18.Name = "ToolStripSeparator18"
        Me.ToolStripSeparator18.Size = New System.Drawing.Size(6, 25)
        Me.ToolStripSeparator18.Visible = False
        '
        'stpClientLabel
        '
        Me.stpClientLabel.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.stpClientLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.stpClientLabel.Name = "stpClientLabel"
        Me.stpClientLabel.Size = New System.Drawing.Size(46, 22)
        Me.stpClientLabel.Text = "Clients"
        '
        'strpClients
        '
        Me.strpClients.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.strpClients.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.stpClientNew, Me.stpClientEdit, Me.ToolStripSeparator16, Me.stpClientDelete, Me.ToolStripSeparator17, Me.stpClientView, Me.ToolStripSeparator18, Me.stpClientLabel})
        Me.strpClients.Location = New System.Drawing.Point(0, 0)
        Me.strpClients.Name = "strpClients"
        Me.strpClients.Size = New System.Drawing.Size(986, 25)
        Me.strpClients.TabIndex = 0
        Me.strpClients.Text = "ToolStrip1"
        '
        'TblClientDataGridView
        '
        Me.TblClientDataGridView.AllowUserToAddRows = False
        Me.TblClientDataGridView.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.LightYellow
        Me.TblClientDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.TblClientDataGridView.AutoGenerateColumns = False
        Me.TblClientDataGridView.BackgroundColor = System.Drawing.Color.White
        Me.TblClientDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TblClientDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn34, Me.cliBusinessName, Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn19, Me.DataGridViewTextBoxColumn22, Me.DataGridViewTextBoxColumn24, Me.DataGridViewTextBoxColumn36, Me.DataGridViewTextBoxColumn25, Me.DataGridViewTextBoxColumn26, Me.DataGridViewTextBoxColumn27, Me.colView})
        Me.TblClientDataGridView.DataSource = Me.TblClientBindingSource
        Me.TblClientDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TblClientDataGridView.Location = New System.Drawing.Point(0, 25)
        Me.TblClientDataGridView.MultiSelect = False
        Me.TblClientDataGridView.Name = "TblClientDataGridView"
        Me.TblClientDataGridView.ReadOnly = True
        Me.TblClientDataGridView.RowHeadersWidth = 20
        Me.TblClientDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.TblClientDataGridView.Size = New System.Drawing.Size(978, 568)
        Me.TblClientDataGridView.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.TblClientDataGridView, "Double click a Client to open their record")
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "cliClientID"
        Me.DataGridViewTextBoxColumn14.HeaderText = "Client ID"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.ReadOnly = True
        Me.DataGridViewTextBoxColumn14.Visible = False
        '
        'DataGridViewTextBoxColumn34
        '
        Me.DataGridViewTextBoxColumn34.DataPropertyName = "cliClientRef"
        Me.DataGridViewTextBoxColumn34.HeaderText = "Client Ref"
        Me.DataGridViewTextBoxColumn34.Name = "DataGridViewTextBoxColumn34"
        Me.DataGridViewTextBoxColumn34.ReadOnly = True
        Me.DataGridViewTextBoxColumn34.Width = 80
        '
        'cliBusinessName
        '
        Me.cliBusinessName.DataPropertyName = "cliBusinessName"
        Me.cliBusinessName.HeaderText = "Business"
        Me.cliBusinessName.Name = "cliBusinessName"
        Me.cliBusinessName.ReadOnly = True
        Me.cliBusinessName.Width = 120
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "cliClientLastName"
        Me.DataGridViewTextBoxColumn17.HeaderText = "Last Name"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        Me.DataGridViewTextBoxColumn17.ReadOnly = True
        Me.DataGridViewTextBoxColumn17.Width = 100
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "cliClientFirstName"
        Me.DataGridViewTextBoxColumn16.HeaderText = "First Name"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.ReadOnly = True
        Me.DataGridViewTextBoxColumn16.Width = 90
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "cliAdd1"
        Me.DataGridViewTextBoxColumn19.HeaderText = "Address"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        Me.DataGridViewTextBoxColumn19.ReadOnly = True
        '
        'DataGridViewTextBoxColumn22
        '
        Me.DataGridViewTextBoxColumn22.DataPropertyName = "cliTown"
        Me.DataGridViewTextBoxColumn22.HeaderText = "Town"
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        Me.DataGridViewTextBoxColumn22.ReadOnly = True
        Me.DataGridViewTextBoxColumn22.Width = 90
        '
        'DataGridViewTextBoxColumn24
        '
        Me.DataGridViewTextBoxColumn24.DataPropertyName = "cliPostCode"
        Me.DataGridViewTextBoxColumn24.HeaderText = "Post Code"
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        Me.DataGridViewTextBoxColumn24.ReadOnly = True
        Me.DataGridViewTextBoxColumn24.Width = 70
        '
        'DataGridViewTextBoxColumn36
        '
        Me.DataGridViewTextBoxColumn36.DataPropertyName = "cliClientTypeID"
        Me.DataGridViewTextBoxColumn36.DataSource = Me.PlClientTypeBindingSource
        Me.DataGridViewTextBoxColumn36.DisplayMember = "plClientTypeValue"
        Me.DataGridViewTextBoxColumn36.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.DataGridViewTextBoxColumn36.HeaderText = "Type"
        Me.DataGridViewTextBoxColumn36.Name = "DataGridViewTextBoxColumn36"
        Me.DataGridViewTextBoxColumn36.ReadOnly = True
        Me.DataGridViewTextBoxColumn36.ValueMember = "plClientTypeID"
        Me.DataGridViewTextBoxColumn36.Width = 80
        '
        'DataGridViewTextBoxColumn25
        '
        Me.DataGridViewTextBoxColumn25.DataPropertyName = "cliHomeTel"
        Me.DataGridViewTextBoxColumn25.HeaderText = "Home Tel"
        Me.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25"
        Me.DataGridViewTextBoxColumn25.ReadOnly = True
        Me.DataGridViewTextBoxColumn25.Width = 85
        '
        'DataGridViewTextBoxColumn26
        '
        Me.DataGridViewTextBoxColumn26.DataPropertyName = "cliMobile"
        Me.DataGridViewTextBoxColumn26.HeaderText = "Mobile"
        Me.DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26"
        Me.DataGridViewTextBoxColumn26.ReadOnly = True
        Me.DataGridViewTextBoxColumn26.Width = 85
        '
        'DataGridViewTextBoxColumn27
        '
        Me.DataGridViewTextBoxColumn27.DataPropertyName = "cliEmail"
        Me.DataGridViewTextBoxColumn27.HeaderText = "Email"
        Me.DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27"
        Me.DataGridViewTextBoxColumn27.ReadOnly = True
        Me.DataGridViewTextBoxColumn27.Width = 120
        '
        'colView
        '
        Me.colView.Description = "Open Client"
        Me.colView.HeaderText = ""
        Me.colView.Image = CType(resources.GetObject("colView.Image"), System.Drawing.Image)
        Me.colView.Name = "colView"
        Me.colView.ReadOnly = True
        Me.colView.ToolTipText = "Open Client"
        Me.colView.Width = 24
        '
        'pgeClients
        '
        Me.pgeClients.Controls.Add(Me.TblClientDataGridView)
        Me.pgeClients.Controls.Add(Me.strpClients)
        Me.pgeClients.Location = New System.Drawing.Point(4, 22)
        Me.pgeClients.Name = "pgeClients"
        Me.pgeClients.Padding = New System.Windows.Forms.Padding(3)
        Me.pgeClients.Size = New System.Drawing.Size(992, 583)
        Me.pgeClients.TabIndex = 1
        Me.pgeClients.Text = "Clients"
        Me.pgeClients.UseVisualStyleBackColor = True
        '
        'stpbtnInvNew
        '
        Me.stpbtnInvNew.Image = CType(resources.GetObject("stpbtnInvNew.Image"), System.Drawing.Image)
        Me.stpbtnInvNew.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.stpbtnInvNew.Name = "stpbtnInvNew"
        Me.stpbtnInvNew.Text = "New Invoice"
        Me.stpbtnInvNew.ToolTipText = "Add a New Invoice"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'stpbtnInvEdit
        '
        Me.stpbtnInvEdit.Image = CType(resources.GetObject("stpbtnInvEdit.Image"), System.Drawing.Image)
        Me.stpbtnInvEdit.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.stpbtnInvEdit.Name = "stpbtnInvEdit"
        Me.stpbtnInvEdit.Text = "Edit Invoice"
        Me.stpbtnInvEdit.ToolTipText = "Open the selected Invoice"
        '
        'stpbtnInvDelete
        '
        Me.stpbtnInvDelete.Image = CType(resources.GetObject("stpbtnInvDelete.Image"), System.Drawing.Image)
        Me.stpbtnInvDelete.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.stpbtnInvDelete.Name = "stpbtnInvDelete"
        Me.stpbtnInvDelete.Text = "Delete Invoice"
        Me.stpbtnInvDelete.ToolTipText = "Delete the selected Invoice"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'stpInvoiceLabel
        '
        Me.stpInvoiceLabel.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.stpInvoiceLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.stpInvoiceLabel.Name = "stpInvoiceLabel"
        Me.stpInvoiceLabel.Size = New System.Drawing.Size(57, 22)
        Me.stpInvoiceLabel.Text = "Invoices"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 25)
        '
        'strpInvoices
        '
        Me.strpInvoices.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.strpInvoices.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.stpbtnInvNew, Me.stpbtnInvEdit, Me.ToolStripSeparator1, Me.stpbtnInvDelete, Me.ToolStripSeparator2, Me.ToolStripSeparator3, Me.stpInvoiceLabel})
        Me.strpInvoices.Location = New System.Drawing.Point(0, 0)
        Me.strpInvoices.Name = "strpInvoices"
        Me.strpInvoices.BackColor = System.Drawing.Color.Transparent
        Me.strpInvoices.Dock = System.Windows.Forms.DockStyle.Fill
        Me.strpInvoices.Size = New System.Drawing.Size(986, 25)
        Me.strpInvoices.TabIndex = 0
        Me.strpInvoices.Text = "ToolStrip1"
        '
        'CustomPanel3
        '
        Me.CustomPanel3.Controls.Add(Me.strpInvoices)
        Me.CustomPanel3.BackColor = System.Drawing.Color.AliceBlue
        Me.CustomPanel3.BorderColor = System.Drawing.Color.SteelBlue
        Me.CustomPanel3.Curvature = 6
        Me.CustomPanel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.CustomPanel3.Location = New System.Drawing.Point(3, 3)
        Me.CustomPanel3.Name = "CustomPanel3"
        Me.CustomPanel3.Size = New System.Drawing.Size(986, 25)
        Me.CustomPanel3.TabIndex = 0
        '
        'TblInvoiceDataGridView
        '
        Me.TblInvoiceDataGridView.AllowUserToAddRows = False
        Me.TblInvoiceDataGridView.AllowUserToDeleteRows = False
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.LightYellow
        Me.TblInvoiceDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle2
        Me.TblInvoiceDataGridView.AutoGenerateColumns = False
        Me.TblInvoiceDataGridView.BackgroundColor = System.Drawing.Color.White
        Me.TblInvoiceDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TblInvoiceDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.invInvoiceID, Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn15, Me.invServicesSummary, Me.DataGridViewTextBoxColumn12, Me.invInvoiceTermsID, Me.DataGridViewTextBoxColumn10, Me.cliHomeTel, Me.cliWorkTel, Me.cliMobile, Me.colOpen})
        Me.TblInvoiceDataGridView.DataSource = Me.TblInvoiceBindingSource
        Me.TblInvoiceDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TblInvoiceDataGridView.Location = New System.Drawing.Point(0, 25)
        Me.TblInvoiceDataGridView.MultiSelect = False
        Me.TblInvoiceDataGridView.Name = "TblInvoiceDataGridView"
        Me.TblInvoiceDataGridView.ReadOnly = True
        Me.TblInvoiceDataGridView.RowHeadersWidth = 20
        Me.TblInvoiceDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.TblInvoiceDataGridView.Size = New System.Drawing.Size(978, 568)
        Me.TblInvoiceDataGridView.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.TblInvoiceDataGridView, "Double click an Invoice to open it")
        '
        'invInvoiceID
        '
        Me.invInvoiceID.DataPropertyName = "invInvoiceID"
        Me.invInvoiceID.HeaderText = "Invoice ID"
        Me.invInvoiceID.Name = "invInvoiceID"
        Me.invInvoiceID.ReadOnly = True
        Me.invInvoiceID.Visible = False
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "invClientID"
        Me.DataGridViewTextBoxColumn1.HeaderText = "Client ID"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Visible = False
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "invInvoiceNumber"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Invoice No"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Width = 80
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "invInvoiceCreated_dt"
        DataGridViewCellStyle3.Format = "dd MMM yyyy"
        DataGridViewCellStyle3.NullValue = Nothing
        Me.DataGridViewTextBoxColumn5.DefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridViewTextBoxColumn5.HeaderText = "Created"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Width = 90
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "invInvoiceAddress"
        Me.DataGridViewTextBoxColumn15.HeaderText = "Address"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.ReadOnly = True
        Me.DataGridViewTextBoxColumn15.Width = 180
        '
        'invServicesSummary
        '
        Me.invServicesSummary.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.invServicesSummary.DataPropertyName = "invServicesSummary"
        Me.invServicesSummary.HeaderText = "Services"
        Me.invServicesSummary.Name = "invServicesSummary"
        Me.invServicesSummary.ReadOnly = True
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "invInvoiceTotal"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle4.Format = "C2"
        DataGridViewCellStyle4.NullValue = Nothing
        Me.DataGridViewTextBoxColumn12.DefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridViewTextBoxColumn12.HeaderText = "Total"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.ReadOnly = True
        Me.DataGridViewTextBoxColumn12.Width = 75
        '
        'invInvoiceTermsID
        '
        Me.invInvoiceTermsID.DataPropertyName = "invInvoiceTermsID"
        Me.invInvoiceTermsID.DataSource = Me.PlPaymentTermsBindingSource
        Me.invInvoiceTermsID.DisplayMember = "plPaymentTermsValue"
        Me.invInvoiceTermsID.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.invInvoiceTermsID.HeaderText = "Terms"
        Me.invInvoiceTermsID.Name = "invInvoiceTermsID"
        Me.invInvoiceTermsID.ReadOnly = True
        Me.invInvoiceTermsID.ValueMember = "plPaymentTermsID"
        Me.invInvoiceTermsID.Width = 110
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "invInvoicePaid_dt"
        DataGridViewCellStyle5.Format = "dd MMM yyyy"
        DataGridViewCellStyle5.NullValue = Nothing
        Me.DataGridViewTextBoxColumn10.DefaultCellStyle = DataGridViewCellStyle5
        Me.DataGridViewTextBoxColumn10.HeaderText = "Paid"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        Me.DataGridViewTextBoxColumn10.Width = 85
        '
        'cliHomeTel
        '
        Me.cliHomeTel.DataPropertyName = "cliHomeTel"
        Me.cliHomeTel.HeaderText = "Home Tel"
        Me.cliHomeTel.Name = "cliHomeTel"
        Me.cliHomeTel.ReadOnly = True
        Me.cliHomeTel.Width = 85
        '
        'cliWorkTel
        '
        Me.cliWorkTel.DataPropertyName = "cliWorkTel"
        Me.cliWorkTel.HeaderText = "Work Tel"
        Me.cliWorkTel.Name = "cliWorkTel"
        Me.cliWorkTel.ReadOnly = True
        Me.cliWorkTel.Width = 85
        '
        'cliMobile
        '
        Me.cliMobile.DataPropertyName = "cliMobile"
        Me.cliMobile.HeaderText = "Mobile"
        Me.cliMobile.Name = "cliMobile"
        Me.cliMobile.ReadOnly = True
        Me.cliMobile.Width = 85
        '
        'colOpen
        '
        Me.colOpen.Description = "Open Invoice"
        Me.colOpen.HeaderText = ""
        Me.colOpen.Image = CType(resources.GetObject("colOpen.Image"), System.Drawing.Image)
        Me.colOpen.Name = "colOpen"
        Me.colOpen.ReadOnly = True
        Me.colOpen.ToolTipText = "Open Invoice"
        Me.colOpen.Width = 24
        '
        'pgeInvoices
        '
        Me.pgeInvoices.Controls.Add(Me.TblInvoiceDataGridView)
        Me.pgeInvoices.Controls.Add(Me.CustomPanel3)
        Me.pgeInvoices.Location = New System.Drawing.Point(4, 22)
        Me.pgeInvoices.Name = "pgeInvoices"
        Me.pgeInvoices.Padding = New System.Windows.Forms.Padding(3)
        Me.pgeInvoices.Size = New System.Drawing.Size(992, 583)
        Me.pgeInvoices.TabIndex = 2
        Me.pgeInvoices.Text = "Invoices"
        Me.pgeInvoices.UseVisualStyleBackColor = True
        '
        'stpbtnQuoNew
        '
        Me.stpbtnQuoNew.Image = CType(resources.GetObject("stpbtnQuoNew.Image"), System.Drawing.Image)
        Me.stpbtnQuoNew.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.stpbtnQuoNew.Name = "stpbtnQuoNew"
        Me.stpbtnQuoNew.Text = "New Quote"
        Me.stpbtnQuoNew.ToolTipText = "Add a New Quote"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(6, 25)
        '
        'stpbtnQuoEdit
        '
        Me.stpbtnQuoEdit.Image = CType(resources.GetObject("stpbtnQuoEdit.Image"), System.Drawing.Image)
        Me.stpbtnQuoEdit.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.stpbtnQuoEdit.Name = "stpbtnQuoEdit"
        Me.stpbtnQuoEdit.Text = "Edit Quote"
        Me.stpbtnQuoEdit.ToolTipText = "Open the selected Quote"
        '
        'stpbtnQuoDelete
        '
        Me.stpbtnQuoDelete.Image = CType(resources.GetObject("stpbtnQuoDelete.Image"), System.Drawing.Image)
        Me.stpbtnQuoDelete.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.stpbtnQuoDelete.Name = "stpbtnQuoDelete"
        Me.stpbtnQuoDelete.Text = "Delete Quote"
        Me.stpbtnQuoDelete.ToolTipText = "Delete the selected Quote"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(6, 25)
        '
        'stpQuoteLabel
        '
        Me.stpQuoteLabel.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.stpQuoteLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.stpQuoteLabel.Name = "stpQuoteLabel"
        Me.stpQuoteLabel.Size = New System.Drawing.Size(50, 22)
        Me.stpQuoteLabel.Text = "Quotes"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(6, 25)
        '
        'strpQuotes
        '
        Me.strpQuotes.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.strpQuotes.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.stpbtnQuoNew, Me.stpbtnQuoEdit, Me.ToolStripSeparator4, Me.stpbtnQuoDelete, Me.ToolStripSeparator5, Me.ToolStripSeparator6, Me.stpQuoteLabel})
        Me.strpQuotes.Location = New System.Drawing.Point(0, 0)
        Me.strpQuotes.Name = "strpQuotes"
        Me.strpQuotes.Size = New System.Drawing.Size(986, 25)
        Me.strpQuotes.TabIndex = 0
        Me.strpQuotes.Text = "ToolStrip1"
        '
        'TblQuoteDataGridView
        '
        Me.TblQuoteDataGridView.AllowUserToAddRows = False
        Me.TblQuoteDataGridView.AllowUserToDeleteRows = False
        DataGridViewCellStyle6.BackColor = System.Drawing.Color.LightYellow
        Me.TblQuoteDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle6
        Me.TblQuoteDataGridView.AutoGenerateColumns = False
        Me.TblQuoteDataGridView.BackgroundColor = System.Drawing.Color.White
        Me.TblQuoteDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TblQuoteDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2, Me.invClientID, Me.invInvoiceNumber, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn13, Me.DataGridViewImageColumn1})
        Me.TblQuoteDataGridView.DataSource = Me.tblQuoteBindingSource
        Me.TblQuoteDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TblQuoteDataGridView.Location = New System.Drawing.Point(0, 25)
        Me.TblQuoteDataGridView.MultiSelect = False
        Me.TblQuoteDataGridView.Name = "TblQuoteDataGridView"
        Me.TblQuoteDataGridView.ReadOnly = True
        Me.TblQuoteDataGridView.RowHeadersWidth = 20
        Me.TblQuoteDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.TblQuoteDataGridView.Size = New System.Drawing.Size(978, 568)
        Me.TblQuoteDataGridView.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.TblQuoteDataGridView, "Double click a Quote to open it")
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "invInvoiceID"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Quote ID"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Visible = False
        '
        'invClientID
        '
        Me.invClientID.DataPropertyName = "invClientID"
        Me.invClientID.HeaderText = "Client ID"
        Me.invClientID.Name = "invClientID"
        Me.invClientID.ReadOnly = True
        Me.invClientID.Visible = False
        '
        'invInvoiceNumber
        '
        Me.invInvoiceNumber.DataPropertyName = "invInvoiceNumber"
        Me.invInvoiceNumber.HeaderText = "Quote No"
        Me.invInvoiceNumber.Name = "invInvoiceNumber"
        Me.invInvoiceNumber.ReadOnly = True
        Me.invInvoiceNumber.Width = 80
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "invInvoiceCreated_dt"
        DataGridViewCellStyle7.Format = "dd MMM yyyy"
        DataGridViewCellStyle7.NullValue = Nothing
        Me.DataGridViewTextBoxColumn4.DefaultCellStyle = DataGridViewCellStyle7
        Me.DataGridViewTextBoxColumn4.HeaderText = "Created"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Width = 90
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "invInvoiceAddress"
        Me.DataGridViewTextBoxColumn6.HeaderText = "Address"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        Me.DataGridViewTextBoxColumn6.Width = 180
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "invServicesSummary"
        Me.DataGridViewTextBoxColumn7.HeaderText = "Services"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "invInvoiceSubTotal"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle8.Format = "C2"
        DataGridViewCellStyle8.NullValue = Nothing
        Me.DataGridViewTextBoxColumn8.DefaultCellStyle = DataGridViewCellStyle8
        Me.DataGridViewTextBoxColumn8.HeaderText = "Sub Total"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        Me.DataGridViewTextBoxColumn8.Width = 75
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "invInvoiceTotal"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle9.Format = "C2"
        DataGridViewCellStyle9.NullValue = Nothing
        Me.DataGridViewTextBoxColumn9.DefaultCellStyle = DataGridViewCellStyle9
        Me.DataGridViewTextBoxColumn9.HeaderText = "Total"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        Me.DataGridViewTextBoxColumn9.Width = 75
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "invInvoiceSent_dt"
        DataGridViewCellStyle10.Format = "dd MMM yyyy"
        DataGridViewCellStyle10.NullValue = Nothing
        Me.DataGridViewTextBoxColumn11.DefaultCellStyle = DataGridViewCellStyle10
        Me.DataGridViewTextBoxColumn11.HeaderText = "Sent"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.ReadOnly = True
        Me.DataGridViewTextBoxColumn11.Width = 85
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "invInvoiceComments"
        Me.DataGridViewTextBoxColumn13.HeaderText = "Comments"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.ReadOnly = True
        Me.DataGridViewTextBoxColumn13.Width = 150
        '
        'DataGridViewImageColumn1
        '
        Me.DataGridViewImageColumn1.Description = "Open Quote"
        Me.DataGridViewImageColumn1.HeaderText = ""
        Me.DataGridViewImageColumn1.Image = CType(resources.GetObject("DataGridViewImageColumn1.Image"), System.Drawing.Image)
        Me.DataGridViewImageColumn1.Name = "DataGridViewImageColumn1"
        Me.DataGridViewImageColumn1.ReadOnly = True
        Me.DataGridViewImageColumn1.ToolTipText = "Open Quote"
        Me.DataGridViewImageColumn1.Width = 24
        '
        'pgeQuotes
        '
        Me.pgeQuotes.Controls.Add(Me.TblQuoteDataGridView)
        Me.pgeQuotes.Controls.Add(Me.strpQuotes)
        Me.pgeQuotes.Location = New System.Drawing.Point(4, 22)
        Me.pgeQuotes.Name = "pgeQuotes"
        Me.pgeQuotes.Padding = New System.Windows.Forms.Padding(3)
        Me.pgeQuotes.Size = New System.Drawing.Size(992, 583)
        Me.pgeQuotes.TabIndex = 3
        Me.pgeQuotes.Text = "Quotes"
        Me.pgeQuotes.UseVisualStyleBackColor = True
        '
        'rdo1Greater
        '
        Me.rdo1Greater.AutoSize = True
        Me.rdo1Greater.Location = New System.Drawing.Point(10, 19)
        Me.rdo1Greater.Name = "rdo1Greater"
        Me.rdo1Greater.Size = New System.Drawing.Size(77, 17)
        Me.rdo1Greater.TabIndex = 0
        Me.rdo1Greater.Text = "Later Than"
        Me.rdo1Greater.UseVisualStyleBackColor = True
        '
        'dtMoreThan
        '
        Me.dtMoreThan.CustomFormat = "dd MMMM yyyy"
        Me.dtMoreThan.Enabled = False
        Me.dtMoreThan.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtMoreThan.Location = New System.Drawing.Point(138, 18)
        Me.dtMoreThan.Name = "dtMoreThan"
        Me.dtMoreThan.Size = New System.Drawing.Size(128, 20)
        Me.dtMoreThan.TabIndex = 1
        '
        'rdo2Less
        '
        Me.rdo2Less.AutoSize = True
        Me.rdo2Less.Location = New System.Drawing.Point(10, 45)
        Me.rdo2Less.Name = "rdo2Less"
        Me.rdo2Less.Size = New System.Drawing.Size(82, 17)
        Me.rdo2Less.TabIndex = 2
        Me.rdo2Less.Text = "Earlier Than"
        Me.rdo2Less.UseVisualStyleBackColor = True
        '
        'dtLessThan
        '
        Me.dtLessThan.CustomFormat = "dd MMMM yyyy"
        Me.dtLessThan.Enabled = False
        Me.dtLessThan.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtLessThan.Location = New System.Drawing.Point(138, 44)
        Me.dtLessThan.Name = "dtLessThan"
        Me.dtLessThan.Size = New System.Drawing.Size(128, 20)
        Me.dtLessThan.TabIndex = 3
        '
        'rdo3Between
        '
        Me.rdo3Between.AutoSize = True
        Me.rdo3Between.Location = New System.Drawing.Point(10, 71)
        Me.rdo3Between.Name = "rdo3Between"
        Me.rdo3Between.Size = New System.Drawing.Size(67, 17)
        Me.rdo3Between.TabIndex = 4
        Me.rdo3Between.Text = "Between"
        Me.rdo3Between.UseVisualStyleBackColor = True
        '
        'rdo4None
        '
        Me.rdo4None.AutoSize = True
        Me.rdo4None.Checked = True
        Me.rdo4None.Location = New System.Drawing.Point(10, 97)
        Me.rdo4None.Name = "rdo4None"
        Me.rdo4None.Size = New System.Drawing.Size(51, 17)
        Me.rdo4None.TabIndex = 5
        Me.rdo4None.TabStop = True
        Me.rdo4None.Text = "None"
        Me.rdo4None.UseVisualStyleBackColor = True
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Location = New System.Drawing.Point(7, 126)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(153, 13)
        Me.Label15.TabIndex = 6
        Me.Label15.Text = "...or select a Month and Year:"
        '
        'cboMergeMonth
        '
        Me.cboMergeMonth.MaxDropDownItems = 12
        Me.cboMergeMonth.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboMergeMonth.FormattingEnabled = True
        Me.cboMergeMonth.Location = New System.Drawing.Point(10, 144)
        Me.cboMergeMonth.Name = "cboMergeMonth"
        Me.cboMergeMonth.Size = New System.Drawing.Size(120, 21)
        Me.cboMergeMonth.TabIndex = 7
        '
        'imgMarketMonthClear
        '
        Me.imgMarketMonthClear.Cursor = System.Windows.Forms.Cursors.Hand
        Me.imgMarketMonthClear.Image = CType(resources.GetObject("imgMarketMonthClear.Image"), System.Drawing.Image)
        Me.imgMarketMonthClear.Location = New System.Drawing.Point(134, 146)
        Me.imgMarketMonthClear.Name = "imgMarketMonthClear"
        Me.imgMarketMonthClear.Size = New System.Drawing.Size(16, 16)
        Me.imgMarketMonthClear.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.imgMarketMonthClear.TabIndex = 8
        Me.imgMarketMonthClear.TabStop = False
        Me.ToolTip1.SetToolTip(Me.imgMarketMonthClear, "Clear the Month")
        '
        'cboMergeYear
        '
        Me.cboMergeYear.MaxDropDownItems = 11
        Me.cboMergeYear.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboMergeYear.FormattingEnabled = True
        Me.cboMergeYear.Location = New System.Drawing.Point(156, 144)
        Me.cboMergeYear.Name = "cboMergeYear"
        Me.cboMergeYear.Size = New System.Drawing.Size(80, 21)
        Me.cboMergeYear.TabIndex = 9
        '
        'grpMergeInvoiceDate
        '
        Me.grpMergeInvoiceDate.Controls.Add(Me.cboMergeYear)
        Me.grpMergeInvoiceDate.Controls.Add(Me.imgMarketMonthClear)
        Me.grpMergeInvoiceDate.Controls.Add(Me.cboMergeMonth)
        Me.grpMergeInvoiceDate.Controls.Add(Me.Label15)
        Me.grpMergeInvoiceDate.Controls.Add(Me.rdo4None)
        Me.grpMergeInvoiceDate.Controls.Add(Me.rdo3Between)
        Me.grpMergeInvoiceDate.Controls.Add(Me.dtLessThan)
        Me.grpMergeInvoiceDate.Controls.Add(Me.rdo2Less)
        Me.grpMergeInvoiceDate.Controls.Add(Me.dtMoreThan)
        Me.grpMergeInvoiceDate.Controls.Add(Me.rdo1Greater)
        Me.grpMergeInvoiceDate.Location = New System.Drawing.Point(316, 30)
        Me.grpMergeInvoiceDate.Name = "grpMergeInvoiceDate"
        Me.grpMergeInvoiceDate.Size = New System.Drawing.Size(274, 178)
        Me.grpMergeInvoiceDate.TabIndex = 0
        Me.grpMergeInvoiceDate.TabStop = False
        Me.grpMergeInvoiceDate.Text = "Last Invoice Date"
        '
        'lblMerge
        '
        Me.lblMerge.AutoSize = True
        Me.lblMerge.BackColor = System.Drawing.Color.Transparent
        Me.lblMerge.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMerge.Location = New System.Drawing.Point(8, 9)
        Me.lblMerge.Name = "lblMerge"
        Me.lblMerge.Size = New System.Drawing.Size(270, 13)
        Me.lblMerge.TabIndex = 1
        Me.lblMerge.Text = "Select the Clients to write to, email or text"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Location = New System.Drawing.Point(8, 40)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(63, 13)
        Me.Label8.TabIndex = 2
        Me.Label8.Text = "Client Type:"
        '
        'cboMergeType
        '
        Me.cboMergeType.DataSource = Me.CleanersmateDataSet.plClientType
        Me.cboMergeType.DisplayMember = "plClientTypeValue"
        Me.cboMergeType.ValueMember = "plClientTypeID"
        Me.cboMergeType.FormattingEnabled = True
        Me.cboMergeType.Location = New System.Drawing.Point(100, 37)
        Me.cboMergeType.Name = "cboMergeType"
        Me.cboMergeType.Size = New System.Drawing.Size(170, 21)
        Me.cboMergeType.TabIndex = 3
        '
        'lblMergeSourceLabel
        '
        lblMergeSourceLabel.AutoSize = True
        lblMergeSourceLabel.BackColor = System.Drawing.Color.Transparent
        lblMergeSourceLabel.Location = New System.Drawing.Point(8, 68)
        lblMergeSourceLabel.Name = "lblMergeSourceLabel"
        lblMergeSourceLabel.Size = New System.Drawing.Size(79, 13)
        lblMergeSourceLabel.TabIndex = 4
        lblMergeSourceLabel.Text = "Invoice Source:"
        '
        'cboMergeSource
        '
        Me.cboMergeSource.DataSource = Me.PlInvoiceSourceBindingSource
        Me.cboMergeSource.DisplayMember = "plSourceValue"
        Me.cboMergeSource.ValueMember = "plSourceID"
        Me.cboMergeSource.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboMergeSource.FormattingEnabled = True
        Me.cboMergeSource.Location = New System.Drawing.Point(100, 65)
        Me.cboMergeSource.Name = "cboMergeSource"
        Me.cboMergeSource.Size = New System.Drawing.Size(170, 21)
        Me.cboMergeSource.TabIndex = 5
        '
        'imgMergeSourceClear
        '
        Me.imgMergeSourceClear.Cursor = System.Windows.Forms.Cursors.Hand
        Me.imgMergeSourceClear.Image = CType(resources.GetObject("imgMergeSourceClear.Image"), System.Drawing.Image)
        Me.imgMergeSourceClear.Location = New System.Drawing.Point(274, 67)
        Me.imgMergeSourceClear.Name = "imgMergeSourceClear"
        Me.imgMergeSourceClear.Size = New System.Drawing.Size(16, 16)
        Me.imgMergeSourceClear.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.imgMergeSourceClear.TabIndex = 6
        Me.imgMergeSourceClear.TabStop = False
        Me.ToolTip1.SetToolTip(Me.imgMergeSourceClear, "Clear the Source")
        '
        'lblMergeServiceLabel
        '
        lblMergeServiceLabel.AutoSize = True
        lblMergeServiceLabel.BackColor = System.Drawing.Color.Transparent
        lblMergeServiceLabel.Location = New System.Drawing.Point(8, 96)
        lblMergeServiceLabel.Name = "lblMergeServiceLabel"
        lblMergeServiceLabel.Size = New System.Drawing.Size(46, 13)
        lblMergeServiceLabel.TabIndex = 7
        lblMergeServiceLabel.Text = "Service:"
        '
        'cboMergeService
        '
        Me.cboMergeService.DataSource = Me.PlServiceBindingSource
        Me.cboMergeService.DisplayMember = "plServiceValue"
        Me.cboMergeService.ValueMember = "plServiceID"
        Me.cboMergeService.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboMergeService.FormattingEnabled = True
        Me.cboMergeService.Location = New System.Drawing.Point(100, 93)
        Me.cboMergeService.Name = "cboMergeService"
        Me.cboMergeService.Size = New System.Drawing.Size(170, 21)
        Me.cboMergeService.TabIndex = 8
        '
        'imgMergeServiceClear
        '
        Me.imgMergeServiceClear.Cursor = System.Windows.Forms.Cursors.Hand
        Me.imgMergeServiceClear.Image = CType(resources.GetObject("imgMergeServiceClear.Image"), System.Drawing.Image)
        Me.imgMergeServiceClear.Location = New System.Drawing.Point(274, 95)
        Me.imgMergeServiceClear.Name = "imgMergeServiceClear"
        Me.imgMergeServiceClear.Size = New System.Drawing.Size(16, 16)
        Me.imgMergeServiceClear.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.imgMergeServiceClear.TabIndex = 9
        Me.imgMergeServiceClear.TabStop = False
        Me.ToolTip1.SetToolTip(Me.imgMergeServiceClear, "Clear the Service")
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Location = New System.Drawing.Point(8, 124)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(66, 13)
        Me.Label14.TabIndex = 10
        Me.Label14.Text = "Total Spend:"
        '
        'cboMergeTotalAmt
        '
        Me.cboMergeTotalAmt.DataSource = Me.PlTotalAmtBindingSource
        Me.cboMergeTotalAmt.DisplayMember = "plTotalAmtValue"
        Me.cboMergeTotalAmt.ValueMember = "plTotalAmtID"
        Me.cboMergeTotalAmt.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboMergeTotalAmt.FormattingEnabled = True
        Me.cboMergeTotalAmt.Location = New System.Drawing.Point(100, 121)
        Me.cboMergeTotalAmt.Name = "cboMergeTotalAmt"
        Me.cboMergeTotalAmt.Size = New System.Drawing.Size(170, 21)
        Me.cboMergeTotalAmt.TabIndex = 11
        '
        'imgMergeSpendClear
        '
        Me.imgMergeSpendClear.Cursor = System.Windows.Forms.Cursors.Hand
        Me.imgMergeSpendClear.Image = CType(resources.GetObject("imgMergeSpendClear.Image"), System.Drawing.Image)
        Me.imgMergeSpendClear.Location = New System.Drawing.Point(274, 123)
        Me.imgMergeSpendClear.Name = "imgMergeSpendClear"
        Me.imgMergeSpendClear.Size = New System.Drawing.Size(16, 16)
        Me.imgMergeSpendClear.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.imgMergeSpendClear.TabIndex = 12
        Me.imgMergeSpendClear.TabStop = False
        Me.ToolTip1.SetToolTip(Me.imgMergeSpendClear, "Clear the Total Spend")
        '
        'lblMergePostCode
        '
        Me.lblMergePostCode.AutoSize = True
        Me.lblMergePostCode.BackColor = System.Drawing.Color.Transparent
        Me.lblMergePostCode.Location = New System.Drawing.Point(8, 152)
        Me.lblMergePostCode.Name = "lblMergePostCode"
        Me.lblMergePostCode.Size = New System.Drawing.Size(59, 13)
        Me.lblMergePostCode.TabIndex = 13
        Me.lblMergePostCode.Text = "Post Code:"
        '
        'txtMergePostCode
        '
        Me.txtMergePostCode.Location = New System.Drawing.Point(100, 149)
        Me.txtMergePostCode.Name = "txtMergePostCode"
        Me.txtMergePostCode.Size = New System.Drawing.Size(170, 20)
        Me.txtMergePostCode.TabIndex = 14
        Me.txtMergePostCode.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        '
        'imgMergePostCodeClear
        '
        Me.imgMergePostCodeClear.Cursor = System.Windows.Forms.Cursors.Hand
        Me.imgMergePostCodeClear.Image = CType(resources.GetObject("imgMergePostCodeClear.Image"), System.Drawing.Image)
        Me.imgMergePostCodeClear.Location = New System.Drawing.Point(274, 151)
        Me.imgMergePostCodeClear.Name = "imgMergePostCodeClear"
        Me.imgMergePostCodeClear.Size = New System.Drawing.Size(16, 16)
        Me.imgMergePostCodeClear.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.imgMergePostCodeClear.TabIndex = 15
        Me.imgMergePostCodeClear.TabStop = False
        Me.ToolTip1.SetToolTip(Me.imgMergePostCodeClear, "Clear the Post Code")
        '
        'chkMergeEmail
        '
        Me.chkMergeEmail.AutoSize = True
        Me.chkMergeEmail.Location = New System.Drawing.Point(100, 178)
        Me.chkMergeEmail.Name = "chkMergeEmail"
        Me.chkMergeEmail.Size = New System.Drawing.Size(196, 17)
        Me.chkMergeEmail.TabIndex = 16
        Me.chkMergeEmail.Text = "Only Clients with an Email Address"
        Me.chkMergeEmail.UseVisualStyleBackColor = True
        '
        'chkMergeMobile
        '
        Me.chkMergeMobile.AutoSize = True
        Me.chkMergeMobile.Location = New System.Drawing.Point(100, 198)
        Me.chkMergeMobile.Name = "chkMergeMobile"
        Me.chkMergeMobile.Size = New System.Drawing.Size(190, 17)
        Me.chkMergeMobile.TabIndex = 17
        Me.chkMergeMobile.Text = "Only Clients with a Mobile Number"
        Me.chkMergeMobile.UseVisualStyleBackColor = True
        '
        'lblMergeSelection
        '
        Me.lblMergeSelection.BackColor = System.Drawing.Color.Transparent
        Me.lblMergeSelection.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMergeSelection.Location = New System.Drawing.Point(606, 36)
        Me.lblMergeSelection.Name = "lblMergeSelection"
        Me.lblMergeSelection.Size = New System.Drawing.Size(340, 136)
        Me.lblMergeSelection.TabIndex = 18
        Me.lblMergeSelection.Text = "Current Selection: All Clients"
        '
        'btnMergeGet
        '
        Me.btnMergeGet.Image = CType(resources.GetObject("btnMergeGet.Image"), System.Drawing.Image)
        Me.btnMergeGet.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnMergeGet.Location = New System.Drawing.Point(606, 184)
        Me.btnMergeGet.Name = "btnMergeGet"
        Me.btnMergeGet.Size = New System.Drawing.Size(128, 24)
        Me.btnMergeGet.TabIndex = 19
        Me.btnMergeGet.Text = "  Refresh List"
        Me.btnMergeGet.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnMergeGet.UseVisualStyleBackColor = True
        '
        'pnlMergeTopCorners
        '
        Me.pnlMergeTopCorners.Controls.Add(Me.btnMergeGet)
        Me.pnlMergeTopCorners.Controls.Add(Me.lblMergeSelection)
        Me.pnlMergeTopCorners.Controls.Add(Me.chkMergeMobile)
        Me.pnlMergeTopCorners.Controls.Add(Me.chkMergeEmail)
        Me.pnlMergeTopCorners.Controls.Add(Me.imgMergePostCodeClear)
        Me.pnlMergeTopCorners.Controls.Add(Me.txtMergePostCode)
        Me.pnlMergeTopCorners.Controls.Add(Me.lblMergePostCode)
        Me.pnlMergeTopCorners.Controls.Add(Me.imgMergeSpendClear)
        Me.pnlMergeTopCorners.Controls.Add(Me.cboMergeTotalAmt)
        Me.pnlMergeTopCorners.Controls.Add(Me.Label14)
        Me.pnlMergeTopCorners.Controls.Add(Me.imgMergeServiceClear)
        Me.pnlMergeTopCorners.Controls.Add(Me.cboMergeService)
        Me.pnlMergeTopCorners.Controls.Add(lblMergeServiceLabel)
        Me.pnlMergeTopCorners.Controls.Add(Me.imgMergeSourceClear)
        Me.pnlMergeTopCorners.Controls.Add(Me.cboMergeSource)
        Me.pnlMergeTopCorners.Controls.Add(lblMergeSourceLabel)
        Me.pnlMergeTopCorners.Controls.Add(Me.cboMergeType)
        Me.pnlMergeTopCorners.Controls.Add(Me.Label8)
        Me.pnlMergeTopCorners.Controls.Add(Me.lblMerge)
        Me.pnlMergeTopCorners.Controls.Add(Me.grpMergeInvoiceDate)
        Me.pnlMergeTopCorners.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlMergeTopCorners.BackColor = System.Drawing.Color.AliceBlue
        Me.pnlMergeTopCorners.BorderColor = System.Drawing.Color.SteelBlue
        Me.pnlMergeTopCorners.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlMergeTopCorners.Curvature = 10
        Me.pnlMergeTopCorners.Location = New System.Drawing.Point(8, 8)
        Me.pnlMergeTopCorners.Name = "pnlMergeTopCorners"
        Me.pnlMergeTopCorners.Size = New System.Drawing.Size(970, 222)
        Me.pnlMergeTopCorners.TabIndex = 0
        '
        'pnlMergeTop
        '
        Me.pnlMergeTop.Controls.Add(Me.pnlMergeTopCorners)
        Me.pnlMergeTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlMergeTop.Location = New System.Drawing.Point(0, 0)
        Me.pnlMergeTop.Name = "pnlMergeTop"
        Me.pnlMergeTop.Size = New System.Drawing.Size(986, 236)
        Me.pnlMergeTop.TabIndex = 0
        '
        'dgvMergeResults
        '
        Me.dgvMergeResults.AllowUserToAddRows = False
        Me.dgvMergeResults.AllowUserToDeleteRows = False
        Me.dgvMergeResults.BackgroundColor = System.Drawing.Color.White
        Me.dgvMergeResults.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvMergeResults.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvMergeResults.Location = New System.Drawing.Point(0, 0)
        Me.dgvMergeResults.Name = "dgvMergeResults"
        Me.dgvMergeResults.ReadOnly = True
        Me.dgvMergeResults.RowHeadersWidth = 20
        Me.dgvMergeResults.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvMergeResults.Size = New System.Drawing.Size(986, 297)
        Me.dgvMergeResults.TabIndex = 0
        '
        'lblMergeResults
        '
        Me.lblMergeResults.BackColor = System.Drawing.Color.Transparent
        Me.lblMergeResults.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMergeResults.ForeColor = System.Drawing.Color.Green
        Me.lblMergeResults.Location = New System.Drawing.Point(8, 8)
        Me.lblMergeResults.Name = "lblMergeResults"
        Me.lblMergeResults.Size = New System.Drawing.Size(300, 26)
        Me.lblMergeResults.TabIndex = 0
        Me.lblMergeResults.Text = " "
        Me.lblMergeResults.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnMergeDoc
        '
        Me.btnMergeDoc.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnMergeDoc.Enabled = False
        Me.btnMergeDoc.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMergeDoc.Image = CType(resources.GetObject("btnMergeDoc.Image"), System.Drawing.Image)
        Me.btnMergeDoc.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnMergeDoc.Location = New System.Drawing.Point(760, 8)
        Me.btnMergeDoc.Name = "btnMergeDoc"
        Me.btnMergeDoc.Size = New System.Drawing.Size(210, 28)
        Me.btnMergeDoc.TabIndex = 0
        Me.btnMergeDoc.Text = "  Letters, Emails and Texts..."
        Me.btnMergeDoc.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnMergeDoc.UseVisualStyleBackColor = True
        '
        'CustomPanel4
        '
        Me.CustomPanel4.Controls.Add(Me.btnMergeDoc)
        Me.CustomPanel4.Controls.Add(Me.lblMergeResults)
        Me.CustomPanel4.BackColor = System.Drawing.Color.AliceBlue
        Me.CustomPanel4.BorderColor = System.Drawing.Color.SteelBlue
        Me.CustomPanel4.Curvature = 6
        Me.CustomPanel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CustomPanel4.Location = New System.Drawing.Point(0, 0)
        Me.CustomPanel4.Name = "CustomPanel4"
        Me.CustomPanel4.Size = New System.Drawing.Size(986, 44)
        Me.CustomPanel4.TabIndex = 0
        '
        'pnlMergeBottomButtons
        '
        Me.pnlMergeBottomButtons.Controls.Add(Me.CustomPanel4)
        Me.pnlMergeBottomButtons.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlMergeBottomButtons.Location = New System.Drawing.Point(0, 297)
        Me.pnlMergeBottomButtons.Name = "pnlMergeBottomButtons"
        Me.pnlMergeBottomButtons.Size = New System.Drawing.Size(986, 44)
        Me.pnlMergeBottomButtons.TabIndex = 1
        '
        'pnlMergeBottom
        '
        Me.pnlMergeBottom.Controls.Add(Me.dgvMergeResults)
        Me.pnlMergeBottom.Controls.Add(Me.pnlMergeBottomButtons)
        Me.pnlMergeBottom.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlMergeBottom.Location = New System.Drawing.Point(0, 236)
        Me.pnlMergeBottom.Name = "pnlMergeBottom"
        Me.pnlMergeBottom.Size = New System.Drawing.Size(986, 341)
        Me.pnlMergeBottom.TabIndex = 1
        '
        'pnlTabMerge
        '
        Me.pnlTabMerge.Controls.Add(Me.pnlMergeBottom)
        Me.pnlTabMerge.Controls.Add(Me.pnlMergeTop)
        Me.pnlTabMerge.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlTabMerge.Location = New System.Drawing.Point(3, 3)
        Me.pnlTabMerge.Name = "pnlTabMerge"
        Me.pnlTabMerge.Size = New System.Drawing.Size(986, 577)
        Me.pnlTabMerge.TabIndex = 0
        '
        'pgeMerge
        '
        Me.pgeMerge.Controls.Add(Me.pnlTabMerge)
        Me.pgeMerge.Location = New System.Drawing.Point(4, 22)
        Me.pgeMerge.Name = "pgeMerge"
        Me.pgeMerge.Padding = New System.Windows.Forms.Padding(3)
        Me.pgeMerge.Size = New System.Drawing.Size(992, 583)
        Me.pgeMerge.TabIndex = 4
        Me.pgeMerge.Text = "Mail Merge"
        Me.pgeMerge.UseVisualStyleBackColor = True
        '
        'rdoRepInvoiceTotal
        '
        Me.rdoRepInvoiceTotal.AutoSize = True
        Me.rdoRepInvoiceTotal.Checked = True
        Me.rdoRepInvoiceTotal.Location = New System.Drawing.Point(10, 19)
        Me.rdoRepInvoiceTotal.Name = "rdoRepInvoiceTotal"
        Me.rdoRepInvoiceTotal.Size = New System.Drawing.Size(93, 17)
        Me.rdoRepInvoiceTotal.TabIndex = 0
        Me.rdoRepInvoiceTotal.TabStop = True
        Me.rdoRepInvoiceTotal.Text = "Invoice Totals"
        Me.rdoRepInvoiceTotal.UseVisualStyleBackColor = True
        '
        'rdoRepInvoiceTotalPaid
        '
        Me.rdoRepInvoiceTotalPaid.AutoSize = True
        Me.rdoRepInvoiceTotalPaid.Location = New System.Drawing.Point(10, 42)
        Me.rdoRepInvoiceTotalPaid.Name = "rdoRepInvoiceTotalPaid"
        Me.rdoRepInvoiceTotalPaid.Size = New System.Drawing.Size(118, 17)
        Me.rdoRepInvoiceTotalPaid.TabIndex = 1
        Me.rdoRepInvoiceTotalPaid.Text = "Paid Invoice Totals"
        Me.rdoRepInvoiceTotalPaid.UseVisualStyleBackColor = True
        '
        'rdoRepClientType
        '
        Me.rdoRepClientType.AutoSize = True
        Me.rdoRepClientType.Location = New System.Drawing.Point(10, 65)
        Me.rdoRepClientType.Name = "rdoRepClientType"
        Me.rdoRepClientType.Size = New System.Drawing.Size(129, 17)
        Me.rdoRepClientType.TabIndex = 2
        Me.rdoRepClientType.Text = "Totals by Client Type"
        Me.rdoRepClientType.UseVisualStyleBackColor = True
        '
        'rdoRepInvSource
        '
        Me.rdoRepInvSource.AutoSize = True
        Me.rdoRepInvSource.Location = New System.Drawing.Point(10, 88)
        Me.rdoRepInvSource.Name = "rdoRepInvSource"
        Me.rdoRepInvSource.Size = New System.Drawing.Size(145, 17)
        Me.rdoRepInvSource.TabIndex = 3
        Me.rdoRepInvSource.Text = "Totals by Invoice Source"
        Me.rdoRepInvSource.UseVisualStyleBackColor = True
        '
        'rdoRepService
        '
        Me.rdoRepService.AutoSize = True
        Me.rdoRepService.Location = New System.Drawing.Point(10, 111)
        Me.rdoRepService.Name = "rdoRepService"
        Me.rdoRepService.Size = New System.Drawing.Size(109, 17)
        Me.rdoRepService.TabIndex = 4
        Me.rdoRepService.Text = "Totals by Service"
        Me.rdoRepService.UseVisualStyleBackColor = True
        '
        'grpRepType
        '
        Me.grpRepType.Controls.Add(Me.rdoRepService)
        Me.grpRepType.Controls.Add(Me.rdoRepInvSource)
        Me.grpRepType.Controls.Add(Me.rdoRepClientType)
        Me.grpRepType.Controls.Add(Me.rdoRepInvoiceTotalPaid)
        Me.grpRepType.Controls.Add(Me.rdoRepInvoiceTotal)
        Me.grpRepType.Location = New System.Drawing.Point(8, 30)
        Me.grpRepType.Name = "grpRepType"
        Me.grpRepType.Size = New System.Drawing.Size(186, 142)
        Me.grpRepType.TabIndex = 0
        Me.grpRepType.TabStop = False
        Me.grpRepType.Text = "Report"
        '
        'rdoRepGreater
        '
        Me.rdoRepGreater.AutoSize = True
        Me.rdoRepGreater.Location = New System.Drawing.Point(10, 19)
        Me.rdoRepGreater.Name = "rdoRepGreater"
        Me.rdoRepGreater.Size = New System.Drawing.Size(77, 17)
        Me.rdoRepGreater.TabIndex = 0
        Me.rdoRepGreater.Text = "Later Than"
        Me.rdoRepGreater.UseVisualStyleBackColor = True
        '
        'dtRepMoreThan
        '
        Me.dtRepMoreThan.CustomFormat = "dd MMMM yyyy"
        Me.dtRepMoreThan.Enabled = False
        Me.dtRepMoreThan.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtRepMoreThan.Location = New System.Drawing.Point(138, 18)
        Me.dtRepMoreThan.Name = "dtRepMoreThan"
        Me.dtRepMoreThan.Size = New System.Drawing.Size(128, 20)
        Me.dtRepMoreThan.TabIndex = 1
        '
        'rdoRepLess
        '
        Me.rdoRepLess.AutoSize = True
        Me.rdoRepLess.Location = New System.Drawing.Point(10, 45)
        Me.rdoRepLess.Name = "rdoRepLess"
        Me.rdoRepLess.Size = New System.Drawing.Size(82, 17)
        Me.rdoRepLess.TabIndex = 2
        Me.rdoRepLess.Text = "Earlier Than"
        Me.rdoRepLess.UseVisualStyleBackColor = True
        '
        'dtRepLessThan
        '
        Me.dtRepLessThan.CustomFormat = "dd MMMM yyyy"
        Me.dtRepLessThan.Enabled = False
        Me.dtRepLessThan.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtRepLessThan.Location = New System.Drawing.Point(138, 44)
        Me.dtRepLessThan.Name = "dtRepLessThan"
        Me.dtRepLessThan.Size = New System.Drawing.Size(128, 20)
        Me.dtRepLessThan.TabIndex = 3
        '
        'rdoRepBetween
        '
        Me.rdoRepBetween.AutoSize = True
        Me.rdoRepBetween.Location = New System.Drawing.Point(10, 71)
        Me.rdoRepBetween.Name = "rdoRepBetween"
        Me.rdoRepBetween.Size = New System.Drawing.Size(67, 17)
        Me.rdoRepBetween.TabIndex = 4
        Me.rdoRepBetween.Text = "Between"
        Me.rdoRepBetween.UseVisualStyleBackColor = True
        '
        'rdoRepNone
        '
        Me.rdoRepNone.AutoSize = True
        Me.rdoRepNone.Checked = True
        Me.rdoRepNone.Location = New System.Drawing.Point(10, 97)
        Me.rdoRepNone.Name = "rdoRepNone"
        Me.rdoRepNone.Size = New System.Drawing.Size(51, 17)
        Me.rdoRepNone.TabIndex = 5
        Me.rdoRepNone.TabStop = True
        Me.rdoRepNone.Text = "None"
        Me.rdoRepNone.UseVisualStyleBackColor = True
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Location = New System.Drawing.Point(7, 120)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(153, 13)
        Me.Label16.TabIndex = 6
        Me.Label16.Text = "...or select a Month and Year:"
        '
        'cboRepMonth
        '
        Me.cboRepMonth.MaxDropDownItems = 12
        Me.cboRepMonth.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboRepMonth.FormattingEnabled = True
        Me.cboRepMonth.Location = New System.Drawing.Point(10, 138)
        Me.cboRepMonth.Name = "cboRepMonth"
        Me.cboRepMonth.Size = New System.Drawing.Size(120, 21)
        Me.cboRepMonth.TabIndex = 7
        '
        'imgRepMonthClear
        '
        Me.imgRepMonthClear.Cursor = System.Windows.Forms.Cursors.Hand
        Me.imgRepMonthClear.Image = CType(resources.GetObject("imgRepMonthClear.Image"), System.Drawing.Image)
        Me.imgRepMonthClear.Location = New System.Drawing.Point(134, 140)
        Me.imgRepMonthClear.Name = "imgRepMonthClear"
        Me.imgRepMonthClear.Size = New System.Drawing.Size(16, 16)
        Me.imgRepMonthClear.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.imgRepMonthClear.TabIndex = 8
        Me.imgRepMonthClear.TabStop = False
        Me.ToolTip1.SetToolTip(Me.imgRepMonthClear, "Clear the Month")
        '
        'cboRepYear
        '
        Me.cboRepYear.MaxDropDownItems = 11
        Me.cboRepYear.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboRepYear.FormattingEnabled = True
        Me.cboRepYear.Location = New System.Drawing.Point(156, 138)
        Me.cboRepYear.Name = "cboRepYear"
        Me.cboRepYear.Size = New System.Drawing.Size(80, 21)
        Me.cboRepYear.TabIndex = 9
        '
        'grpRepDates
        '
        Me.grpRepDates.Controls.Add(Me.cboRepYear)
        Me.grpRepDates.Controls.Add(Me.imgRepMonthClear)
        Me.grpRepDates.Controls.Add(Me.cboRepMonth)
        Me.grpRepDates.Controls.Add(Me.Label16)
        Me.grpRepDates.Controls.Add(Me.rdoRepNone)
        Me.grpRepDates.Controls.Add(Me.rdoRepBetween)
        Me.grpRepDates.Controls.Add(Me.dtRepLessThan)
        Me.grpRepDates.Controls.Add(Me.rdoRepLess)
        Me.grpRepDates.Controls.Add(Me.dtRepMoreThan)
        Me.grpRepDates.Controls.Add(Me.rdoRepGreater)
        Me.grpRepDates.Location = New System.Drawing.Point(202, 30)
        Me.grpRepDates.Name = "grpRepDates"
        Me.grpRepDates.Size = New System.Drawing.Size(274, 170)
        Me.grpRepDates.TabIndex = 1
        Me.grpRepDates.TabStop = False
        Me.grpRepDates.Text = "Invoice Date"
        '
        'rdoRepVATShow
        '
        Me.rdoRepVATShow.AutoSize = True
        Me.rdoRepVATShow.Checked = True
        Me.rdoRepVATShow.Location = New System.Drawing.Point(9, 19)
        Me.rdoRepVATShow.Name = "rdoRepVATShow"
        Me.rdoRepVATShow.Size = New System.Drawing.Size(92, 17)
        Me.rdoRepVATShow.TabIndex = 0
        Me.rdoRepVATShow.TabStop = True
        Me.rdoRepVATShow.Text = "Including VAT"
        Me.rdoRepVATShow.UseVisualStyleBackColor = True
        '
        'rdoRepVATHide
        '
        Me.rdoRepVATHide.AutoSize = True
        Me.rdoRepVATHide.Location = New System.Drawing.Point(119, 19)
        Me.rdoRepVATHide.Name = "rdoRepVATHide"
        Me.rdoRepVATHide.Size = New System.Drawing.Size(95, 17)
        Me.rdoRepVATHide.TabIndex = 1
        Me.rdoRepVATHide.Text = "Excluding VAT"
        Me.rdoRepVATHide.UseVisualStyleBackColor = True
        '
        'grpShowVAT
        '
        Me.grpShowVAT.Controls.Add(Me.rdoRepVATHide)
        Me.grpShowVAT.Controls.Add(Me.rdoRepVATShow)
        Me.grpShowVAT.Location = New System.Drawing.Point(484, 30)
        Me.grpShowVAT.Name = "grpShowVAT"
        Me.grpShowVAT.Size = New System.Drawing.Size(236, 49)
        Me.grpShowVAT.TabIndex = 2
        Me.grpShowVAT.TabStop = False
        Me.grpShowVAT.Text = "Show Totals"
        '
        'chkIncludeArchived
        '
        Me.chkIncludeArchived.AutoSize = True
        Me.chkIncludeArchived.Location = New System.Drawing.Point(490, 90)
        Me.chkIncludeArchived.Name = "chkIncludeArchived"
        Me.chkIncludeArchived.Size = New System.Drawing.Size(182, 17)
        Me.chkIncludeArchived.TabIndex = 3
        Me.chkIncludeArchived.Text = "Include Archived Invoice Sources"
        Me.chkIncludeArchived.UseVisualStyleBackColor = True
        '
        'btnReports
        '
        Me.btnReports.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnReports.Location = New System.Drawing.Point(490, 120)
        Me.btnReports.Name = "btnReports"
        Me.btnReports.Size = New System.Drawing.Size(128, 28)
        Me.btnReports.TabIndex = 4
        Me.btnReports.Text = "Create Report"
        Me.btnReports.UseVisualStyleBackColor = True
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(8, 9)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(173, 13)
        Me.Label20.TabIndex = 5
        Me.Label20.Text = "Charts of your Invoice Totals"
        '
        'lblReportTotal
        '
        Me.lblReportTotal.BackColor = System.Drawing.Color.Transparent
        Me.lblReportTotal.Location = New System.Drawing.Point(10, 22)
        Me.lblReportTotal.Name = "lblReportTotal"
        Me.lblReportTotal.Size = New System.Drawing.Size(220, 13)
        Me.lblReportTotal.TabIndex = 0
        Me.lblReportTotal.Text = " "
        '
        'lblReportInvoices
        '
        Me.lblReportInvoices.BackColor = System.Drawing.Color.Transparent
        Me.lblReportInvoices.Location = New System.Drawing.Point(10, 44)
        Me.lblReportInvoices.Name = "lblReportInvoices"
        Me.lblReportInvoices.Size = New System.Drawing.Size(220, 13)
        Me.lblReportInvoices.TabIndex = 1
        Me.lblReportInvoices.Text = " "
        '
        'lblReportAverage
        '
        Me.lblReportAverage.BackColor = System.Drawing.Color.Transparent
        Me.lblReportAverage.Location = New System.Drawing.Point(10, 66)
        Me.lblReportAverage.Name = "lblReportAverage"
        Me.lblReportAverage.Size = New System.Drawing.Size(220, 13)
        Me.lblReportAverage.TabIndex = 2
        Me.lblReportAverage.Text = " "
        '
        'lblReportVATTotal
        '
        Me.lblReportVATTotal.BackColor = System.Drawing.Color.Transparent
        Me.lblReportVATTotal.Location = New System.Drawing.Point(10, 88)
        Me.lblReportVATTotal.Name = "lblReportVATTotal"
        Me.lblReportVATTotal.Size = New System.Drawing.Size(220, 13)
        Me.lblReportVATTotal.TabIndex = 3
        Me.lblReportVATTotal.Text = " "
        '
        'grpRepSummary
        '
        Me.grpRepSummary.Controls.Add(Me.lblReportVATTotal)
        Me.grpRepSummary.Controls.Add(Me.lblReportAverage)
        Me.grpRepSummary.Controls.Add(Me.lblReportInvoices)
        Me.grpRepSummary.Controls.Add(Me.lblReportTotal)
        Me.grpRepSummary.Location = New System.Drawing.Point(728, 30)
        Me.grpRepSummary.Name = "grpRepSummary"
        Me.grpRepSummary.Size = New System.Drawing.Size(234, 120)
        Me.grpRepSummary.TabIndex = 6
        Me.grpRepSummary.TabStop = False
        Me.grpRepSummary.Text = "Summary"
        Me.grpRepSummary.Visible = False
        '
        'pnlReportsTopCorners
        '
        Me.pnlReportsTopCorners.Controls.Add(Me.grpRepSummary)
        Me.pnlReportsTopCorners.Controls.Add(Me.Label20)
        Me.pnlReportsTopCorners.Controls.Add(Me.btnReports)
        Me.pnlReportsTopCorners.Controls.Add(Me.chkIncludeArchived)
        Me.pnlReportsTopCorners.Controls.Add(Me.grpShowVAT)
        Me.pnlReportsTopCorners.Controls.Add(Me.grpRepDates)
        Me.pnlReportsTopCorners.Controls.Add(Me.grpRepType)
        Me.pnlReportsTopCorners.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlReportsTopCorners.BackColor = System.Drawing.Color.AliceBlue
        Me.pnlReportsTopCorners.BorderColor = System.Drawing.Color.SteelBlue
        Me.pnlReportsTopCorners.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlReportsTopCorners.Curvature = 10
        Me.pnlReportsTopCorners.Location = New System.Drawing.Point(8, 8)
        Me.pnlReportsTopCorners.Name = "pnlReportsTopCorners"
        Me.pnlReportsTopCorners.Size = New System.Drawing.Size(970, 208)
        Me.pnlReportsTopCorners.TabIndex = 0
        '
        'pnlReportsTop
        '
        Me.pnlReportsTop.Controls.Add(Me.pnlReportsTopCorners)
        Me.pnlReportsTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlReportsTop.Location = New System.Drawing.Point(0, 0)
        Me.pnlReportsTop.Name = "pnlReportsTop"
        Me.pnlReportsTop.Size = New System.Drawing.Size(986, 222)
        Me.pnlReportsTop.TabIndex = 0
        '
        'zGraph
        '
        Me.zGraph.Dock = System.Windows.Forms.DockStyle.Fill
        Me.zGraph.Location = New System.Drawing.Point(0, 0)
        Me.zGraph.Name = "zGraph"
        Me.zGraph.ScrollGrace = 0.0R
        Me.zGraph.ScrollMaxX = 0.0R
        Me.zGraph.ScrollMaxY = 0.0R
        Me.zGraph.ScrollMaxY2 = 0.0R
        Me.zGraph.ScrollMinX = 0.0R
        Me.zGraph.ScrollMinY = 0.0R
        Me.zGraph.ScrollMinY2 = 0.0R
        Me.zGraph.Size = New System.Drawing.Size(986, 331)
        Me.zGraph.TabIndex = 0
        '
        'lblChartHere
        '
        Me.lblChartHere.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblChartHere.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblChartHere.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblChartHere.Location = New System.Drawing.Point(0, 0)
        Me.lblChartHere.Name = "lblChartHere"
        Me.lblChartHere.Size = New System.Drawing.Size(986, 24)
        Me.lblChartHere.TabIndex = 1
        Me.lblChartHere.Text = "Choose your report above and click Create Report: the chart is drawn here."
        Me.lblChartHere.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlReportsBottom
        '
        Me.pnlReportsBottom.Controls.Add(Me.zGraph)
        Me.pnlReportsBottom.Controls.Add(Me.lblChartHere)
        Me.pnlReportsBottom.BackColor = System.Drawing.Color.White
        Me.pnlReportsBottom.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlReportsBottom.Location = New System.Drawing.Point(0, 222)
        Me.pnlReportsBottom.Name = "pnlReportsBottom"
        Me.pnlReportsBottom.Size = New System.Drawing.Size(986, 355)
        Me.pnlReportsBottom.TabIndex = 1
        '
        'pnlTabReports
        '
        Me.pnlTabReports.Controls.Add(Me.pnlReportsBottom)
        Me.pnlTabReports.Controls.Add(Me.pnlReportsTop)
        Me.pnlTabReports.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlTabReports.Location = New System.Drawing.Point(3, 3)
        Me.pnlTabReports.Name = "pnlTabReports"
        Me.pnlTabReports.Size = New System.Drawing.Size(986, 577)
        Me.pnlTabReports.TabIndex = 0
        '
        'pgeReports
        '
        Me.pgeReports.Controls.Add(Me.pnlTabReports)
        Me.pgeReports.Location = New System.Drawing.Point(4, 22)
        Me.pgeReports.Name = "pgeReports"
        Me.pgeReports.Padding = New System.Windows.Forms.Padding(3)
        Me.pgeReports.Size = New System.Drawing.Size(992, 583)
        Me.pgeReports.TabIndex = 5
        Me.pgeReports.Text = "Reports"
        Me.pgeReports.UseVisualStyleBackColor = True
        '
        'rdoSalesGreater
        '
        Me.rdoSalesGreater.AutoSize = True
        Me.rdoSalesGreater.Location = New System.Drawing.Point(10, 19)
        Me.rdoSalesGreater.Name = "rdoSalesGreater"
        Me.rdoSalesGreater.Size = New System.Drawing.Size(77, 17)
        Me.rdoSalesGreater.TabIndex = 0
        Me.rdoSalesGreater.Text = "Later Than"
        Me.rdoSalesGreater.UseVisualStyleBackColor = True
        '
        'dtSalesMoreThan
        '
        Me.dtSalesMoreThan.CustomFormat = "dd MMMM yyyy"
        Me.dtSalesMoreThan.Enabled = False
        Me.dtSalesMoreThan.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtSalesMoreThan.Location = New System.Drawing.Point(138, 18)
        Me.dtSalesMoreThan.Name = "dtSalesMoreThan"
        Me.dtSalesMoreThan.Size = New System.Drawing.Size(128, 20)
        Me.dtSalesMoreThan.TabIndex = 1
        '
        'rdoSalesLess
        '
        Me.rdoSalesLess.AutoSize = True
        Me.rdoSalesLess.Location = New System.Drawing.Point(10, 45)
        Me.rdoSalesLess.Name = "rdoSalesLess"
        Me.rdoSalesLess.Size = New System.Drawing.Size(82, 17)
        Me.rdoSalesLess.TabIndex = 2
        Me.rdoSalesLess.Text = "Earlier Than"
        Me.rdoSalesLess.UseVisualStyleBackColor = True
        '
        'dtSalesLessThan
        '
        Me.dtSalesLessThan.CustomFormat = "dd MMMM yyyy"
        Me.dtSalesLessThan.Enabled = False
        Me.dtSalesLessThan.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtSalesLessThan.Location = New System.Drawing.Point(138, 44)
        Me.dtSalesLessThan.Name = "dtSalesLessThan"
        Me.dtSalesLessThan.Size = New System.Drawing.Size(128, 20)
        Me.dtSalesLessThan.TabIndex = 3
        '
        'rdoSalesBetween
        '
        Me.rdoSalesBetween.AutoSize = True
        Me.rdoSalesBetween.Location = New System.Drawing.Point(10, 71)
        Me.rdoSalesBetween.Name = "rdoSalesBetween"
        Me.rdoSalesBetween.Size = New System.Drawing.Size(67, 17)
        Me.rdoSalesBetween.TabIndex = 4
        Me.rdoSalesBetween.Text = "Between"
        Me.rdoSalesBetween.UseVisualStyleBackColor = True
        '
        'rdoSalesNone
        '
        Me.rdoSalesNone.AutoSize = True
        Me.rdoSalesNone.Checked = True
        Me.rdoSalesNone.Location = New System.Drawing.Point(10, 97)
        Me.rdoSalesNone.Name = "rdoSalesNone"
        Me.rdoSalesNone.Size = New System.Drawing.Size(51, 17)
        Me.rdoSalesNone.TabIndex = 5
        Me.rdoSalesNone.TabStop = True
        Me.rdoSalesNone.Text = "None"
        Me.rdoSalesNone.UseVisualStyleBackColor = True
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Location = New System.Drawing.Point(7, 120)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(153, 13)
        Me.Label17.TabIndex = 6
        Me.Label17.Text = "...or select a Month and Year:"
        '
        'cboSalesMonth
        '
        Me.cboSalesMonth.MaxDropDownItems = 12
        Me.cboSalesMonth.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboSalesMonth.FormattingEnabled = True
        Me.cboSalesMonth.Location = New System.Drawing.Point(10, 138)
        Me.cboSalesMonth.Name = "cboSalesMonth"
        Me.cboSalesMonth.Size = New System.Drawing.Size(120, 21)
        Me.cboSalesMonth.TabIndex = 7
        '
        'imgSalesMonthClear
        '
        Me.imgSalesMonthClear.Cursor = System.Windows.Forms.Cursors.Hand
        Me.imgSalesMonthClear.Image = CType(resources.GetObject("imgSalesMonthClear.Image"), System.Drawing.Image)
        Me.imgSalesMonthClear.Location = New System.Drawing.Point(134, 140)
        Me.imgSalesMonthClear.Name = "imgSalesMonthClear"
        Me.imgSalesMonthClear.Size = New System.Drawing.Size(16, 16)
        Me.imgSalesMonthClear.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.imgSalesMonthClear.TabIndex = 8
        Me.imgSalesMonthClear.TabStop = False
        Me.ToolTip1.SetToolTip(Me.imgSalesMonthClear, "Clear the Month")
        '
        'cboSalesYear
        '
        Me.cboSalesYear.MaxDropDownItems = 11
        Me.cboSalesYear.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboSalesYear.FormattingEnabled = True
        Me.cboSalesYear.Location = New System.Drawing.Point(156, 138)
        Me.cboSalesYear.Name = "cboSalesYear"
        Me.cboSalesYear.Size = New System.Drawing.Size(80, 21)
        Me.cboSalesYear.TabIndex = 9
        '
        'grpSalesDates
        '
        Me.grpSalesDates.Controls.Add(Me.cboSalesYear)
        Me.grpSalesDates.Controls.Add(Me.imgSalesMonthClear)
        Me.grpSalesDates.Controls.Add(Me.cboSalesMonth)
        Me.grpSalesDates.Controls.Add(Me.Label17)
        Me.grpSalesDates.Controls.Add(Me.rdoSalesNone)
        Me.grpSalesDates.Controls.Add(Me.rdoSalesBetween)
        Me.grpSalesDates.Controls.Add(Me.dtSalesLessThan)
        Me.grpSalesDates.Controls.Add(Me.rdoSalesLess)
        Me.grpSalesDates.Controls.Add(Me.dtSalesMoreThan)
        Me.grpSalesDates.Controls.Add(Me.rdoSalesGreater)
        Me.grpSalesDates.Location = New System.Drawing.Point(8, 30)
        Me.grpSalesDates.Name = "grpSalesDates"
        Me.grpSalesDates.Size = New System.Drawing.Size(274, 170)
        Me.grpSalesDates.TabIndex = 0
        Me.grpSalesDates.TabStop = False
        Me.grpSalesDates.Text = "Invoice Date"
        '
        'rdoSalesShowAll
        '
        Me.rdoSalesShowAll.AutoSize = True
        Me.rdoSalesShowAll.Checked = True
        Me.rdoSalesShowAll.Location = New System.Drawing.Point(10, 19)
        Me.rdoSalesShowAll.Name = "rdoSalesShowAll"
        Me.rdoSalesShowAll.Size = New System.Drawing.Size(78, 17)
        Me.rdoSalesShowAll.TabIndex = 0
        Me.rdoSalesShowAll.TabStop = True
        Me.rdoSalesShowAll.Text = "All Invoices"
        Me.rdoSalesShowAll.UseVisualStyleBackColor = True
        '
        'rdoSalesShowPaid
        '
        Me.rdoSalesShowPaid.AutoSize = True
        Me.rdoSalesShowPaid.Location = New System.Drawing.Point(10, 42)
        Me.rdoSalesShowPaid.Name = "rdoSalesShowPaid"
        Me.rdoSalesShowPaid.Size = New System.Drawing.Size(110, 17)
        Me.rdoSalesShowPaid.TabIndex = 1
        Me.rdoSalesShowPaid.Text = "Paid Invoices only"
        Me.rdoSalesShowPaid.UseVisualStyleBackColor = True
        '
        'grpSalesPaidOption
        '
        Me.grpSalesPaidOption.Controls.Add(Me.rdoSalesShowPaid)
        Me.grpSalesPaidOption.Controls.Add(Me.rdoSalesShowAll)
        Me.grpSalesPaidOption.Location = New System.Drawing.Point(290, 30)
        Me.grpSalesPaidOption.Name = "grpSalesPaidOption"
        Me.grpSalesPaidOption.Size = New System.Drawing.Size(180, 68)
        Me.grpSalesPaidOption.TabIndex = 1
        Me.grpSalesPaidOption.TabStop = False
        Me.grpSalesPaidOption.Text = "Show"
        '
        'btnSales
        '
        Me.btnSales.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSales.Location = New System.Drawing.Point(290, 108)
        Me.btnSales.Name = "btnSales"
        Me.btnSales.Size = New System.Drawing.Size(128, 28)
        Me.btnSales.TabIndex = 2
        Me.btnSales.Text = "Show Invoices"
        Me.btnSales.UseVisualStyleBackColor = True
        '
        'imgSalesHelp
        '
        Me.imgSalesHelp.Cursor = System.Windows.Forms.Cursors.Hand
        Me.imgSalesHelp.Image = CType(resources.GetObject("imgSalesHelp.Image"), System.Drawing.Image)
        Me.imgSalesHelp.Location = New System.Drawing.Point(424, 114)
        Me.imgSalesHelp.Name = "imgSalesHelp"
        Me.imgSalesHelp.Size = New System.Drawing.Size(16, 16)
        Me.imgSalesHelp.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.imgSalesHelp.TabIndex = 3
        Me.imgSalesHelp.TabStop = False
        Me.ToolTip1.SetToolTip(Me.imgSalesHelp, "Help on the Sales Summary")
        '
        'lblSalesWait
        '
        Me.lblSalesWait.BackColor = System.Drawing.Color.Transparent
        Me.lblSalesWait.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSalesWait.ForeColor = System.Drawing.Color.Red
        Me.lblSalesWait.Location = New System.Drawing.Point(290, 144)
        Me.lblSalesWait.Name = "lblSalesWait"
        Me.lblSalesWait.Size = New System.Drawing.Size(180, 56)
        Me.lblSalesWait.TabIndex = 4
        Me.lblSalesWait.Text = "Please Wait..."
        Me.lblSalesWait.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblSalesWait.Visible = False
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Location = New System.Drawing.Point(6, 16)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(300, 46)
        Me.Label9.TabIndex = 0
        Me.Label9.Text = "If you use webmail (Hotmail, Yahoo, Gmail etc.), or you wish to use the data in Ex" & _
            "cel or another application, then click the 'Export to CSV' button."
        '
        'btnSalesSaveCSV
        '
        Me.btnSalesSaveCSV.Enabled = False
        Me.btnSalesSaveCSV.Location = New System.Drawing.Point(314, 16)
        Me.btnSalesSaveCSV.Name = "btnSalesSaveCSV"
        Me.btnSalesSaveCSV.Size = New System.Drawing.Size(119, 24)
        Me.btnSalesSaveCSV.TabIndex = 0
        Me.btnSalesSaveCSV.Text = "Export to CSV"
        Me.btnSalesSaveCSV.UseVisualStyleBackColor = True
        '
        'grpSalesCSV
        '
        Me.grpSalesCSV.Controls.Add(Me.btnSalesSaveCSV)
        Me.grpSalesCSV.Controls.Add(Me.Label9)
        Me.grpSalesCSV.Location = New System.Drawing.Point(478, 30)
        Me.grpSalesCSV.Name = "grpSalesCSV"
        Me.grpSalesCSV.Size = New System.Drawing.Size(440, 70)
        Me.grpSalesCSV.TabIndex = 6
        Me.grpSalesCSV.TabStop = False
        Me.grpSalesCSV.Text = "Save as CSV"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Location = New System.Drawing.Point(6, 22)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(76, 13)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "Email Address:"
        '
        'txtSalesEmail
        '
        Me.txtSalesEmail.Location = New System.Drawing.Point(100, 19)
        Me.txtSalesEmail.Name = "txtSalesEmail"
        Me.txtSalesEmail.Size = New System.Drawing.Size(333, 20)
        Me.txtSalesEmail.TabIndex = 1
        '
        'lblSalesEmailSubject
        '
        lblSalesEmailSubject.AutoSize = True
        lblSalesEmailSubject.BackColor = System.Drawing.Color.Transparent
        lblSalesEmailSubject.Location = New System.Drawing.Point(6, 48)
        lblSalesEmailSubject.Name = "lblSalesEmailSubject"
        lblSalesEmailSubject.Size = New System.Drawing.Size(74, 13)
        lblSalesEmailSubject.TabIndex = 2
        lblSalesEmailSubject.Text = "Email Subject:"
        '
        'txtSalesEmailSubject
        '
        Me.txtSalesEmailSubject.Location = New System.Drawing.Point(100, 45)
        Me.txtSalesEmailSubject.Name = "txtSalesEmailSubject"
        Me.txtSalesEmailSubject.Size = New System.Drawing.Size(333, 20)
        Me.txtSalesEmailSubject.TabIndex = 3
        Me.txtSalesEmailSubject.Text = "VAT Sales Summary"
        '
        'btnSalesEmail
        '
        Me.btnSalesEmail.Enabled = False
        Me.btnSalesEmail.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSalesEmail.Location = New System.Drawing.Point(100, 71)
        Me.btnSalesEmail.Name = "btnSalesEmail"
        Me.btnSalesEmail.Size = New System.Drawing.Size(333, 27)
        Me.btnSalesEmail.TabIndex = 4
        Me.btnSalesEmail.Text = "Email Invoice List"
        Me.btnSalesEmail.UseVisualStyleBackColor = True
        '
        'grpSalesEmail
        '
        Me.grpSalesEmail.Controls.Add(Me.btnSalesEmail)
        Me.grpSalesEmail.Controls.Add(Me.txtSalesEmailSubject)
        Me.grpSalesEmail.Controls.Add(lblSalesEmailSubject)
        Me.grpSalesEmail.Controls.Add(Me.txtSalesEmail)
        Me.grpSalesEmail.Controls.Add(Me.Label3)
        Me.grpSalesEmail.Location = New System.Drawing.Point(478, 104)
        Me.grpSalesEmail.Name = "grpSalesEmail"
        Me.grpSalesEmail.Size = New System.Drawing.Size(440, 104)
        Me.grpSalesEmail.TabIndex = 7
        Me.grpSalesEmail.TabStop = False
        Me.grpSalesEmail.Text = "Send as Email"
        '
        'CustomPanel5
        '
        Me.CustomPanel5.Controls.Add(Me.grpSalesEmail)
        Me.CustomPanel5.Controls.Add(Me.grpSalesCSV)
        Me.CustomPanel5.Controls.Add(Me.lblSalesWait)
        Me.CustomPanel5.Controls.Add(Me.imgSalesHelp)
        Me.CustomPanel5.Controls.Add(Me.btnSales)
        Me.CustomPanel5.Controls.Add(Me.grpSalesPaidOption)
        Me.CustomPanel5.Controls.Add(Me.grpSalesDates)
        Me.CustomPanel5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CustomPanel5.BackColor = System.Drawing.Color.AliceBlue
        Me.CustomPanel5.BorderColor = System.Drawing.Color.SteelBlue
        Me.CustomPanel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CustomPanel5.Curvature = 10
        Me.CustomPanel5.Location = New System.Drawing.Point(8, 8)
        Me.CustomPanel5.Name = "CustomPanel5"
        Me.CustomPanel5.Size = New System.Drawing.Size(970, 216)
        Me.CustomPanel5.TabIndex = 0
        '
        'dgvSaleResults
        '
        Me.dgvSaleResults.AllowUserToAddRows = False
        Me.dgvSaleResults.AllowUserToDeleteRows = False
        Me.dgvSaleResults.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgvSaleResults.BackgroundColor = System.Drawing.Color.White
        Me.dgvSaleResults.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvSaleResults.Location = New System.Drawing.Point(8, 232)
        Me.dgvSaleResults.Name = "dgvSaleResults"
        Me.dgvSaleResults.ReadOnly = True
        Me.dgvSaleResults.RowHeadersWidth = 20
        Me.dgvSaleResults.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvSaleResults.Size = New System.Drawing.Size(970, 337)
        Me.dgvSaleResults.TabIndex = 1
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.dgvSaleResults)
        Me.Panel1.Controls.Add(Me.CustomPanel5)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(3, 3)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(986, 577)
        Me.Panel1.TabIndex = 0
        '
        'pgeSales
        '
        Me.pgeSales.Controls.Add(Me.Panel1)
        Me.pgeSales.Location = New System.Drawing.Point(4, 22)
        Me.pgeSales.Name = "pgeSales"
        Me.pgeSales.Padding = New System.Windows.Forms.Padding(3)
        Me.pgeSales.Size = New System.Drawing.Size(992, 583)
        Me.pgeSales.TabIndex = 6
        Me.pgeSales.Text = "Sales"
        Me.pgeSales.UseVisualStyleBackColor = True
        '
        'SchedulerStorage1
        '
        Me.SchedulerStorage1.Appointments.CustomFieldMappings.Add(New DevExpress.XtraScheduler.AppointmentCustomFieldMapping("AppClientID", "appClientID"))
        Me.SchedulerStorage1.Appointments.CustomFieldMappings.Add(New DevExpress.XtraScheduler.AppointmentCustomFieldMapping("AppInvoiceID", "appInvoiceID"))
        Me.SchedulerStorage1.Appointments.DataSource = Me.TblAppointmentBindingSource
        Me.SchedulerStorage1.Appointments.Mappings.AllDay = "appAllDay"
        Me.SchedulerStorage1.Appointments.Mappings.Description = "appDescription"
        Me.SchedulerStorage1.Appointments.Mappings.End = "appEndDate"
        Me.SchedulerStorage1.Appointments.Mappings.Label = "appLabel"
        Me.SchedulerStorage1.Appointments.Mappings.Location = "appLocation"
        Me.SchedulerStorage1.Appointments.Mappings.RecurrenceInfo = "appRecurrenceInfo"
        Me.SchedulerStorage1.Appointments.Mappings.ReminderInfo = "appReminderInfo"
        Me.SchedulerStorage1.Appointments.Mappings.ResourceId = "appResourceID"
        Me.SchedulerStorage1.Appointments.Mappings.Start = "appStartDate"
        Me.SchedulerStorage1.Appointments.Mappings.Status = "appStatus"
        Me.SchedulerStorage1.Appointments.Mappings.Subject = "appSubject"
        Me.SchedulerStorage1.Appointments.Mappings.Type = "appType"
        Me.SchedulerStorage1.Resources.DataSource = Me.PlResourcesBindingSource
        Me.SchedulerStorage1.Resources.Mappings.Caption = "resResourceName"
        Me.SchedulerStorage1.Resources.Mappings.Color = "resColour"
        Me.SchedulerStorage1.Resources.Mappings.Id = "resResourceID"
        Me.SchedulerStorage1.Resources.Mappings.Image = "resImage"
        '
        'calCalendar
        '
        Me.calCalendar.Dock = System.Windows.Forms.DockStyle.Fill
        Me.calCalendar.Location = New System.Drawing.Point(233, 26)
        Me.calCalendar.Name = "calCalendar"
        Me.calCalendar.Size = New System.Drawing.Size(753, 551)
        Me.calCalendar.Storage = Me.SchedulerStorage1
        Me.calCalendar.TabIndex = 0
        '
        'calDateNavigator
        '
        Me.calDateNavigator.Location = New System.Drawing.Point(8, 6)
        Me.calDateNavigator.MaxSelectionCount = 1
        Me.calDateNavigator.Name = "calDateNavigator"
        Me.calDateNavigator.SchedulerControl = Me.calCalendar
        Me.calDateNavigator.TabIndex = 0
        '
        'chkEmployees
        '
        Me.chkEmployees.Location = New System.Drawing.Point(8, 180)
        Me.chkEmployees.Name = "chkEmployees"
        Me.chkEmployees.Properties.Caption = "Show Employees"
        Me.chkEmployees.Size = New System.Drawing.Size(200, 20)
        Me.chkEmployees.TabIndex = 1
        '
        'btnCalEditResources
        '
        Me.btnCalEditResources.Location = New System.Drawing.Point(8, 204)
        Me.btnCalEditResources.Name = "btnCalEditResources"
        Me.btnCalEditResources.Size = New System.Drawing.Size(200, 24)
        Me.btnCalEditResources.TabIndex = 2
        Me.btnCalEditResources.Text = "Edit Employees"
        Me.btnCalEditResources.ToolTip = "Add, remove or change the colour of your Employees"
        '
        'ResourcesPopupCheckedListBoxControl1
        '
        Me.ResourcesPopupCheckedListBoxControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ResourcesPopupCheckedListBoxControl1.Enabled = False
        Me.ResourcesPopupCheckedListBoxControl1.Location = New System.Drawing.Point(8, 234)
        Me.ResourcesPopupCheckedListBoxControl1.Name = "ResourcesPopupCheckedListBoxControl1"
        Me.ResourcesPopupCheckedListBoxControl1.SchedulerControl = Me.calCalendar
        Me.ResourcesPopupCheckedListBoxControl1.Size = New System.Drawing.Size(200, 307)
        Me.ResourcesPopupCheckedListBoxControl1.TabIndex = 3
        '
        'pnlEmployees
        '
        Me.pnlEmployees.Controls.Add(Me.ResourcesPopupCheckedListBoxControl1)
        Me.pnlEmployees.Controls.Add(Me.btnCalEditResources)
        Me.pnlEmployees.Controls.Add(Me.chkEmployees)
        Me.pnlEmployees.Controls.Add(Me.calDateNavigator)
        Me.pnlEmployees.Dock = System.Windows.Forms.DockStyle.Left
        Me.pnlEmployees.Location = New System.Drawing.Point(3, 26)
        Me.pnlEmployees.Name = "pnlEmployees"
        Me.pnlEmployees.Padding = New System.Windows.Forms.Padding(2)
        Me.pnlEmployees.Size = New System.Drawing.Size(230, 551)
        Me.pnlEmployees.TabIndex = 1
        '
        'calBarDock
        '
        Me.calBarDock.Dock = System.Windows.Forms.DockStyle.Top
        Me.calBarDock.Location = New System.Drawing.Point(3, 3)
        Me.calBarDock.Name = "calBarDock"
        Me.calBarDock.Size = New System.Drawing.Size(986, 26)
        Me.calBarDock.TabIndex = 2
        '
        'calbtnPrint
        '
        Me.calbtnPrint.Caption = "Print Calendar"
        '
        'ViewSelectorItem1
        '
        Me.ViewSelectorItem1.View = DevExpress.XtraScheduler.SchedulerViewType.Day
        '
        'ViewSelectorItem2
        '
        Me.ViewSelectorItem2.View = DevExpress.XtraScheduler.SchedulerViewType.WorkWeek
        '
        'ViewSelectorItem3
        '
        Me.ViewSelectorItem3.View = DevExpress.XtraScheduler.SchedulerViewType.Week
        '
        'ViewSelectorItem4
        '
        Me.ViewSelectorItem4.View = DevExpress.XtraScheduler.SchedulerViewType.Month
        '
        'ViewSelectorItem5
        '
        '
        'calViewSelectorBar
        '
        Me.calViewSelectorBar.BarName = "calViewSelectorBar"
        Me.calViewSelectorBar.Items.AddRange(New DevExpress.XtraScheduler.UI.SchedulerBarItem() {Me.ViewSelectorItem1, Me.ViewSelectorItem2, Me.ViewSelectorItem3, Me.ViewSelectorItem4})
        Me.calViewSelectorBar.DockControl = Me.calBarDock
        '
        'ViewNavigatorBackwardItem1
        '
        '
        'ViewNavigatorForwardItem1
        '
        '
        'ViewNavigatorTodayItem1
        '
        '
        'ViewNavigatorZoomInItem1
        '
        '
        'ViewNavigatorZoomOutItem1
        '
        '
        'calVewNavigatorBar
        '
        Me.calVewNavigatorBar.BarName = "calVewNavigatorBar"
        Me.calVewNavigatorBar.Items.AddRange(New DevExpress.XtraScheduler.UI.SchedulerBarItem() {Me.ViewNavigatorBackwardItem1, Me.ViewNavigatorForwardItem1, Me.ViewNavigatorTodayItem1, Me.ViewNavigatorZoomInItem1, Me.ViewNavigatorZoomOutItem1})
        Me.calVewNavigatorBar.DockControl = Me.calBarDock
        '
        'calBar
        '
        Me.calBar.AddItem(Me.calbtnPrint)
        Me.calBar.StandaloneBarDockControl = Me.calBarDock
        '
        'ViewSelector1
        '
        Me.ViewSelector1.Bar = Me.calViewSelectorBar
        Me.ViewSelector1.SchedulerControl = Me.calCalendar
        '
        'ViewNavigator1
        '
        Me.ViewNavigator1.Bar = Me.calVewNavigatorBar
        Me.ViewNavigator1.SchedulerControl = Me.calCalendar
        '
        'calBarManager
        '
        '
        'barDockControlTop
        '
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Name = "barDockControlTop"
        Me.barDockControlTop.Size = New System.Drawing.Size(0, 0)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlBottom.Name = "barDockControlBottom"
        Me.barDockControlBottom.Size = New System.Drawing.Size(0, 0)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlLeft.Name = "barDockControlLeft"
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 0)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlRight.Name = "barDockControlRight"
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 0)
        '
        'pgeCalendar
        '
        Me.pgeCalendar.Controls.Add(Me.calCalendar)
        Me.pgeCalendar.Controls.Add(Me.pnlEmployees)
        Me.pgeCalendar.Controls.Add(Me.calBarDock)
        Me.pgeCalendar.Location = New System.Drawing.Point(4, 22)
        Me.pgeCalendar.Name = "pgeCalendar"
        Me.pgeCalendar.Padding = New System.Windows.Forms.Padding(3)
        Me.pgeCalendar.Size = New System.Drawing.Size(992, 583)
        Me.pgeCalendar.TabIndex = 7
        Me.pgeCalendar.Text = "Calendar"
        Me.pgeCalendar.UseVisualStyleBackColor = True
        '
        'tabMain
        '
        Me.tabMain.Controls.Add(Me.pgeSearch)
        Me.tabMain.Controls.Add(Me.pgeClients)
        Me.tabMain.Controls.Add(Me.pgeInvoices)
        Me.tabMain.Controls.Add(Me.pgeQuotes)
        Me.tabMain.Controls.Add(Me.pgeMerge)
        Me.tabMain.Controls.Add(Me.pgeReports)
        Me.tabMain.Controls.Add(Me.pgeSales)
        Me.tabMain.Controls.Add(Me.pgeCalendar)
        Me.tabMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tabMain.Location = New System.Drawing.Point(0, 0)
        Me.tabMain.Name = "tabMain"
        Me.tabMain.SelectedIndex = 0
        Me.tabMain.Size = New System.Drawing.Size(1000, 611)
        Me.tabMain.TabIndex = 0
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.tabMain)
        Me.pnlMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlMain.Location = New System.Drawing.Point(0, 47)
        Me.pnlMain.Name = "pnlMain"
        Me.pnlMain.Size = New System.Drawing.Size(1000, 611)
        Me.pnlMain.TabIndex = 0
        '
        'Main
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1000, 680)
        Me.Controls.Add(Me.pnlMain)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.stpMain)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(900, 600)
        Me.Name = "Main"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "CleanersMate"
        CType(Me.CleanersmateDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PlClientTypeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblClientBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblInvoiceBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tblQuoteBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PlPaymentTermsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PlServiceBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PlInvoiceSourceBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PlTotalAmtBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblAppointmentBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblAppointmentBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PlResourcesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.errProv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.stpMain.ResumeLayout(False)
        Me.stpMain.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        CType(Me.imgHelp, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlCriteria.ResumeLayout(False)
        Me.pnlCriteria.PerformLayout()
        Me.tblLayoutCriteria.ResumeLayout(False)
        Me.tblLayoutCriteria.PerformLayout()
        CType(Me.imgHelpGoTo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CustomPanel1.ResumeLayout(False)
        Me.CustomPanel1.PerformLayout()
        CType(Me.imgSearchlogo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlResultsHeader.ResumeLayout(False)
        Me.pnlResultsHeader.PerformLayout()
        CType(Me.imgLogo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlUserDetails.ResumeLayout(False)
        Me.pnlUserDetails.PerformLayout()
        Me.spltSearchResults.Panel1.ResumeLayout(False)
        Me.spltSearchResults.Panel2.ResumeLayout(False)
        CType(Me.spltSearchResults, System.ComponentModel.ISupportInitialize).EndInit()
        Me.spltSearchResults.ResumeLayout(False)
        Me.spltSearch.Panel1.ResumeLayout(False)
        Me.spltSearch.Panel2.ResumeLayout(False)
        CType(Me.spltSearch, System.ComponentModel.ISupportInitialize).EndInit()
        Me.spltSearch.ResumeLayout(False)
        Me.pgeSearch.ResumeLayout(False)
        Me.pgeSearch.PerformLayout()
        Me.strpClients.ResumeLayout(False)
        Me.strpClients.PerformLayout()
        CType(Me.TblClientDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pgeClients.ResumeLayout(False)
        Me.pgeClients.PerformLayout()
        Me.strpInvoices.ResumeLayout(False)
        Me.strpInvoices.PerformLayout()
        Me.CustomPanel3.ResumeLayout(False)
        Me.CustomPanel3.PerformLayout()
        CType(Me.TblInvoiceDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pgeInvoices.ResumeLayout(False)
        Me.pgeInvoices.PerformLayout()
        Me.strpQuotes.ResumeLayout(False)
        Me.strpQuotes.PerformLayout()
        CType(Me.TblQuoteDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pgeQuotes.ResumeLayout(False)
        Me.pgeQuotes.PerformLayout()
        CType(Me.imgMarketMonthClear, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpMergeInvoiceDate.ResumeLayout(False)
        Me.grpMergeInvoiceDate.PerformLayout()
        CType(Me.imgMergeSourceClear, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgMergeServiceClear, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgMergeSpendClear, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgMergePostCodeClear, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlMergeTopCorners.ResumeLayout(False)
        Me.pnlMergeTopCorners.PerformLayout()
        Me.pnlMergeTop.ResumeLayout(False)
        Me.pnlMergeTop.PerformLayout()
        CType(Me.dgvMergeResults, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CustomPanel4.ResumeLayout(False)
        Me.CustomPanel4.PerformLayout()
        Me.pnlMergeBottomButtons.ResumeLayout(False)
        Me.pnlMergeBottomButtons.PerformLayout()
        Me.pnlMergeBottom.ResumeLayout(False)
        Me.pnlMergeBottom.PerformLayout()
        Me.pnlTabMerge.ResumeLayout(False)
        Me.pnlTabMerge.PerformLayout()
        Me.pgeMerge.ResumeLayout(False)
        Me.pgeMerge.PerformLayout()
        Me.grpRepType.ResumeLayout(False)
        Me.grpRepType.PerformLayout()
        CType(Me.imgRepMonthClear, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpRepDates.ResumeLayout(False)
        Me.grpRepDates.PerformLayout()
        Me.grpShowVAT.ResumeLayout(False)
        Me.grpShowVAT.PerformLayout()
        Me.grpRepSummary.ResumeLayout(False)
        Me.grpRepSummary.PerformLayout()
        Me.pnlReportsTopCorners.ResumeLayout(False)
        Me.pnlReportsTopCorners.PerformLayout()
        Me.pnlReportsTop.ResumeLayout(False)
        Me.pnlReportsTop.PerformLayout()
        Me.pnlReportsBottom.ResumeLayout(False)
        Me.pnlReportsBottom.PerformLayout()
        Me.pnlTabReports.ResumeLayout(False)
        Me.pnlTabReports.PerformLayout()
        Me.pgeReports.ResumeLayout(False)
        Me.pgeReports.PerformLayout()
        CType(Me.imgSalesMonthClear, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpSalesDates.ResumeLayout(False)
        Me.grpSalesDates.PerformLayout()
        Me.grpSalesPaidOption.ResumeLayout(False)
        Me.grpSalesPaidOption.PerformLayout()
        CType(Me.imgSalesHelp, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpSalesCSV.ResumeLayout(False)
        Me.grpSalesCSV.PerformLayout()
        Me.grpSalesEmail.ResumeLayout(False)
        Me.grpSalesEmail.PerformLayout()
        Me.CustomPanel5.ResumeLayout(False)
        Me.CustomPanel5.PerformLayout()
        CType(Me.dgvSaleResults, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.pgeSales.ResumeLayout(False)
        Me.pgeSales.PerformLayout()
        CType(Me.SchedulerStorage1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pnlEmployees, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlEmployees.ResumeLayout(False)
        Me.pgeCalendar.ResumeLayout(False)
        Me.pgeCalendar.PerformLayout()
        Me.tabMain.ResumeLayout(False)
        Me.pnlMain.ResumeLayout(False)
        Me.pnlMain.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
