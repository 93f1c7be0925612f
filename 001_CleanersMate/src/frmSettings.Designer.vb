Partial Class frmSettings
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Label10 As System.Windows.Forms.Label
        Dim Label11 As System.Windows.Forms.Label
        Dim Label29 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSettings))
        Dim ResResourceNameLabel As System.Windows.Forms.Label
        Dim SuperToolTip2 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim TblSetCompAdd1Label As System.Windows.Forms.Label
        Dim TblSetCompEmailLabel As System.Windows.Forms.Label
        Dim TblSetCompFaxLabel As System.Windows.Forms.Label
        Dim TblSetCompMobLabel As System.Windows.Forms.Label
        Dim TblSetCompNameLabel As System.Windows.Forms.Label
        Dim TblSetCompNumLabel As System.Windows.Forms.Label
        Dim TblSetCompTelLabel As System.Windows.Forms.Label
        Dim TblSetCompVATNumLabel As System.Windows.Forms.Label
        Dim TblSetFilesLocLabel As System.Windows.Forms.Label
        Dim TblSetInvEmailBodyLabel As System.Windows.Forms.Label
        Dim TblSetInvEmailSubjectLabel As System.Windows.Forms.Label
        Dim TblSetInvImagelbl As System.Windows.Forms.Label
        Dim TblSetInvShowZeroLabel As System.Windows.Forms.Label
        Dim TblSetLogoLabel As System.Windows.Forms.Label
        Dim TblSetSMPTUserLabel As System.Windows.Forms.Label
        Dim TblSetSMTPBlockDelayLabel As System.Windows.Forms.Label
        Dim TblSetSMTPBlockLabel As System.Windows.Forms.Label
        Dim TblSetSMTPFromLabel As System.Windows.Forms.Label
        Dim TblSetSMTPHostLabel As System.Windows.Forms.Label
        Dim TblSetSMTPMessDelayLabel1 As System.Windows.Forms.Label
        Dim TblSetSMTPPassLabel As System.Windows.Forms.Label
        Dim TblSetSMTPPortLabel As System.Windows.Forms.Label
        Dim TblSetTaxValueLabel As System.Windows.Forms.Label
        Dim TblSettxtFromLabel As System.Windows.Forms.Label
        Dim TblSettxtPassLabel As System.Windows.Forms.Label
        Dim TblSettxtURLCreditLabel As System.Windows.Forms.Label
        Dim TblSettxtURLLabel As System.Windows.Forms.Label
        Dim TblSettxtUserLabel As System.Windows.Forms.Label
        Dim TblUsersIDLabel As System.Windows.Forms.Label
        Dim TblUsersNameLabel As System.Windows.Forms.Label
        Dim TblUsersPasswordLabel As System.Windows.Forms.Label
        Dim TblUsersPositionLabel As System.Windows.Forms.Label
        Dim TblUsersRoleIDLabel As System.Windows.Forms.Label
        Dim TblUsersSignatureLabel As System.Windows.Forms.Label
        Dim ToolTipTitleItem2 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem2 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Me.TblSetCompPostCodeLabel = New System.Windows.Forms.Label()
        Me.TblSetCompTownLabel = New System.Windows.Forms.Label()
        Me.TblSetCompCountyLabel = New System.Windows.Forms.Label()
        Me.lblTaxRegistered = New System.Windows.Forms.Label()
        Me.pnlButtons = New System.Windows.Forms.Panel()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.tabSettings = New System.Windows.Forms.TabControl()
        Me.pgeDetails = New System.Windows.Forms.TabPage()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.TblSetCompMobTextBox = New System.Windows.Forms.TextBox()
        Me.TblSettingsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CleanersmateDataSet = New CleanersMate.cleanersmateDataSet()
        Me.pnlFilesLocation = New System.Windows.Forms.Panel()
        Me.btnClientFilesBrowse = New System.Windows.Forms.Button()
        Me.TblSetFilesLocTextBox = New System.Windows.Forms.TextBox()
        Me.grpClientFilesLocation = New DevExpress.XtraEditors.RadioGroup()
        Me.TblSetTaxValueTextBox = New System.Windows.Forms.TextBox()
        Me.TblSetCompNumTextBox = New System.Windows.Forms.TextBox()
        Me.TblSetCompVATNumTextBox = New System.Windows.Forms.TextBox()
        Me.TblSetVATCheckBox = New System.Windows.Forms.CheckBox()
        Me.TblSetCompNameTextBox = New System.Windows.Forms.TextBox()
        Me.TblSetCompEmailTextBox = New System.Windows.Forms.TextBox()
        Me.TblSetCompFaxTextBox = New System.Windows.Forms.TextBox()
        Me.TblSetCompTelTextBox = New System.Windows.Forms.TextBox()
        Me.TblSetCompAdd1TextBox = New System.Windows.Forms.TextBox()
        Me.TblSetCompAdd2TextBox = New System.Windows.Forms.TextBox()
        Me.TblSetCompPostCodeTextBox = New System.Windows.Forms.TextBox()
        Me.TblSetCompAdd3TextBox = New System.Windows.Forms.TextBox()
        Me.TblSetCompCountyTextBox = New System.Windows.Forms.TextBox()
        Me.TblSetCompTownTextBox = New System.Windows.Forms.TextBox()
        Me.TblSetAddSummaryTextBox = New System.Windows.Forms.TextBox()
        Me.pgeLogo = New System.Windows.Forms.TabPage()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.btnUploadInvlogo = New System.Windows.Forms.Button()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.TblSetInvLogoPictureBox = New System.Windows.Forms.PictureBox()
        Me.btnUpload = New System.Windows.Forms.Button()
        Me.TblSetLogoPictureBox = New System.Windows.Forms.PictureBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.pgeGeneral = New System.Windows.Forms.TabPage()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.TblSetOECheckBox = New System.Windows.Forms.CheckBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.btnLicense = New System.Windows.Forms.Button()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.btnAbout = New System.Windows.Forms.Button()
        Me.grpGeneral = New System.Windows.Forms.GroupBox()
        Me.lblPickList = New System.Windows.Forms.Label()
        Me.btnPickLists = New System.Windows.Forms.Button()
        Me.pgeInvoices = New System.Windows.Forms.TabPage()
        Me.grpInvoiceAmt = New System.Windows.Forms.GroupBox()
        Me.TblSetInvShowZeroCheckBox = New System.Windows.Forms.CheckBox()
        Me.grpInvSettings = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.tblSetInvNotesText = New System.Windows.Forms.TextBox()
        Me.lblFooterText = New System.Windows.Forms.Label()
        Me.tblSetInvFooterText = New System.Windows.Forms.TextBox()
        Me.grpInvoice1 = New System.Windows.Forms.GroupBox()
        Me.TblSetInvPrefixTextBox = New System.Windows.Forms.TextBox()
        Me.lblInvPrefix = New System.Windows.Forms.Label()
        Me.TblSetInvStartNumNumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.lblInvNumb = New System.Windows.Forms.Label()
        Me.pgeInvoiceEmail = New System.Windows.Forms.TabPage()
        Me.btnClientLast = New System.Windows.Forms.Button()
        Me.btnClientFirst = New System.Windows.Forms.Button()
        Me.btnCurrentUserPosition = New System.Windows.Forms.Button()
        Me.btnCurrentUser = New System.Windows.Forms.Button()
        Me.btnCompanyName = New System.Windows.Forms.Button()
        Me.btnClientName = New System.Windows.Forms.Button()
        Me.btnInvoiceNum = New System.Windows.Forms.Button()
        Me.lblInvEmail = New System.Windows.Forms.Label()
        Me.TblSetInvEmailBodyTextBox = New System.Windows.Forms.TextBox()
        Me.TblSetInvEmailSubjectTextBox = New System.Windows.Forms.TextBox()
        Me.pgeQuotes = New System.Windows.Forms.TabPage()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.tblSetQuoNotesText = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.tblSetQuoFooterText = New System.Windows.Forms.TextBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.TblSetQuoPrefixTextBox = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TblSetQuoStartNumNumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.pgeQuoteEmail = New System.Windows.Forms.TabPage()
        Me.btnQClientLast = New System.Windows.Forms.Button()
        Me.btnQClientFirst = New System.Windows.Forms.Button()
        Me.btnQCurrentUserPosition = New System.Windows.Forms.Button()
        Me.btnQCurrentUser = New System.Windows.Forms.Button()
        Me.btnQCompanyName = New System.Windows.Forms.Button()
        Me.btnQClientName = New System.Windows.Forms.Button()
        Me.btnQuoteNumber = New System.Windows.Forms.Button()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.TblSetQuoEmailBodyTextBox = New System.Windows.Forms.TextBox()
        Me.TblSetQuoEmailSubjectTextBox = New System.Windows.Forms.TextBox()
        Me.pgeUsers = New System.Windows.Forms.TabPage()
        Me.grpUsers = New System.Windows.Forms.GroupBox()
        Me.btnUserUpload = New System.Windows.Forms.Button()
        Me.TblUsersRoleIDComboBox = New System.Windows.Forms.ComboBox()
        Me.TblUsersBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PlUserRoleBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label3 = New System.Windows.Forms.Label()
        Me.btnDelUser = New System.Windows.Forms.Button()
        Me.btnAddUser = New System.Windows.Forms.Button()
        Me.TblUsersIDComboBox = New System.Windows.Forms.ComboBox()
        Me.TblUsersSignaturePictureBox = New System.Windows.Forms.PictureBox()
        Me.TblUsersNameTextBox = New System.Windows.Forms.TextBox()
        Me.TblUsersPositionTextBox = New System.Windows.Forms.TextBox()
        Me.TblUsersPasswordTextBox = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.pgeImport = New System.Windows.Forms.TabPage()
        Me.grpImport = New System.Windows.Forms.GroupBox()
        Me.txtFeedback = New System.Windows.Forms.TextBox()
        Me.dgvCSVImport = New System.Windows.Forms.DataGridView()
        Me.btnOpenCSV = New System.Windows.Forms.Button()
        Me.btnGetFile = New System.Windows.Forms.Button()
        Me.txtFileLoc = New System.Windows.Forms.TextBox()
        Me.TblClientDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn21 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn22 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TblClientBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.lnklblImport = New System.Windows.Forms.LinkLabel()
        Me.lblImport = New System.Windows.Forms.Label()
        Me.pgeBackup = New System.Windows.Forms.TabPage()
        Me.grpBackup = New System.Windows.Forms.GroupBox()
        Me.chkBackupFiles = New System.Windows.Forms.CheckBox()
        Me.btnSaveBackup = New System.Windows.Forms.Button()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.btnBackupDelete = New System.Windows.Forms.Button()
        Me.lblBackupSize = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.lstBackups = New System.Windows.Forms.ListBox()
        Me.btnCreateBackup = New System.Windows.Forms.Button()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.pgeBulkEmail = New System.Windows.Forms.TabPage()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.TblSetSMTPPortNumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.grpBulkMailAdvanced = New System.Windows.Forms.GroupBox()
        Me.lblMergeBlockDelay = New System.Windows.Forms.Label()
        Me.lblMergeBlock = New System.Windows.Forms.Label()
        Me.lblMergeDelay = New System.Windows.Forms.Label()
        Me.TblSetSMTPBlockDelayNumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.TblSetSMTPBlockNumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.TblSetSMTPMessDelayNumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.txtBulkEmailTestEmail = New System.Windows.Forms.TextBox()
        Me.btnBulkEmailTest = New System.Windows.Forms.Button()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.TblSetSMTPFromTextBox = New System.Windows.Forms.TextBox()
        Me.TblSetSMTPPassTextBox = New System.Windows.Forms.TextBox()
        Me.TblSetSMPTUserTextBox = New System.Windows.Forms.TextBox()
        Me.TblSetSMTPHostTextBox = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.pgeRegion = New System.Windows.Forms.TabPage()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.cboRegion = New System.Windows.Forms.ComboBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.TblSetRegionIDSpinEdit = New DevExpress.XtraEditors.SpinEdit()
        Me.pgeCalendar = New System.Windows.Forms.TabPage()
        Me.grpCalUserUpdate = New System.Windows.Forms.GroupBox()
        Me.btnCalUpdate = New System.Windows.Forms.Button()
        Me.datCalendarUpdate = New System.Windows.Forms.DateTimePicker()
        Me.ResResourceNameComboBox = New System.Windows.Forms.ComboBox()
        Me.PlResourcesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label28 = New System.Windows.Forms.Label()
        Me.grpCalView = New System.Windows.Forms.GroupBox()
        Me.chkCalShowUsers = New System.Windows.Forms.CheckBox()
        Me.cboCalView = New System.Windows.Forms.ComboBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.grpCalTime = New System.Windows.Forms.GroupBox()
        Me.timWorkEnd = New DevExpress.XtraEditors.TimeEdit()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.timWorkStart = New DevExpress.XtraEditors.TimeEdit()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.pgeQuoteMaster = New System.Windows.Forms.TabPage()
        Me.btnQMSetup = New System.Windows.Forms.Button()
        Me.pgeTexting = New System.Windows.Forms.TabPage()
        Me.grpSMSOptions = New System.Windows.Forms.GroupBox()
        Me.TblSettxtURLCreditTextBox = New System.Windows.Forms.TextBox()
        Me.lblSMSUserInfo = New System.Windows.Forms.Label()
        Me.btnSMSTest = New System.Windows.Forms.Button()
        Me.btnSMSEditURL = New System.Windows.Forms.Button()
        Me.lblsmsURLInfo = New System.Windows.Forms.Label()
        Me.lblsmsFromInfo = New System.Windows.Forms.Label()
        Me.TblSettxtFromTextBox = New System.Windows.Forms.TextBox()
        Me.lblSMSInfo = New System.Windows.Forms.Label()
        Me.lnkTextLocal = New System.Windows.Forms.LinkLabel()
        Me.lblSMSSettings = New System.Windows.Forms.Label()
        Me.TblSettxtURLTextBox = New System.Windows.Forms.TextBox()
        Me.TblSettxtPassTextBox = New System.Windows.Forms.TextBox()
        Me.TblSettxtUserTextBox = New System.Windows.Forms.TextBox()
        Me.TblSettingsTableAdapter = New CleanersMate.cleanersmateDataSetTableAdapters.tblSettingsTableAdapter()
        Me.opnFile = New System.Windows.Forms.OpenFileDialog()
        Me.TblUsersTableAdapter = New CleanersMate.cleanersmateDataSetTableAdapters.tblUsersTableAdapter()
        Me.PlUserRoleTableAdapter = New CleanersMate.cleanersmateDataSetTableAdapters.plUserRoleTableAdapter()
        Me.opnFileSig = New System.Windows.Forms.OpenFileDialog()
        Me.TblClientTableAdapter = New CleanersMate.cleanersmateDataSetTableAdapters.tblClientTableAdapter()
        Me.UpdateTimer = New System.Windows.Forms.Timer(Me.components)
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.sveFile = New System.Windows.Forms.SaveFileDialog()
        Me.PlResourcesTableAdapter = New CleanersMate.cleanersmateDataSetTableAdapters.plResourcesTableAdapter()
        Me.fldrbrwsrClientFiles = New System.Windows.Forms.FolderBrowserDialog()
        TblSetCompEmailLabel = New System.Windows.Forms.Label()
        TblSetCompNameLabel = New System.Windows.Forms.Label()
        TblSetCompFaxLabel = New System.Windows.Forms.Label()
        TblSetCompAdd1Label = New System.Windows.Forms.Label()
        TblSetCompTelLabel = New System.Windows.Forms.Label()
        TblSetCompVATNumLabel = New System.Windows.Forms.Label()
        TblSetCompNumLabel = New System.Windows.Forms.Label()
        TblSetLogoLabel = New System.Windows.Forms.Label()
        TblSetInvEmailSubjectLabel = New System.Windows.Forms.Label()
        TblSetInvEmailBodyLabel = New System.Windows.Forms.Label()
        TblUsersNameLabel = New System.Windows.Forms.Label()
        TblUsersPositionLabel = New System.Windows.Forms.Label()
        TblUsersPasswordLabel = New System.Windows.Forms.Label()
        TblUsersSignatureLabel = New System.Windows.Forms.Label()
        TblUsersIDLabel = New System.Windows.Forms.Label()
        TblUsersRoleIDLabel = New System.Windows.Forms.Label()
        Label10 = New System.Windows.Forms.Label()
        Label11 = New System.Windows.Forms.Label()
        TblSetInvShowZeroLabel = New System.Windows.Forms.Label()
        TblSetSMTPHostLabel = New System.Windows.Forms.Label()
        TblSetSMPTUserLabel = New System.Windows.Forms.Label()
        TblSetSMTPPassLabel = New System.Windows.Forms.Label()
        TblSetSMTPFromLabel = New System.Windows.Forms.Label()
        TblSetSMTPMessDelayLabel1 = New System.Windows.Forms.Label()
        TblSetSMTPBlockLabel = New System.Windows.Forms.Label()
        TblSetSMTPBlockDelayLabel = New System.Windows.Forms.Label()
        TblSetTaxValueLabel = New System.Windows.Forms.Label()
        TblSetInvImagelbl = New System.Windows.Forms.Label()
        ResResourceNameLabel = New System.Windows.Forms.Label()
        Label29 = New System.Windows.Forms.Label()
        TblSetSMTPPortLabel = New System.Windows.Forms.Label()
        TblSettxtUserLabel = New System.Windows.Forms.Label()
        TblSettxtPassLabel = New System.Windows.Forms.Label()
        TblSettxtURLLabel = New System.Windows.Forms.Label()
        TblSettxtFromLabel = New System.Windows.Forms.Label()
        TblSettxtURLCreditLabel = New System.Windows.Forms.Label()
        TblSetFilesLocLabel = New System.Windows.Forms.Label()
        TblSetCompMobLabel = New System.Windows.Forms.Label()
        Me.pnlButtons.SuspendLayout()
        Me.tabSettings.SuspendLayout()
        Me.pgeDetails.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.TblSettingsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CleanersmateDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlFilesLocation.SuspendLayout()
        CType(Me.grpClientFilesLocation.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pgeLogo.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.TblSetInvLogoPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblSetLogoPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pgeGeneral.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.grpGeneral.SuspendLayout()
        Me.pgeInvoices.SuspendLayout()
        Me.grpInvoiceAmt.SuspendLayout()
        Me.grpInvSettings.SuspendLayout()
        Me.grpInvoice1.SuspendLayout()
        CType(Me.TblSetInvStartNumNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pgeInvoiceEmail.SuspendLayout()
        Me.pgeQuotes.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.TblSetQuoStartNumNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pgeQuoteEmail.SuspendLayout()
        Me.pgeUsers.SuspendLayout()
        Me.grpUsers.SuspendLayout()
        CType(Me.TblUsersBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PlUserRoleBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblUsersSignaturePictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pgeImport.SuspendLayout()
        Me.grpImport.SuspendLayout()
        CType(Me.dgvCSVImport, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblClientDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblClientBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pgeBackup.SuspendLayout()
        Me.grpBackup.SuspendLayout()
        Me.pgeBulkEmail.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        CType(Me.TblSetSMTPPortNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpBulkMailAdvanced.SuspendLayout()
        CType(Me.TblSetSMTPBlockDelayNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblSetSMTPBlockNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblSetSMTPMessDelayNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pgeRegion.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        CType(Me.TblSetRegionIDSpinEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pgeCalendar.SuspendLayout()
        Me.grpCalUserUpdate.SuspendLayout()
        CType(Me.PlResourcesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpCalView.SuspendLayout()
        Me.grpCalTime.SuspendLayout()
        CType(Me.timWorkEnd.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.timWorkStart.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox9.SuspendLayout()
        Me.pgeQuoteMaster.SuspendLayout()
        Me.pgeTexting.SuspendLayout()
        Me.grpSMSOptions.SuspendLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TblSetCompEmailLabel
        '
        TblSetCompEmailLabel.AutoSize = True
        TblSetCompEmailLabel.Location = New System.Drawing.Point(20, 253)
        TblSetCompEmailLabel.Name = "TblSetCompEmailLabel"
        TblSetCompEmailLabel.Size = New System.Drawing.Size(35, 13)
        TblSetCompEmailLabel.TabIndex = 20
        TblSetCompEmailLabel.Text = "Email:"
        '
        'TblSetCompNameLabel
        '
        TblSetCompNameLabel.AutoSize = True
        TblSetCompNameLabel.Location = New System.Drawing.Point(20, 31)
        TblSetCompNameLabel.Name = "TblSetCompNameLabel"
        TblSetCompNameLabel.Size = New System.Drawing.Size(83, 13)
        TblSetCompNameLabel.TabIndex = 2
        TblSetCompNameLabel.Text = "Business Name:"
        '
        'TblSetCompFaxLabel
        '
        TblSetCompFaxLabel.AutoSize = True
        TblSetCompFaxLabel.Location = New System.Drawing.Point(20, 203)
        TblSetCompFaxLabel.Name = "TblSetCompFaxLabel"
        TblSetCompFaxLabel.Size = New System.Drawing.Size(27, 13)
        TblSetCompFaxLabel.TabIndex = 18
        TblSetCompFaxLabel.Text = "Fax:"
        '
        'TblSetCompAdd1Label
        '
        TblSetCompAdd1Label.AutoSize = True
        TblSetCompAdd1Label.Location = New System.Drawing.Point(20, 57)
        TblSetCompAdd1Label.Name = "TblSetCompAdd1Label"
        TblSetCompAdd1Label.Size = New System.Drawing.Size(93, 13)
        TblSetCompAdd1Label.TabIndex = 4
        TblSetCompAdd1Label.Text = "Business Address:"
        '
        'TblSetCompTelLabel
        '
        TblSetCompTelLabel.AutoSize = True
        TblSetCompTelLabel.Location = New System.Drawing.Point(20, 178)
        TblSetCompTelLabel.Name = "TblSetCompTelLabel"
        TblSetCompTelLabel.Size = New System.Drawing.Size(25, 13)
        TblSetCompTelLabel.TabIndex = 16
        TblSetCompTelLabel.Text = "Tel:"
        '
        'TblSetCompVATNumLabel
        '
        TblSetCompVATNumLabel.AutoSize = True
        TblSetCompVATNumLabel.Location = New System.Drawing.Point(329, 83)
        TblSetCompVATNumLabel.Name = "TblSetCompVATNumLabel"
        TblSetCompVATNumLabel.Size = New System.Drawing.Size(71, 13)
        TblSetCompVATNumLabel.TabIndex = 23
        TblSetCompVATNumLabel.Text = "VAT Number:"
        TblSetCompVATNumLabel.Visible = False
        '
        'TblSetCompNumLabel
        '
        TblSetCompNumLabel.AutoSize = True
        TblSetCompNumLabel.Location = New System.Drawing.Point(329, 109)
        TblSetCompNumLabel.Name = "TblSetCompNumLabel"
        TblSetCompNumLabel.Size = New System.Drawing.Size(94, 13)
        TblSetCompNumLabel.TabIndex = 24
        TblSetCompNumLabel.Text = "Company Number:"
        TblSetCompNumLabel.Visible = False
        '
        'TblSetLogoLabel
        '
        TblSetLogoLabel.AutoSize = True
        TblSetLogoLabel.Location = New System.Drawing.Point(20, 102)
        TblSetLogoLabel.Name = "TblSetLogoLabel"
        TblSetLogoLabel.Size = New System.Drawing.Size(71, 13)
        TblSetLogoLabel.TabIndex = 1
        TblSetLogoLabel.Text = "Current Logo:"
        '
        'TblSetInvEmailSubjectLabel
        '
        TblSetInvEmailSubjectLabel.AutoSize = True
        TblSetInvEmailSubjectLabel.Location = New System.Drawing.Point(6, 57)
        TblSetInvEmailSubjectLabel.Name = "TblSetInvEmailSubjectLabel"
        TblSetInvEmailSubjectLabel.Size = New System.Drawing.Size(46, 13)
        TblSetInvEmailSubjectLabel.TabIndex = 0
        TblSetInvEmailSubjectLabel.Text = "Subject:"
        '
        'TblSetInvEmailBodyLabel
        '
        TblSetInvEmailBodyLabel.AutoSize = True
        TblSetInvEmailBodyLabel.Location = New System.Drawing.Point(6, 90)
        TblSetInvEmailBodyLabel.Name = "TblSetInvEmailBodyLabel"
        TblSetInvEmailBodyLabel.Size = New System.Drawing.Size(34, 13)
        TblSetInvEmailBodyLabel.TabIndex = 2
        TblSetInvEmailBodyLabel.Text = "Body:"
        '
        'TblUsersNameLabel
        '
        TblUsersNameLabel.AutoSize = True
        TblUsersNameLabel.Location = New System.Drawing.Point(45, 104)
        TblUsersNameLabel.Name = "TblUsersNameLabel"
        TblUsersNameLabel.Size = New System.Drawing.Size(38, 13)
        TblUsersNameLabel.TabIndex = 3
        TblUsersNameLabel.Text = "Name:"
        '
        'TblUsersPositionLabel
        '
        TblUsersPositionLabel.AutoSize = True
        TblUsersPositionLabel.Location = New System.Drawing.Point(45, 130)
        TblUsersPositionLabel.Name = "TblUsersPositionLabel"
        TblUsersPositionLabel.Size = New System.Drawing.Size(47, 13)
        TblUsersPositionLabel.TabIndex = 5
        TblUsersPositionLabel.Text = "Position:"
        '
        'TblUsersPasswordLabel
        '
        TblUsersPasswordLabel.AutoSize = True
        TblUsersPasswordLabel.Location = New System.Drawing.Point(45, 156)
        TblUsersPasswordLabel.Name = "TblUsersPasswordLabel"
        TblUsersPasswordLabel.Size = New System.Drawing.Size(56, 13)
        TblUsersPasswordLabel.TabIndex = 7
        TblUsersPasswordLabel.Text = "Password:"
        '
        'TblUsersSignatureLabel
        '
        TblUsersSignatureLabel.AutoSize = True
        TblUsersSignatureLabel.Location = New System.Drawing.Point(46, 206)
        TblUsersSignatureLabel.Name = "TblUsersSignatureLabel"
        TblUsersSignatureLabel.Size = New System.Drawing.Size(55, 13)
        TblUsersSignatureLabel.TabIndex = 9
        TblUsersSignatureLabel.Text = "Signature:"
        TblUsersSignatureLabel.Visible = False
        '
        'TblUsersIDLabel
        '
        TblUsersIDLabel.AutoSize = True
        TblUsersIDLabel.Location = New System.Drawing.Point(46, 77)
        TblUsersIDLabel.Name = "TblUsersIDLabel"
        TblUsersIDLabel.Size = New System.Drawing.Size(74, 13)
        TblUsersIDLabel.TabIndex = 10
        TblUsersIDLabel.Text = "Select a User:"
        '
        'TblUsersRoleIDLabel
        '
        TblUsersRoleIDLabel.AutoSize = True
        TblUsersRoleIDLabel.Location = New System.Drawing.Point(46, 182)
        TblUsersRoleIDLabel.Name = "TblUsersRoleIDLabel"
        TblUsersRoleIDLabel.Size = New System.Drawing.Size(62, 13)
        TblUsersRoleIDLabel.TabIndex = 14
        TblUsersRoleIDLabel.Text = "Users Role:"
        '
        'Label10
        '
        Label10.AutoSize = True
        Label10.Location = New System.Drawing.Point(6, 90)
        Label10.Name = "Label10"
        Label10.Size = New System.Drawing.Size(34, 13)
        Label10.TabIndex = 12
        Label10.Text = "Body:"
        '
        'Label11
        '
        Label11.AutoSize = True
        Label11.Location = New System.Drawing.Point(6, 57)
        Label11.Name = "Label11"
        Label11.Size = New System.Drawing.Size(46, 13)
        Label11.TabIndex = 10
        Label11.Text = "Subject:"
        '
        'TblSetInvShowZeroLabel
        '
        TblSetInvShowZeroLabel.AutoSize = True
        TblSetInvShowZeroLabel.Location = New System.Drawing.Point(17, 19)
        TblSetInvShowZeroLabel.Name = "TblSetInvShowZeroLabel"
        TblSetInvShowZeroLabel.Size = New System.Drawing.Size(281, 13)
        TblSetInvShowZeroLabel.TabIndex = 0
        TblSetInvShowZeroLabel.Text = "Show Zero Amount on Printed invoice, if Terms are 'Paid'.:"
        '
        'TblSetSMTPHostLabel
        '
        TblSetSMTPHostLabel.AutoSize = True
        TblSetSMTPHostLabel.Location = New System.Drawing.Point(17, 84)
        TblSetSMTPHostLabel.Name = "TblSetSMTPHostLabel"
        TblSetSMTPHostLabel.Size = New System.Drawing.Size(65, 13)
        TblSetSMTPHostLabel.TabIndex = 1
        TblSetSMTPHostLabel.Text = "SMTP Host:"
        '
        'TblSetSMPTUserLabel
        '
        TblSetSMPTUserLabel.AutoSize = True
        TblSetSMPTUserLabel.Location = New System.Drawing.Point(17, 110)
        TblSetSMPTUserLabel.Name = "TblSetSMPTUserLabel"
        TblSetSMPTUserLabel.Size = New System.Drawing.Size(91, 13)
        TblSetSMPTUserLabel.TabIndex = 3
        TblSetSMPTUserLabel.Text = "SMPT Username:"
        '
        'TblSetSMTPPassLabel
        '
        TblSetSMTPPassLabel.AutoSize = True
        TblSetSMTPPassLabel.Location = New System.Drawing.Point(16, 136)
        TblSetSMTPPassLabel.Name = "TblSetSMTPPassLabel"
        TblSetSMTPPassLabel.Size = New System.Drawing.Size(89, 13)
        TblSetSMTPPassLabel.TabIndex = 5
        TblSetSMTPPassLabel.Text = "SMTP Password:"
        '
        'TblSetSMTPFromLabel
        '
        TblSetSMTPFromLabel.AutoSize = True
        TblSetSMTPFromLabel.Location = New System.Drawing.Point(16, 162)
        TblSetSMTPFromLabel.Name = "TblSetSMTPFromLabel"
        TblSetSMTPFromLabel.Size = New System.Drawing.Size(76, 13)
        TblSetSMTPFromLabel.TabIndex = 7
        TblSetSMTPFromLabel.Text = "Email Address:"
        '
        'TblSetSMTPMessDelayLabel1
        '
        TblSetSMTPMessDelayLabel1.AutoSize = True
        TblSetSMTPMessDelayLabel1.Location = New System.Drawing.Point(24, 21)
        TblSetSMTPMessDelayLabel1.Name = "TblSetSMTPMessDelayLabel1"
        TblSetSMTPMessDelayLabel1.Size = New System.Drawing.Size(83, 13)
        TblSetSMTPMessDelayLabel1.TabIndex = 1
        TblSetSMTPMessDelayLabel1.Text = "Message Delay:"
        '
        'TblSetSMTPBlockLabel
        '
        TblSetSMTPBlockLabel.AutoSize = True
        TblSetSMTPBlockLabel.Location = New System.Drawing.Point(24, 47)
        TblSetSMTPBlockLabel.Name = "TblSetSMTPBlockLabel"
        TblSetSMTPBlockLabel.Size = New System.Drawing.Size(60, 13)
        TblSetSMTPBlockLabel.TabIndex = 2
        TblSetSMTPBlockLabel.Text = "Block Size:"
        '
        'TblSetSMTPBlockDelayLabel
        '
        TblSetSMTPBlockDelayLabel.AutoSize = True
        TblSetSMTPBlockDelayLabel.Location = New System.Drawing.Point(24, 73)
        TblSetSMTPBlockDelayLabel.Name = "TblSetSMTPBlockDelayLabel"
        TblSetSMTPBlockDelayLabel.Size = New System.Drawing.Size(67, 13)
        TblSetSMTPBlockDelayLabel.TabIndex = 4
        TblSetSMTPBlockDelayLabel.Text = "Block Delay:"
        '
        'TblSetTaxValueLabel
        '
        TblSetTaxValueLabel.AutoSize = True
        TblSetTaxValueLabel.Location = New System.Drawing.Point(329, 57)
        TblSetTaxValueLabel.Name = "TblSetTaxValueLabel"
        TblSetTaxValueLabel.Size = New System.Drawing.Size(68, 13)
        TblSetTaxValueLabel.TabIndex = 26
        TblSetTaxValueLabel.Text = "Tax Percent:"
        '
        'TblSetInvImagelbl
        '
        TblSetInvImagelbl.AutoSize = True
        TblSetInvImagelbl.Location = New System.Drawing.Point(298, 102)
        TblSetInvImagelbl.Name = "TblSetInvImagelbl"
        TblSetInvImagelbl.Size = New System.Drawing.Size(114, 13)
        TblSetInvImagelbl.TabIndex = 5
        TblSetInvImagelbl.Text = "Current Invoice Image:"
        '
        'ResResourceNameLabel
        '
        ResResourceNameLabel.AutoSize = True
        ResResourceNameLabel.Location = New System.Drawing.Point(13, 96)
        ResResourceNameLabel.Name = "ResResourceNameLabel"
        ResResourceNameLabel.Size = New System.Drawing.Size(65, 13)
        ResResourceNameLabel.TabIndex = 1
        ResResourceNameLabel.Text = "Select User:"
        '
        'Label29
        '
        Label29.AutoSize = True
        Label29.Location = New System.Drawing.Point(146, 96)
        Label29.Name = "Label29"
        Label29.Size = New System.Drawing.Size(183, 13)
        Label29.TabIndex = 20
        Label29.Text = "Select Appointments before this date:"
        '
        'TblSetSMTPPortLabel
        '
        TblSetSMTPPortLabel.AutoSize = True
        TblSetSMTPPortLabel.Location = New System.Drawing.Point(304, 84)
        TblSetSMTPPortLabel.Name = "TblSetSMTPPortLabel"
        TblSetSMTPPortLabel.Size = New System.Drawing.Size(62, 13)
        TblSetSMTPPortLabel.TabIndex = 14
        TblSetSMTPPortLabel.Text = "SMTP Port:"
        '
        'TblSettxtUserLabel
        '
        TblSettxtUserLabel.AutoSize = True
        TblSettxtUserLabel.Location = New System.Drawing.Point(36, 155)
        TblSettxtUserLabel.Name = "TblSettxtUserLabel"
        TblSettxtUserLabel.Size = New System.Drawing.Size(58, 13)
        TblSettxtUserLabel.TabIndex = 0
        TblSettxtUserLabel.Text = "Username:"
        '
        'TblSettxtPassLabel
        '
        TblSettxtPassLabel.AutoSize = True
        TblSettxtPassLabel.Location = New System.Drawing.Point(35, 181)
        TblSettxtPassLabel.Name = "TblSettxtPassLabel"
        TblSettxtPassLabel.Size = New System.Drawing.Size(56, 13)
        TblSettxtPassLabel.TabIndex = 2
        TblSettxtPassLabel.Text = "Password:"
        '
        'TblSettxtURLLabel
        '
        TblSettxtURLLabel.AutoSize = True
        TblSettxtURLLabel.Location = New System.Drawing.Point(36, 254)
        TblSettxtURLLabel.Name = "TblSettxtURLLabel"
        TblSettxtURLLabel.Size = New System.Drawing.Size(32, 13)
        TblSettxtURLLabel.TabIndex = 4
        TblSettxtURLLabel.Text = "URL:"
        '
        'TblSettxtFromLabel
        '
        TblSettxtFromLabel.AutoSize = True
        TblSettxtFromLabel.Location = New System.Drawing.Point(35, 207)
        TblSettxtFromLabel.Name = "TblSettxtFromLabel"
        TblSettxtFromLabel.Size = New System.Drawing.Size(33, 13)
        TblSettxtFromLabel.TabIndex = 9
        TblSettxtFromLabel.Text = "From:"
        '
        'TblSettxtURLCreditLabel
        '
        TblSettxtURLCreditLabel.AutoSize = True
        TblSettxtURLCreditLabel.Location = New System.Drawing.Point(36, 280)
        TblSettxtURLCreditLabel.Name = "TblSettxtURLCreditLabel"
        TblSettxtURLCreditLabel.Size = New System.Drawing.Size(62, 13)
        TblSettxtURLCreditLabel.TabIndex = 16
        TblSettxtURLCreditLabel.Text = "Credit URL:"
        '
        'TblSetFilesLocLabel
        '
        TblSetFilesLocLabel.AutoSize = True
        TblSetFilesLocLabel.Location = New System.Drawing.Point(10, 12)
        TblSetFilesLocLabel.Name = "TblSetFilesLocLabel"
        TblSetFilesLocLabel.Size = New System.Drawing.Size(60, 13)
        TblSetFilesLocLabel.TabIndex = 27
        TblSetFilesLocLabel.Text = "Client Files:"
        '
        'TblSetCompMobLabel
        '
        TblSetCompMobLabel.AutoSize = True
        TblSetCompMobLabel.Location = New System.Drawing.Point(20, 228)
        TblSetCompMobLabel.Name = "TblSetCompMobLabel"
        TblSetCompMobLabel.Size = New System.Drawing.Size(41, 13)
        TblSetCompMobLabel.TabIndex = 32
        TblSetCompMobLabel.Text = "Mobile:"
        '
        'TblSetCompPostCodeLabel
        '
        Me.TblSetCompPostCodeLabel.AutoSize = True
        Me.TblSetCompPostCodeLabel.Location = New System.Drawing.Point(20, 152)
        Me.TblSetCompPostCodeLabel.Name = "TblSetCompPostCodeLabel"
        Me.TblSetCompPostCodeLabel.Size = New System.Drawing.Size(59, 13)
        Me.TblSetCompPostCodeLabel.TabIndex = 14
        Me.TblSetCompPostCodeLabel.Text = "Post Code:"
        '
        'TblSetCompTownLabel
        '
        Me.TblSetCompTownLabel.AutoSize = True
        Me.TblSetCompTownLabel.Location = New System.Drawing.Point(20, 114)
        Me.TblSetCompTownLabel.Name = "TblSetCompTownLabel"
        Me.TblSetCompTownLabel.Size = New System.Drawing.Size(37, 13)
        Me.TblSetCompTownLabel.TabIndex = 10
        Me.TblSetCompTownLabel.Text = "Town:"
        '
        'TblSetCompCountyLabel
        '
        Me.TblSetCompCountyLabel.AutoSize = True
        Me.TblSetCompCountyLabel.Location = New System.Drawing.Point(20, 133)
        Me.TblSetCompCountyLabel.Name = "TblSetCompCountyLabel"
        Me.TblSetCompCountyLabel.Size = New System.Drawing.Size(43, 13)
        Me.TblSetCompCountyLabel.TabIndex = 12
        Me.TblSetCompCountyLabel.Text = "County:"
        '
        'lblTaxRegistered
        '
        Me.lblTaxRegistered.AutoSize = True
        Me.lblTaxRegistered.Location = New System.Drawing.Point(329, 31)
        Me.lblTaxRegistered.Name = "lblTaxRegistered"
        Me.lblTaxRegistered.Size = New System.Drawing.Size(91, 13)
        Me.lblTaxRegistered.TabIndex = 22
        Me.lblTaxRegistered.Text = "VAT Registered?:"
        '
        'pnlButtons
        '
        Me.pnlButtons.Controls.Add(Me.btnCancel)
        Me.pnlButtons.Controls.Add(Me.btnSave)
        Me.pnlButtons.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlButtons.Location = New System.Drawing.Point(5, 427)
        Me.pnlButtons.Name = "pnlButtons"
        Me.pnlButtons.Size = New System.Drawing.Size(616, 44)
        Me.pnlButtons.TabIndex = 1
        '
        'btnCancel
        '
        Me.btnCancel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancel.Image = CType(resources.GetObject("btnCancel.Image"), System.Drawing.Image)
        Me.btnCancel.Location = New System.Drawing.Point(517, 6)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.btnCancel.Size = New System.Drawing.Size(83, 27)
        Me.btnCancel.TabIndex = 5
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'btnSave
        '
        Me.btnSave.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSave.Image = CType(resources.GetObject("btnSave.Image"), System.Drawing.Image)
        Me.btnSave.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnSave.Location = New System.Drawing.Point(420, 6)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.btnSave.Size = New System.Drawing.Size(91, 27)
        Me.btnSave.TabIndex = 4
        Me.btnSave.Text = "Save"
        Me.btnSave.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnSave.UseVisualStyleBackColor = True
        '
        'tabSettings
        '
        Me.tabSettings.Controls.Add(Me.pgeDetails)
        Me.tabSettings.Controls.Add(Me.pgeLogo)
        Me.tabSettings.Controls.Add(Me.pgeGeneral)
        Me.tabSettings.Controls.Add(Me.pgeInvoices)
        Me.tabSettings.Controls.Add(Me.pgeInvoiceEmail)
        Me.tabSettings.Controls.Add(Me.pgeQuotes)
        Me.tabSettings.Controls.Add(Me.pgeQuoteEmail)
        Me.tabSettings.Controls.Add(Me.pgeUsers)
        Me.tabSettings.Controls.Add(Me.pgeImport)
        Me.tabSettings.Controls.Add(Me.pgeBackup)
        Me.tabSettings.Controls.Add(Me.pgeBulkEmail)
        Me.tabSettings.Controls.Add(Me.pgeRegion)
        Me.tabSettings.Controls.Add(Me.pgeCalendar)
        Me.tabSettings.Controls.Add(Me.pgeQuoteMaster)
        Me.tabSettings.Controls.Add(Me.pgeTexting)
        Me.tabSettings.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tabSettings.Location = New System.Drawing.Point(5, 5)
        Me.tabSettings.Multiline = True
        Me.tabSettings.Name = "tabSettings"
        Me.tabSettings.SelectedIndex = 0
        Me.tabSettings.Size = New System.Drawing.Size(616, 422)
        Me.tabSettings.TabIndex = 3
        '
        'pgeDetails
        '
        Me.pgeDetails.AutoScroll = True
        Me.pgeDetails.Controls.Add(Me.GroupBox1)
        Me.pgeDetails.Location = New System.Drawing.Point(4, 40)
        Me.pgeDetails.Name = "pgeDetails"
        Me.pgeDetails.Size = New System.Drawing.Size(608, 378)
        Me.pgeDetails.TabIndex = 2
        Me.pgeDetails.Text = "Your Details"
        Me.pgeDetails.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(TblSetCompMobLabel)
        Me.GroupBox1.Controls.Add(Me.TblSetCompMobTextBox)
        Me.GroupBox1.Controls.Add(Me.pnlFilesLocation)
        Me.GroupBox1.Controls.Add(TblSetTaxValueLabel)
        Me.GroupBox1.Controls.Add(Me.TblSetTaxValueTextBox)
        Me.GroupBox1.Controls.Add(TblSetCompNumLabel)
        Me.GroupBox1.Controls.Add(Me.TblSetCompNumTextBox)
        Me.GroupBox1.Controls.Add(TblSetCompVATNumLabel)
        Me.GroupBox1.Controls.Add(Me.TblSetCompVATNumTextBox)
        Me.GroupBox1.Controls.Add(Me.TblSetVATCheckBox)
        Me.GroupBox1.Controls.Add(Me.lblTaxRegistered)
        Me.GroupBox1.Controls.Add(Me.TblSetCompNameTextBox)
        Me.GroupBox1.Controls.Add(Me.TblSetCompEmailTextBox)
        Me.GroupBox1.Controls.Add(TblSetCompEmailLabel)
        Me.GroupBox1.Controls.Add(TblSetCompNameLabel)
        Me.GroupBox1.Controls.Add(Me.TblSetCompFaxTextBox)
        Me.GroupBox1.Controls.Add(TblSetCompFaxLabel)
        Me.GroupBox1.Controls.Add(TblSetCompAdd1Label)
        Me.GroupBox1.Controls.Add(Me.TblSetCompTelTextBox)
        Me.GroupBox1.Controls.Add(Me.TblSetCompAdd1TextBox)
        Me.GroupBox1.Controls.Add(TblSetCompTelLabel)
        Me.GroupBox1.Controls.Add(Me.TblSetCompAdd2TextBox)
        Me.GroupBox1.Controls.Add(Me.TblSetCompPostCodeTextBox)
        Me.GroupBox1.Controls.Add(Me.TblSetCompAdd3TextBox)
        Me.GroupBox1.Controls.Add(Me.TblSetCompPostCodeLabel)
        Me.GroupBox1.Controls.Add(Me.TblSetCompTownLabel)
        Me.GroupBox1.Controls.Add(Me.TblSetCompCountyTextBox)
        Me.GroupBox1.Controls.Add(Me.TblSetCompTownTextBox)
        Me.GroupBox1.Controls.Add(Me.TblSetCompCountyLabel)
        Me.GroupBox1.Controls.Add(Me.TblSetAddSummaryTextBox)
        Me.GroupBox1.Location = New System.Drawing.Point(14, 16)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(588, 350)
        Me.GroupBox1.TabIndex = 23
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Your Business Details"
        '
        'TblSetCompMobTextBox
        '
        Me.TblSetCompMobTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblSettingsBindingSource, "tblSetCompMob", True))
        Me.TblSetCompMobTextBox.Location = New System.Drawing.Point(131, 225)
        Me.TblSetCompMobTextBox.Name = "TblSetCompMobTextBox"
        Me.TblSetCompMobTextBox.Size = New System.Drawing.Size(186, 20)
        Me.TblSetCompMobTextBox.TabIndex = 33
        '
        'TblSettingsBindingSource
        '
        Me.TblSettingsBindingSource.DataMember = "tblSettings"
        Me.TblSettingsBindingSource.DataSource = Me.CleanersmateDataSet
        '
        'CleanersmateDataSet
        '
        Me.CleanersmateDataSet.DataSetName = "cleanersmateDataSet"
        Me.CleanersmateDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'pnlFilesLocation
        '
        Me.pnlFilesLocation.Controls.Add(Me.btnClientFilesBrowse)
        Me.pnlFilesLocation.Controls.Add(Me.TblSetFilesLocTextBox)
        Me.pnlFilesLocation.Controls.Add(Me.grpClientFilesLocation)
        Me.pnlFilesLocation.Controls.Add(TblSetFilesLocLabel)
        Me.pnlFilesLocation.Location = New System.Drawing.Point(10, 274)
        Me.pnlFilesLocation.Name = "pnlFilesLocation"
        Me.pnlFilesLocation.Size = New System.Drawing.Size(571, 68)
        Me.pnlFilesLocation.TabIndex = 32
        '
        'btnClientFilesBrowse
        '
        Me.btnClientFilesBrowse.Image = CType(resources.GetObject("btnClientFilesBrowse.Image"), System.Drawing.Image)
        Me.btnClientFilesBrowse.Location = New System.Drawing.Point(512, 32)
        Me.btnClientFilesBrowse.Name = "btnClientFilesBrowse"
        Me.btnClientFilesBrowse.Size = New System.Drawing.Size(29, 23)
        Me.btnClientFilesBrowse.TabIndex = 31
        Me.btnClientFilesBrowse.Text = " "
        Me.btnClientFilesBrowse.UseVisualStyleBackColor = True
        '
        'TblSetFilesLocTextBox
        '
        Me.TblSetFilesLocTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblSettingsBindingSource, "tblSetFilesLoc", True))
        Me.TblSetFilesLocTextBox.Location = New System.Drawing.Point(204, 34)
        Me.TblSetFilesLocTextBox.Name = "TblSetFilesLocTextBox"
        Me.TblSetFilesLocTextBox.Size = New System.Drawing.Size(302, 20)
        Me.TblSetFilesLocTextBox.TabIndex = 30
        '
        'grpClientFilesLocation
        '
        Me.grpClientFilesLocation.Location = New System.Drawing.Point(121, 2)
        Me.grpClientFilesLocation.Name = "grpClientFilesLocation"
        Me.grpClientFilesLocation.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(0, Short), "My Documents"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(1, Short), "Other:")})
        Me.grpClientFilesLocation.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grpClientFilesLocation.Size = New System.Drawing.Size(445, 61)
        ToolTipTitleItem2.Text = "Client Files Location"
        ToolTipItem2.LeftIndent = 6
        ToolTipItem2.Text = resources.GetString("ToolTipItem2.Text")
        SuperToolTip2.Items.Add(ToolTipTitleItem2)
        SuperToolTip2.Items.Add(ToolTipItem2)
        Me.grpClientFilesLocation.SuperTip = SuperToolTip2
        Me.grpClientFilesLocation.TabIndex = 29
        '
        'TblSetTaxValueTextBox
        '
        Me.TblSetTaxValueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblSettingsBindingSource, "tblSetTaxValue", True))
        Me.TblSetTaxValueTextBox.Location = New System.Drawing.Point(451, 54)
        Me.TblSetTaxValueTextBox.Name = "TblSetTaxValueTextBox"
        Me.TblSetTaxValueTextBox.Size = New System.Drawing.Size(65, 20)
        Me.TblSetTaxValueTextBox.TabIndex = 27
        '
        'TblSetCompNumTextBox
        '
        Me.TblSetCompNumTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblSettingsBindingSource, "tblSetCompNum", True))
        Me.TblSetCompNumTextBox.Location = New System.Drawing.Point(451, 106)
        Me.TblSetCompNumTextBox.Name = "TblSetCompNumTextBox"
        Me.TblSetCompNumTextBox.Size = New System.Drawing.Size(100, 20)
        Me.TblSetCompNumTextBox.TabIndex = 25
        Me.TblSetCompNumTextBox.Visible = False
        '
        'TblSetCompVATNumTextBox
        '
        Me.TblSetCompVATNumTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblSettingsBindingSource, "tblSetCompVATNum", True))
        Me.TblSetCompVATNumTextBox.Location = New System.Drawing.Point(451, 80)
        Me.TblSetCompVATNumTextBox.Name = "TblSetCompVATNumTextBox"
        Me.TblSetCompVATNumTextBox.Size = New System.Drawing.Size(100, 20)
        Me.TblSetCompVATNumTextBox.TabIndex = 24
        Me.TblSetCompVATNumTextBox.Visible = False
        '
        'TblSetVATCheckBox
        '
        Me.TblSetVATCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.TblSettingsBindingSource, "tblSetVAT", True))
        Me.TblSetVATCheckBox.Location = New System.Drawing.Point(451, 26)
        Me.TblSetVATCheckBox.Name = "TblSetVATCheckBox"
        Me.TblSetVATCheckBox.Size = New System.Drawing.Size(104, 24)
        Me.TblSetVATCheckBox.TabIndex = 23
        '
        'TblSetCompNameTextBox
        '
        Me.TblSetCompNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblSettingsBindingSource, "tblSetCompName", True))
        Me.TblSetCompNameTextBox.Location = New System.Drawing.Point(131, 28)
        Me.TblSetCompNameTextBox.Name = "TblSetCompNameTextBox"
        Me.TblSetCompNameTextBox.Size = New System.Drawing.Size(186, 20)
        Me.TblSetCompNameTextBox.TabIndex = 3
        '
        'TblSetCompEmailTextBox
        '
        Me.TblSetCompEmailTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblSettingsBindingSource, "tblSetCompEmail", True))
        Me.TblSetCompEmailTextBox.Location = New System.Drawing.Point(131, 250)
        Me.TblSetCompEmailTextBox.Name = "TblSetCompEmailTextBox"
        Me.TblSetCompEmailTextBox.Size = New System.Drawing.Size(186, 20)
        Me.TblSetCompEmailTextBox.TabIndex = 21
        '
        'TblSetCompFaxTextBox
        '
        Me.TblSetCompFaxTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblSettingsBindingSource, "tblSetCompFax", True))
        Me.TblSetCompFaxTextBox.Location = New System.Drawing.Point(131, 200)
        Me.TblSetCompFaxTextBox.Name = "TblSetCompFaxTextBox"
        Me.TblSetCompFaxTextBox.Size = New System.Drawing.Size(186, 20)
        Me.TblSetCompFaxTextBox.TabIndex = 19
        '
        'TblSetCompTelTextBox
        '
        Me.TblSetCompTelTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblSettingsBindingSource, "tblSetCompTel", True))
        Me.TblSetCompTelTextBox.Location = New System.Drawing.Point(131, 175)
        Me.TblSetCompTelTextBox.Name = "TblSetCompTelTextBox"
        Me.TblSetCompTelTextBox.Size = New System.Drawing.Size(186, 20)
        Me.TblSetCompTelTextBox.TabIndex = 17
        '
        'TblSetCompAdd1TextBox
        '
        Me.TblSetCompAdd1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblSettingsBindingSource, "tblSetCompAdd1", True))
        Me.TblSetCompAdd1TextBox.Location = New System.Drawing.Point(131, 54)
        Me.TblSetCompAdd1TextBox.Name = "TblSetCompAdd1TextBox"
        Me.TblSetCompAdd1TextBox.Size = New System.Drawing.Size(186, 20)
        Me.TblSetCompAdd1TextBox.TabIndex = 5
        '
        'TblSetCompAdd2TextBox
        '
        Me.TblSetCompAdd2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblSettingsBindingSource, "tblSetCompAdd2", True))
        Me.TblSetCompAdd2TextBox.Location = New System.Drawing.Point(131, 73)
        Me.TblSetCompAdd2TextBox.Name = "TblSetCompAdd2TextBox"
        Me.TblSetCompAdd2TextBox.Size = New System.Drawing.Size(186, 20)
        Me.TblSetCompAdd2TextBox.TabIndex = 7
        '
        'TblSetCompPostCodeTextBox
        '
        Me.TblSetCompPostCodeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblSettingsBindingSource, "tblSetCompPostCode", True))
        Me.TblSetCompPostCodeTextBox.Location = New System.Drawing.Point(131, 149)
        Me.TblSetCompPostCodeTextBox.Name = "TblSetCompPostCodeTextBox"
        Me.TblSetCompPostCodeTextBox.Size = New System.Drawing.Size(186, 20)
        Me.TblSetCompPostCodeTextBox.TabIndex = 15
        '
        'TblSetCompAdd3TextBox
        '
        Me.TblSetCompAdd3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblSettingsBindingSource, "tblSetCompAdd3", True))
        Me.TblSetCompAdd3TextBox.Location = New System.Drawing.Point(131, 92)
        Me.TblSetCompAdd3TextBox.Name = "TblSetCompAdd3TextBox"
        Me.TblSetCompAdd3TextBox.Size = New System.Drawing.Size(186, 20)
        Me.TblSetCompAdd3TextBox.TabIndex = 9
        '
        'TblSetCompCountyTextBox
        '
        Me.TblSetCompCountyTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblSettingsBindingSource, "tblSetCompCounty", True))
        Me.TblSetCompCountyTextBox.Location = New System.Drawing.Point(131, 130)
        Me.TblSetCompCountyTextBox.Name = "TblSetCompCountyTextBox"
        Me.TblSetCompCountyTextBox.Size = New System.Drawing.Size(186, 20)
        Me.TblSetCompCountyTextBox.TabIndex = 13
        '
        'TblSetCompTownTextBox
        '
        Me.TblSetCompTownTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblSettingsBindingSource, "tblSetCompTown", True))
        Me.TblSetCompTownTextBox.Location = New System.Drawing.Point(131, 111)
        Me.TblSetCompTownTextBox.Name = "TblSetCompTownTextBox"
        Me.TblSetCompTownTextBox.Size = New System.Drawing.Size(186, 20)
        Me.TblSetCompTownTextBox.TabIndex = 11
        '
        'TblSetAddSummaryTextBox
        '
        Me.TblSetAddSummaryTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblSettingsBindingSource, "tblSetAddSummary", True))
        Me.TblSetAddSummaryTextBox.Location = New System.Drawing.Point(149, 112)
        Me.TblSetAddSummaryTextBox.Multiline = True
        Me.TblSetAddSummaryTextBox.Name = "TblSetAddSummaryTextBox"
        Me.TblSetAddSummaryTextBox.Size = New System.Drawing.Size(127, 19)
        Me.TblSetAddSummaryTextBox.TabIndex = 26
        '
        'pgeLogo
        '
        Me.pgeLogo.Controls.Add(Me.GroupBox2)
        Me.pgeLogo.Location = New System.Drawing.Point(4, 40)
        Me.pgeLogo.Name = "pgeLogo"
        Me.pgeLogo.Padding = New System.Windows.Forms.Padding(3)
        Me.pgeLogo.Size = New System.Drawing.Size(608, 378)
        Me.pgeLogo.TabIndex = 3
        Me.pgeLogo.Text = "Logo"
        Me.pgeLogo.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.btnUploadInvlogo)
        Me.GroupBox2.Controls.Add(Me.Label27)
        Me.GroupBox2.Controls.Add(TblSetInvImagelbl)
        Me.GroupBox2.Controls.Add(Me.TblSetInvLogoPictureBox)
        Me.GroupBox2.Controls.Add(Me.btnUpload)
        Me.GroupBox2.Controls.Add(TblSetLogoLabel)
        Me.GroupBox2.Controls.Add(Me.TblSetLogoPictureBox)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Location = New System.Drawing.Point(14, 16)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(580, 316)
        Me.GroupBox2.TabIndex = 24
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Your Logo"
        '
        'btnUploadInvlogo
        '
        Me.btnUploadInvlogo.Location = New System.Drawing.Point(499, 89)
        Me.btnUploadInvlogo.Name = "btnUploadInvlogo"
        Me.btnUploadInvlogo.Size = New System.Drawing.Size(75, 23)
        Me.btnUploadInvlogo.TabIndex = 7
        Me.btnUploadInvlogo.Text = "Upload"
        Me.btnUploadInvlogo.UseVisualStyleBackColor = True
        '
        'Label27
        '
        Me.Label27.Location = New System.Drawing.Point(298, 22)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(264, 64)
        Me.Label27.TabIndex = 6
        Me.Label27.Text = "You can upload an image that can be optionally shown on your Invoices/Quotes." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "The Maximu" & _
        "m size of this image should be 630 pixles wide and 365 pixels high."
        '
        'TblSetInvLogoPictureBox
        '
        Me.TblSetInvLogoPictureBox.DataBindings.Add(New System.Windows.Forms.Binding("Image", Me.TblSettingsBindingSource, "tblSetInvlogo", True))
        Me.TblSetInvLogoPictureBox.Location = New System.Drawing.Point(301, 118)
        Me.TblSetInvLogoPictureBox.Name = "TblSetInvLogoPictureBox"
        Me.TblSetInvLogoPictureBox.Size = New System.Drawing.Size(273, 192)
        Me.TblSetInvLogoPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.TblSetInvLogoPictureBox.TabIndex = 4
        Me.TblSetInvLogoPictureBox.TabStop = False
        '
        'btnUpload
        '
        Me.btnUpload.Location = New System.Drawing.Point(204, 89)
        Me.btnUpload.Name = "btnUpload"
        Me.btnUpload.Size = New System.Drawing.Size(75, 23)
        Me.btnUpload.TabIndex = 3
        Me.btnUpload.Text = "Upload"
        Me.btnUpload.UseVisualStyleBackColor = True
        '
        'TblSetLogoPictureBox
        '
        Me.TblSetLogoPictureBox.DataBindings.Add(New System.Windows.Forms.Binding("Image", Me.TblSettingsBindingSource, "tblSetLogo", True))
        Me.TblSetLogoPictureBox.Location = New System.Drawing.Point(6, 118)
        Me.TblSetLogoPictureBox.Name = "TblSetLogoPictureBox"
        Me.TblSetLogoPictureBox.Size = New System.Drawing.Size(273, 192)
        Me.TblSetLogoPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.TblSetLogoPictureBox.TabIndex = 2
        Me.TblSetLogoPictureBox.TabStop = False
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(15, 22)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(264, 64)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "You can upload a logo that will be shown on the main screen of this software." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "The Maximum size of " & _
        "this image should be 775 pixles wide and 420 pixels high."
        '
        'pgeGeneral
        '
        Me.pgeGeneral.AutoScroll = True
        Me.pgeGeneral.Controls.Add(Me.GroupBox10)
        Me.pgeGeneral.Controls.Add(Me.GroupBox7)
        Me.pgeGeneral.Controls.Add(Me.GroupBox6)
        Me.pgeGeneral.Controls.Add(Me.grpGeneral)
        Me.pgeGeneral.Location = New System.Drawing.Point(4, 40)
        Me.pgeGeneral.Name = "pgeGeneral"
        Me.pgeGeneral.Padding = New System.Windows.Forms.Padding(3)
        Me.pgeGeneral.Size = New System.Drawing.Size(608, 378)
        Me.pgeGeneral.TabIndex = 0
        Me.pgeGeneral.Text = "General"
        Me.pgeGeneral.UseVisualStyleBackColor = True
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.TblSetOECheckBox)
        Me.GroupBox10.Controls.Add(Me.Label26)
        Me.GroupBox10.Location = New System.Drawing.Point(14, 247)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(582, 79)
        Me.GroupBox10.TabIndex = 27
        Me.GroupBox10.TabStop = False
        '
        'TblSetOECheckBox
        '
        Me.TblSetOECheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.TblSettingsBindingSource, "tblSetOE", True))
        Me.TblSetOECheckBox.Location = New System.Drawing.Point(441, 29)
        Me.TblSetOECheckBox.Name = "TblSetOECheckBox"
        Me.TblSetOECheckBox.Size = New System.Drawing.Size(104, 24)
        Me.TblSetOECheckBox.TabIndex = 3
        '
        'Label26
        '
        Me.Label26.Location = New System.Drawing.Point(15, 25)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(420, 34)
        Me.Label26.TabIndex = 2
        Me.Label26.Text = "Tick this box if you are using Outlook Express and you are receving errors when e" & _
        "mailing from the clients screen."
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.Label19)
        Me.GroupBox7.Controls.Add(Me.btnLicense)
        Me.GroupBox7.Location = New System.Drawing.Point(14, 170)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(582, 71)
        Me.GroupBox7.TabIndex = 26
        Me.GroupBox7.TabStop = False
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(15, 25)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(420, 34)
        Me.Label19.TabIndex = 2
        Me.Label19.Text = "View or Add license information."
        '
        'btnLicense
        '
        Me.btnLicense.Location = New System.Drawing.Point(441, 25)
        Me.btnLicense.Name = "btnLicense"
        Me.btnLicense.Size = New System.Drawing.Size(109, 23)
        Me.btnLicense.TabIndex = 0
        Me.btnLicense.Text = "View/Add License"
        Me.btnLicense.UseVisualStyleBackColor = True
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.Label18)
        Me.GroupBox6.Controls.Add(Me.btnAbout)
        Me.GroupBox6.Location = New System.Drawing.Point(14, 93)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(582, 71)
        Me.GroupBox6.TabIndex = 25
        Me.GroupBox6.TabStop = False
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(15, 25)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(420, 34)
        Me.Label18.TabIndex = 2
        Me.Label18.Text = "View Information about this software."
        '
        'btnAbout
        '
        Me.btnAbout.Location = New System.Drawing.Point(441, 25)
        Me.btnAbout.Name = "btnAbout"
        Me.btnAbout.Size = New System.Drawing.Size(109, 23)
        Me.btnAbout.TabIndex = 0
        Me.btnAbout.Text = "About"
        Me.btnAbout.UseVisualStyleBackColor = True
        '
        'grpGeneral
        '
        Me.grpGeneral.Controls.Add(Me.lblPickList)
        Me.grpGeneral.Controls.Add(Me.btnPickLists)
        Me.grpGeneral.Location = New System.Drawing.Point(14, 16)
        Me.grpGeneral.Name = "grpGeneral"
        Me.grpGeneral.Size = New System.Drawing.Size(582, 71)
        Me.grpGeneral.TabIndex = 24
        Me.grpGeneral.TabStop = False
        '
        'lblPickList
        '
        Me.lblPickList.Location = New System.Drawing.Point(15, 25)
        Me.lblPickList.Name = "lblPickList"
        Me.lblPickList.Size = New System.Drawing.Size(420, 34)
        Me.lblPickList.TabIndex = 1
        Me.lblPickList.Text = "You can change any of the items seen in drop-down lists throughout this system." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "You can add, edit," & _
        " delete or re-order items by clicking the 'Picklist Manager' button."
        '
        'btnPickLists
        '
        Me.btnPickLists.Location = New System.Drawing.Point(441, 25)
        Me.btnPickLists.Name = "btnPickLists"
        Me.btnPickLists.Size = New System.Drawing.Size(109, 23)
        Me.btnPickLists.TabIndex = 0
        Me.btnPickLists.Text = "Picklist Manager"
        Me.btnPickLists.UseVisualStyleBackColor = True
        '
        'pgeInvoices
        '
        Me.pgeInvoices.AutoScroll = True
        Me.pgeInvoices.Controls.Add(Me.grpInvoiceAmt)
        Me.pgeInvoices.Controls.Add(Me.grpInvSettings)
        Me.pgeInvoices.Controls.Add(Me.grpInvoice1)
        Me.pgeInvoices.Location = New System.Drawing.Point(4, 40)
        Me.pgeInvoices.Name = "pgeInvoices"
        Me.pgeInvoices.Padding = New System.Windows.Forms.Padding(3)
        Me.pgeInvoices.Size = New System.Drawing.Size(608, 378)
        Me.pgeInvoices.TabIndex = 1
        Me.pgeInvoices.Text = "Invoices"
        Me.pgeInvoices.UseVisualStyleBackColor = True
        '
        'grpInvoiceAmt
        '
        Me.grpInvoiceAmt.Controls.Add(TblSetInvShowZeroLabel)
        Me.grpInvoiceAmt.Controls.Add(Me.TblSetInvShowZeroCheckBox)
        Me.grpInvoiceAmt.Location = New System.Drawing.Point(14, 318)
        Me.grpInvoiceAmt.Name = "grpInvoiceAmt"
        Me.grpInvoiceAmt.Size = New System.Drawing.Size(579, 44)
        Me.grpInvoiceAmt.TabIndex = 5
        Me.grpInvoiceAmt.TabStop = False
        Me.grpInvoiceAmt.Text = "Invoice Amount Display"
        '
        'TblSetInvShowZeroCheckBox
        '
        Me.TblSetInvShowZeroCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.TblSettingsBindingSource, "tblSetInvShowZero", True))
        Me.TblSetInvShowZeroCheckBox.Location = New System.Drawing.Point(304, 14)
        Me.TblSetInvShowZeroCheckBox.Name = "TblSetInvShowZeroCheckBox"
        Me.TblSetInvShowZeroCheckBox.Size = New System.Drawing.Size(104, 24)
        Me.TblSetInvShowZeroCheckBox.TabIndex = 1
        '
        'grpInvSettings
        '
        Me.grpInvSettings.Controls.Add(Me.Label1)
        Me.grpInvSettings.Controls.Add(Me.tblSetInvNotesText)
        Me.grpInvSettings.Controls.Add(Me.lblFooterText)
        Me.grpInvSettings.Controls.Add(Me.tblSetInvFooterText)
        Me.grpInvSettings.Location = New System.Drawing.Point(14, 132)
        Me.grpInvSettings.Name = "grpInvSettings"
        Me.grpInvSettings.Size = New System.Drawing.Size(579, 180)
        Me.grpInvSettings.TabIndex = 4
        Me.grpInvSettings.TabStop = False
        Me.grpInvSettings.Text = "Invoice Settings"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(287, 22)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(271, 26)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "Invoice Footer: (2 lines only)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Text to appear in the footer of all printed inv" & _
        "oices."
        '
        'tblSetInvNotesText
        '
        Me.tblSetInvNotesText.AcceptsReturn = True
        Me.tblSetInvNotesText.AcceptsTab = True
        Me.tblSetInvNotesText.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblSettingsBindingSource, "tblInvNotes", True))
        Me.tblSetInvNotesText.Location = New System.Drawing.Point(20, 51)
        Me.tblSetInvNotesText.Multiline = True
        Me.tblSetInvNotesText.Name = "tblSetInvNotesText"
        Me.tblSetInvNotesText.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.tblSetInvNotesText.Size = New System.Drawing.Size(268, 110)
        Me.tblSetInvNotesText.TabIndex = 6
        '
        'lblFooterText
        '
        Me.lblFooterText.Location = New System.Drawing.Point(17, 22)
        Me.lblFooterText.Name = "lblFooterText"
        Me.lblFooterText.Size = New System.Drawing.Size(271, 26)
        Me.lblFooterText.TabIndex = 5
        Me.lblFooterText.Text = "Notes Text:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Text to appear on the bottom left of all printed Invoices."
        '
        'tblSetInvFooterText
        '
        Me.tblSetInvFooterText.AcceptsReturn = True
        Me.tblSetInvFooterText.AcceptsTab = True
        Me.tblSetInvFooterText.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblSettingsBindingSource, "tblSetInvFooter", True))
        Me.tblSetInvFooterText.Location = New System.Drawing.Point(294, 51)
        Me.tblSetInvFooterText.Multiline = True
        Me.tblSetInvFooterText.Name = "tblSetInvFooterText"
        Me.tblSetInvFooterText.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.tblSetInvFooterText.Size = New System.Drawing.Size(268, 110)
        Me.tblSetInvFooterText.TabIndex = 4
        '
        'grpInvoice1
        '
        Me.grpInvoice1.Controls.Add(Me.TblSetInvPrefixTextBox)
        Me.grpInvoice1.Controls.Add(Me.lblInvPrefix)
        Me.grpInvoice1.Controls.Add(Me.TblSetInvStartNumNumericUpDown)
        Me.grpInvoice1.Controls.Add(Me.lblInvNumb)
        Me.grpInvoice1.Location = New System.Drawing.Point(14, 16)
        Me.grpInvoice1.Name = "grpInvoice1"
        Me.grpInvoice1.Size = New System.Drawing.Size(579, 110)
        Me.grpInvoice1.TabIndex = 0
        Me.grpInvoice1.TabStop = False
        Me.grpInvoice1.Text = "Invoice Numbering"
        '
        'TblSetInvPrefixTextBox
        '
        Me.TblSetInvPrefixTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblSettingsBindingSource, "tblSetInvPrefix", True))
        Me.TblSetInvPrefixTextBox.Location = New System.Drawing.Point(342, 69)
        Me.TblSetInvPrefixTextBox.Name = "TblSetInvPrefixTextBox"
        Me.TblSetInvPrefixTextBox.Size = New System.Drawing.Size(80, 20)
        Me.TblSetInvPrefixTextBox.TabIndex = 4
        Me.TblSetInvPrefixTextBox.Text = "Inv"
        '
        'lblInvPrefix
        '
        Me.lblInvPrefix.Location = New System.Drawing.Point(13, 61)
        Me.lblInvPrefix.Name = "lblInvPrefix"
        Me.lblInvPrefix.Size = New System.Drawing.Size(310, 28)
        Me.lblInvPrefix.TabIndex = 3
        Me.lblInvPrefix.Text = "You can add a prefix to your Invoice Number" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(for display on printed Invoices)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'TblSetInvStartNumNumericUpDown
        '
        Me.TblSetInvStartNumNumericUpDown.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TblSettingsBindingSource, "tblSetInvStartNum", True))
        Me.TblSetInvStartNumNumericUpDown.Location = New System.Drawing.Point(342, 25)
        Me.TblSetInvStartNumNumericUpDown.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.TblSetInvStartNumNumericUpDown.Name = "TblSetInvStartNumNumericUpDown"
        Me.TblSetInvStartNumNumericUpDown.Size = New System.Drawing.Size(80, 20)
        Me.TblSetInvStartNumNumericUpDown.TabIndex = 2
        '
        'lblInvNumb
        '
        Me.lblInvNumb.AutoSize = True
        Me.lblInvNumb.Location = New System.Drawing.Point(13, 19)
        Me.lblInvNumb.Name = "lblInvNumb"
        Me.lblInvNumb.Size = New System.Drawing.Size(315, 26)
        Me.lblInvNumb.TabIndex = 0
        Me.lblInvNumb.Text = "Set the number you wish your Invoices to start from" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(If you do not want your Invoices to start" & _
        " at 1, enter a value here:)"
        '
        'pgeInvoiceEmail
        '
        Me.pgeInvoiceEmail.AutoScroll = True
        Me.pgeInvoiceEmail.Controls.Add(Me.btnClientLast)
        Me.pgeInvoiceEmail.Controls.Add(Me.btnClientFirst)
        Me.pgeInvoiceEmail.Controls.Add(Me.btnCurrentUserPosition)
        Me.pgeInvoiceEmail.Controls.Add(Me.btnCurrentUser)
        Me.pgeInvoiceEmail.Controls.Add(Me.btnCompanyName)
        Me.pgeInvoiceEmail.Controls.Add(Me.btnClientName)
        Me.pgeInvoiceEmail.Controls.Add(Me.btnInvoiceNum)
        Me.pgeInvoiceEmail.Controls.Add(Me.lblInvEmail)
        Me.pgeInvoiceEmail.Controls.Add(TblSetInvEmailBodyLabel)
        Me.pgeInvoiceEmail.Controls.Add(Me.TblSetInvEmailBodyTextBox)
        Me.pgeInvoiceEmail.Controls.Add(TblSetInvEmailSubjectLabel)
        Me.pgeInvoiceEmail.Controls.Add(Me.TblSetInvEmailSubjectTextBox)
        Me.pgeInvoiceEmail.Location = New System.Drawing.Point(4, 40)
        Me.pgeInvoiceEmail.Name = "pgeInvoiceEmail"
        Me.pgeInvoiceEmail.Padding = New System.Windows.Forms.Padding(3)
        Me.pgeInvoiceEmail.Size = New System.Drawing.Size(608, 378)
        Me.pgeInvoiceEmail.TabIndex = 5
        Me.pgeInvoiceEmail.Text = "Invoice Email"
        Me.pgeInvoiceEmail.UseVisualStyleBackColor = True
        '
        'btnClientLast
        '
        Me.btnClientLast.Location = New System.Drawing.Point(268, 328)
        Me.btnClientLast.Name = "btnClientLast"
        Me.btnClientLast.Size = New System.Drawing.Size(110, 23)
        Me.btnClientLast.TabIndex = 11
        Me.btnClientLast.Text = "Client Last Name"
        Me.btnClientLast.UseVisualStyleBackColor = True
        '
        'btnClientFirst
        '
        Me.btnClientFirst.Location = New System.Drawing.Point(155, 328)
        Me.btnClientFirst.Name = "btnClientFirst"
        Me.btnClientFirst.Size = New System.Drawing.Size(108, 23)
        Me.btnClientFirst.TabIndex = 10
        Me.btnClientFirst.Text = "Client First Name"
        Me.btnClientFirst.UseVisualStyleBackColor = True
        '
        'btnCurrentUserPosition
        '
        Me.btnCurrentUserPosition.AutoSize = True
        Me.btnCurrentUserPosition.Location = New System.Drawing.Point(415, 299)
        Me.btnCurrentUserPosition.Name = "btnCurrentUserPosition"
        Me.btnCurrentUserPosition.Size = New System.Drawing.Size(116, 23)
        Me.btnCurrentUserPosition.TabIndex = 9
        Me.btnCurrentUserPosition.Text = "Current User Position"
        Me.btnCurrentUserPosition.UseVisualStyleBackColor = True
        '
        'btnCurrentUser
        '
        Me.btnCurrentUser.Location = New System.Drawing.Point(334, 299)
        Me.btnCurrentUser.Name = "btnCurrentUser"
        Me.btnCurrentUser.Size = New System.Drawing.Size(75, 23)
        Me.btnCurrentUser.TabIndex = 8
        Me.btnCurrentUser.Text = "Current User"
        Me.btnCurrentUser.UseVisualStyleBackColor = True
        '
        'btnCompanyName
        '
        Me.btnCompanyName.AutoSize = True
        Me.btnCompanyName.Location = New System.Drawing.Point(236, 299)
        Me.btnCompanyName.Name = "btnCompanyName"
        Me.btnCompanyName.Size = New System.Drawing.Size(92, 23)
        Me.btnCompanyName.TabIndex = 7
        Me.btnCompanyName.Text = "Business Name"
        Me.btnCompanyName.UseVisualStyleBackColor = True
        '
        'btnClientName
        '
        Me.btnClientName.Location = New System.Drawing.Point(155, 299)
        Me.btnClientName.Name = "btnClientName"
        Me.btnClientName.Size = New System.Drawing.Size(75, 23)
        Me.btnClientName.TabIndex = 6
        Me.btnClientName.Text = "Client Name"
        Me.btnClientName.UseVisualStyleBackColor = True
        '
        'btnInvoiceNum
        '
        Me.btnInvoiceNum.AutoSize = True
        Me.btnInvoiceNum.Location = New System.Drawing.Point(57, 299)
        Me.btnInvoiceNum.Name = "btnInvoiceNum"
        Me.btnInvoiceNum.Size = New System.Drawing.Size(92, 23)
        Me.btnInvoiceNum.TabIndex = 5
        Me.btnInvoiceNum.Text = "Invoice Number"
        Me.btnInvoiceNum.UseVisualStyleBackColor = True
        '
        'lblInvEmail
        '
        Me.lblInvEmail.AutoSize = True
        Me.lblInvEmail.Location = New System.Drawing.Point(6, 13)
        Me.lblInvEmail.Name = "lblInvEmail"
        Me.lblInvEmail.Size = New System.Drawing.Size(304, 26)
        Me.lblInvEmail.TabIndex = 4
        Me.lblInvEmail.Text = "Enter the default values when sending an Invoice by email." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "You can insert values from this syste" & _
        "m using the buttons below."
        '
        'TblSetInvEmailBodyTextBox
        '
        Me.TblSetInvEmailBodyTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblSettingsBindingSource, "tblSetInvEmailBody", True))
        Me.TblSetInvEmailBodyTextBox.Location = New System.Drawing.Point(58, 87)
        Me.TblSetInvEmailBodyTextBox.Multiline = True
        Me.TblSetInvEmailBodyTextBox.Name = "TblSetInvEmailBodyTextBox"
        Me.TblSetInvEmailBodyTextBox.Size = New System.Drawing.Size(538, 195)
        Me.TblSetInvEmailBodyTextBox.TabIndex = 3
        '
        'TblSetInvEmailSubjectTextBox
        '
        Me.TblSetInvEmailSubjectTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblSettingsBindingSource, "tblSetInvEmailSubject", True))
        Me.TblSetInvEmailSubjectTextBox.Location = New System.Drawing.Point(58, 54)
        Me.TblSetInvEmailSubjectTextBox.Name = "TblSetInvEmailSubjectTextBox"
        Me.TblSetInvEmailSubjectTextBox.Size = New System.Drawing.Size(538, 20)
        Me.TblSetInvEmailSubjectTextBox.TabIndex = 1
        '
        'pgeQuotes
        '
        Me.pgeQuotes.Controls.Add(Me.GroupBox4)
        Me.pgeQuotes.Controls.Add(Me.GroupBox3)
        Me.pgeQuotes.Location = New System.Drawing.Point(4, 40)
        Me.pgeQuotes.Name = "pgeQuotes"
        Me.pgeQuotes.Size = New System.Drawing.Size(608, 378)
        Me.pgeQuotes.TabIndex = 4
        Me.pgeQuotes.Text = "Quotes"
        Me.pgeQuotes.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label7)
        Me.GroupBox4.Controls.Add(Me.tblSetQuoNotesText)
        Me.GroupBox4.Controls.Add(Me.Label8)
        Me.GroupBox4.Controls.Add(Me.tblSetQuoFooterText)
        Me.GroupBox4.Location = New System.Drawing.Point(14, 142)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(579, 195)
        Me.GroupBox4.TabIndex = 5
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Quote Settings"
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(287, 22)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(271, 26)
        Me.Label7.TabIndex = 7
        Me.Label7.Text = "Quote Footer:  (2 lines only)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Text to appear in the footer of all printed Quotes."
        '
        'tblSetQuoNotesText
        '
        Me.tblSetQuoNotesText.AcceptsReturn = True
        Me.tblSetQuoNotesText.AcceptsTab = True
        Me.tblSetQuoNotesText.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblSettingsBindingSource, "tblSetQuoNotes", True))
        Me.tblSetQuoNotesText.Location = New System.Drawing.Point(20, 51)
        Me.tblSetQuoNotesText.Multiline = True
        Me.tblSetQuoNotesText.Name = "tblSetQuoNotesText"
        Me.tblSetQuoNotesText.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.tblSetQuoNotesText.Size = New System.Drawing.Size(268, 110)
        Me.tblSetQuoNotesText.TabIndex = 6
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(17, 22)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(271, 26)
        Me.Label8.TabIndex = 5
        Me.Label8.Text = "Notes Text:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Text to appear on the bottom left of all printed Quotes."
        '
        'tblSetQuoFooterText
        '
        Me.tblSetQuoFooterText.AcceptsReturn = True
        Me.tblSetQuoFooterText.AcceptsTab = True
        Me.tblSetQuoFooterText.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblSettingsBindingSource, "tblSetQuoFooter", True))
        Me.tblSetQuoFooterText.Location = New System.Drawing.Point(294, 51)
        Me.tblSetQuoFooterText.Multiline = True
        Me.tblSetQuoFooterText.Name = "tblSetQuoFooterText"
        Me.tblSetQuoFooterText.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.tblSetQuoFooterText.Size = New System.Drawing.Size(268, 110)
        Me.tblSetQuoFooterText.TabIndex = 4
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.TblSetQuoPrefixTextBox)
        Me.GroupBox3.Controls.Add(Me.Label4)
        Me.GroupBox3.Controls.Add(Me.TblSetQuoStartNumNumericUpDown)
        Me.GroupBox3.Controls.Add(Me.Label6)
        Me.GroupBox3.Location = New System.Drawing.Point(14, 16)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(579, 110)
        Me.GroupBox3.TabIndex = 1
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Quote Numbering"
        '
        'TblSetQuoPrefixTextBox
        '
        Me.TblSetQuoPrefixTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblSettingsBindingSource, "tblSetQuoPrefix", True))
        Me.TblSetQuoPrefixTextBox.Location = New System.Drawing.Point(342, 69)
        Me.TblSetQuoPrefixTextBox.Name = "TblSetQuoPrefixTextBox"
        Me.TblSetQuoPrefixTextBox.Size = New System.Drawing.Size(80, 20)
        Me.TblSetQuoPrefixTextBox.TabIndex = 6
        Me.TblSetQuoPrefixTextBox.Text = "QT"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(13, 61)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(310, 28)
        Me.Label4.TabIndex = 5
        Me.Label4.Text = "You can add a prefix to your Quote Number" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(for display on printed Quotes)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'TblSetQuoStartNumNumericUpDown
        '
        Me.TblSetQuoStartNumNumericUpDown.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TblSettingsBindingSource, "tblSetQuoStartNum", True))
        Me.TblSetQuoStartNumNumericUpDown.Location = New System.Drawing.Point(342, 25)
        Me.TblSetQuoStartNumNumericUpDown.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.TblSetQuoStartNumNumericUpDown.Name = "TblSetQuoStartNumNumericUpDown"
        Me.TblSetQuoStartNumNumericUpDown.Size = New System.Drawing.Size(80, 20)
        Me.TblSetQuoStartNumNumericUpDown.TabIndex = 2
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(13, 19)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(309, 26)
        Me.Label6.TabIndex = 0
        Me.Label6.Text = "Set the number you wish your Quotes to start from" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(If you do not want your Quotes to start at " & _
        "1, enter a value here:)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'pgeQuoteEmail
        '
        Me.pgeQuoteEmail.Controls.Add(Me.btnQClientLast)
        Me.pgeQuoteEmail.Controls.Add(Me.btnQClientFirst)
        Me.pgeQuoteEmail.Controls.Add(Me.btnQCurrentUserPosition)
        Me.pgeQuoteEmail.Controls.Add(Me.btnQCurrentUser)
        Me.pgeQuoteEmail.Controls.Add(Me.btnQCompanyName)
        Me.pgeQuoteEmail.Controls.Add(Me.btnQClientName)
        Me.pgeQuoteEmail.Controls.Add(Me.btnQuoteNumber)
        Me.pgeQuoteEmail.Controls.Add(Me.Label9)
        Me.pgeQuoteEmail.Controls.Add(Label10)
        Me.pgeQuoteEmail.Controls.Add(Me.TblSetQuoEmailBodyTextBox)
        Me.pgeQuoteEmail.Controls.Add(Label11)
        Me.pgeQuoteEmail.Controls.Add(Me.TblSetQuoEmailSubjectTextBox)
        Me.pgeQuoteEmail.Location = New System.Drawing.Point(4, 40)
        Me.pgeQuoteEmail.Name = "pgeQuoteEmail"
        Me.pgeQuoteEmail.Padding = New System.Windows.Forms.Padding(3)
        Me.pgeQuoteEmail.Size = New System.Drawing.Size(608, 378)
        Me.pgeQuoteEmail.TabIndex = 6
        Me.pgeQuoteEmail.Text = "Quote Email"
        Me.pgeQuoteEmail.UseVisualStyleBackColor = True
        '
        'btnQClientLast
        '
        Me.btnQClientLast.Location = New System.Drawing.Point(268, 328)
        Me.btnQClientLast.Name = "btnQClientLast"
        Me.btnQClientLast.Size = New System.Drawing.Size(110, 23)
        Me.btnQClientLast.TabIndex = 21
        Me.btnQClientLast.Text = "Client Last Name"
        Me.btnQClientLast.UseVisualStyleBackColor = True
        '
        'btnQClientFirst
        '
        Me.btnQClientFirst.Location = New System.Drawing.Point(155, 328)
        Me.btnQClientFirst.Name = "btnQClientFirst"
        Me.btnQClientFirst.Size = New System.Drawing.Size(108, 23)
        Me.btnQClientFirst.TabIndex = 20
        Me.btnQClientFirst.Text = "Client First Name"
        Me.btnQClientFirst.UseVisualStyleBackColor = True
        '
        'btnQCurrentUserPosition
        '
        Me.btnQCurrentUserPosition.AutoSize = True
        Me.btnQCurrentUserPosition.Location = New System.Drawing.Point(415, 299)
        Me.btnQCurrentUserPosition.Name = "btnQCurrentUserPosition"
        Me.btnQCurrentUserPosition.Size = New System.Drawing.Size(116, 23)
        Me.btnQCurrentUserPosition.TabIndex = 19
        Me.btnQCurrentUserPosition.Text = "Current User Position"
        Me.btnQCurrentUserPosition.UseVisualStyleBackColor = True
        '
        'btnQCurrentUser
        '
        Me.btnQCurrentUser.Location = New System.Drawing.Point(334, 299)
        Me.btnQCurrentUser.Name = "btnQCurrentUser"
        Me.btnQCurrentUser.Size = New System.Drawing.Size(75, 23)
        Me.btnQCurrentUser.TabIndex = 18
        Me.btnQCurrentUser.Text = "Current User"
        Me.btnQCurrentUser.UseVisualStyleBackColor = True
        '
        'btnQCompanyName
        '
        Me.btnQCompanyName.AutoSize = True
        Me.btnQCompanyName.Location = New System.Drawing.Point(236, 299)
        Me.btnQCompanyName.Name = "btnQCompanyName"
        Me.btnQCompanyName.Size = New System.Drawing.Size(92, 23)
        Me.btnQCompanyName.TabIndex = 17
        Me.btnQCompanyName.Text = "Business Name"
        Me.btnQCompanyName.UseVisualStyleBackColor = True
        '
        'btnQClientName
        '
        Me.btnQClientName.Location = New System.Drawing.Point(155, 299)
        Me.btnQClientName.Name = "btnQClientName"
        Me.btnQClientName.Size = New System.Drawing.Size(75, 23)
        Me.btnQClientName.TabIndex = 16
        Me.btnQClientName.Text = "Client Name"
        Me.btnQClientName.UseVisualStyleBackColor = True
        '
        'btnQuoteNumber
        '
        Me.btnQuoteNumber.AutoSize = True
        Me.btnQuoteNumber.Location = New System.Drawing.Point(57, 299)
        Me.btnQuoteNumber.Name = "btnQuoteNumber"
        Me.btnQuoteNumber.Size = New System.Drawing.Size(92, 23)
        Me.btnQuoteNumber.TabIndex = 15
        Me.btnQuoteNumber.Text = "Quote Number"
        Me.btnQuoteNumber.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(6, 13)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(304, 26)
        Me.Label9.TabIndex = 14
        Me.Label9.Text = "Enter the default values when sending a Quote by email." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "You can insert values from this syste" & _
        "m using the buttons below."
        '
        'TblSetQuoEmailBodyTextBox
        '
        Me.TblSetQuoEmailBodyTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblSettingsBindingSource, "tblSetQuoEmailBody", True))
        Me.TblSetQuoEmailBodyTextBox.Location = New System.Drawing.Point(58, 87)
        Me.TblSetQuoEmailBodyTextBox.Multiline = True
        Me.TblSetQuoEmailBodyTextBox.Name = "TblSetQuoEmailBodyTextBox"
        Me.TblSetQuoEmailBodyTextBox.Size = New System.Drawing.Size(538, 195)
        Me.TblSetQuoEmailBodyTextBox.TabIndex = 13
        '
        'TblSetQuoEmailSubjectTextBox
        '
        Me.TblSetQuoEmailSubjectTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblSettingsBindingSource, "tblSetQuoEmailSubject", True))
        Me.TblSetQuoEmailSubjectTextBox.Location = New System.Drawing.Point(58, 54)
        Me.TblSetQuoEmailSubjectTextBox.Name = "TblSetQuoEmailSubjectTextBox"
        Me.TblSetQuoEmailSubjectTextBox.Size = New System.Drawing.Size(538, 20)
        Me.TblSetQuoEmailSubjectTextBox.TabIndex = 11
        '
        'pgeUsers
        '
        Me.pgeUsers.AutoScroll = True
        Me.pgeUsers.Controls.Add(Me.grpUsers)
        Me.pgeUsers.Location = New System.Drawing.Point(4, 40)
        Me.pgeUsers.Name = "pgeUsers"
        Me.pgeUsers.Size = New System.Drawing.Size(608, 378)
        Me.pgeUsers.TabIndex = 7
        Me.pgeUsers.Text = "Users"
        Me.pgeUsers.UseVisualStyleBackColor = True
        '
        'grpUsers
        '
        Me.grpUsers.Controls.Add(Me.btnUserUpload)
        Me.grpUsers.Controls.Add(TblUsersRoleIDLabel)
        Me.grpUsers.Controls.Add(Me.TblUsersRoleIDComboBox)
        Me.grpUsers.Controls.Add(Me.Label3)
        Me.grpUsers.Controls.Add(Me.btnDelUser)
        Me.grpUsers.Controls.Add(Me.btnAddUser)
        Me.grpUsers.Controls.Add(TblUsersIDLabel)
        Me.grpUsers.Controls.Add(Me.TblUsersIDComboBox)
        Me.grpUsers.Controls.Add(TblUsersSignatureLabel)
        Me.grpUsers.Controls.Add(Me.TblUsersSignaturePictureBox)
        Me.grpUsers.Controls.Add(TblUsersNameLabel)
        Me.grpUsers.Controls.Add(Me.TblUsersNameTextBox)
        Me.grpUsers.Controls.Add(TblUsersPositionLabel)
        Me.grpUsers.Controls.Add(Me.TblUsersPositionTextBox)
        Me.grpUsers.Controls.Add(TblUsersPasswordLabel)
        Me.grpUsers.Controls.Add(Me.TblUsersPasswordTextBox)
        Me.grpUsers.Controls.Add(Me.Label5)
        Me.grpUsers.Location = New System.Drawing.Point(14, 16)
        Me.grpUsers.Name = "grpUsers"
        Me.grpUsers.Size = New System.Drawing.Size(582, 321)
        Me.grpUsers.TabIndex = 1
        Me.grpUsers.TabStop = False
        Me.grpUsers.Text = "Edit Users"
        '
        'btnUserUpload
        '
        Me.btnUserUpload.Image = CType(resources.GetObject("btnUserUpload.Image"), System.Drawing.Image)
        Me.btnUserUpload.Location = New System.Drawing.Point(371, 283)
        Me.btnUserUpload.Name = "btnUserUpload"
        Me.btnUserUpload.Size = New System.Drawing.Size(75, 23)
        Me.btnUserUpload.TabIndex = 16
        Me.btnUserUpload.Text = "Upload"
        Me.btnUserUpload.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnUserUpload.UseVisualStyleBackColor = True
        Me.btnUserUpload.Visible = False
        '
        'TblUsersRoleIDComboBox
        '
        Me.TblUsersRoleIDComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.TblUsersBindingSource, "tblUsersRoleID", True))
        Me.TblUsersRoleIDComboBox.DataSource = Me.PlUserRoleBindingSource
        Me.TblUsersRoleIDComboBox.DisplayMember = "plUserRoleValue"
        Me.TblUsersRoleIDComboBox.Enabled = False
        Me.TblUsersRoleIDComboBox.FormattingEnabled = True
        Me.TblUsersRoleIDComboBox.Location = New System.Drawing.Point(151, 179)
        Me.TblUsersRoleIDComboBox.Name = "TblUsersRoleIDComboBox"
        Me.TblUsersRoleIDComboBox.Size = New System.Drawing.Size(121, 21)
        Me.TblUsersRoleIDComboBox.TabIndex = 15
        Me.TblUsersRoleIDComboBox.ValueMember = "plUserRoleId"
        '
        'TblUsersBindingSource
        '
        Me.TblUsersBindingSource.DataMember = "tblUsers"
        Me.TblUsersBindingSource.DataSource = Me.CleanersmateDataSet
        '
        'PlUserRoleBindingSource
        '
        Me.PlUserRoleBindingSource.DataMember = "plUserRole"
        Me.PlUserRoleBindingSource.DataSource = Me.CleanersmateDataSet
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(368, 206)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(183, 64)
        Me.Label3.TabIndex = 14
        Me.Label3.Text = "Please use an image editor to reduce the size of your signature to no more than 20" & _
        "0 pixels wide by 100 pixles high before uploading." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label3.Visible = False
        '
        'btnDelUser
        '
        Me.btnDelUser.AutoSize = True
        Me.btnDelUser.Image = CType(resources.GetObject("btnDelUser.Image"), System.Drawing.Image)
        Me.btnDelUser.Location = New System.Drawing.Point(287, 125)
        Me.btnDelUser.Name = "btnDelUser"
        Me.btnDelUser.Size = New System.Drawing.Size(75, 47)
        Me.btnDelUser.TabIndex = 13
        Me.btnDelUser.Text = "Delete User"
        Me.btnDelUser.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnDelUser.UseVisualStyleBackColor = True
        '
        'btnAddUser
        '
        Me.btnAddUser.AutoSize = True
        Me.btnAddUser.Image = CType(resources.GetObject("btnAddUser.Image"), System.Drawing.Image)
        Me.btnAddUser.Location = New System.Drawing.Point(287, 72)
        Me.btnAddUser.Name = "btnAddUser"
        Me.btnAddUser.Size = New System.Drawing.Size(75, 47)
        Me.btnAddUser.TabIndex = 12
        Me.btnAddUser.Text = "Add User"
        Me.btnAddUser.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnAddUser.UseVisualStyleBackColor = True
        '
        'TblUsersIDComboBox
        '
        Me.TblUsersIDComboBox.DataSource = Me.TblUsersBindingSource
        Me.TblUsersIDComboBox.DisplayMember = "tblUsersName"
        Me.TblUsersIDComboBox.FormattingEnabled = True
        Me.TblUsersIDComboBox.Location = New System.Drawing.Point(151, 74)
        Me.TblUsersIDComboBox.Name = "TblUsersIDComboBox"
        Me.TblUsersIDComboBox.Size = New System.Drawing.Size(121, 21)
        Me.TblUsersIDComboBox.TabIndex = 11
        Me.TblUsersIDComboBox.ValueMember = "tblUsersID"
        '
        'TblUsersSignaturePictureBox
        '
        Me.TblUsersSignaturePictureBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TblUsersSignaturePictureBox.DataBindings.Add(New System.Windows.Forms.Binding("Image", Me.TblUsersBindingSource, "tblUsersSignature", True))
        Me.TblUsersSignaturePictureBox.Location = New System.Drawing.Point(151, 206)
        Me.TblUsersSignaturePictureBox.Name = "TblUsersSignaturePictureBox"
        Me.TblUsersSignaturePictureBox.Size = New System.Drawing.Size(200, 100)
        Me.TblUsersSignaturePictureBox.TabIndex = 10
        Me.TblUsersSignaturePictureBox.TabStop = False
        Me.TblUsersSignaturePictureBox.Visible = False
        '
        'TblUsersNameTextBox
        '
        Me.TblUsersNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblUsersBindingSource, "tblUsersName", True))
        Me.TblUsersNameTextBox.Location = New System.Drawing.Point(151, 101)
        Me.TblUsersNameTextBox.Name = "TblUsersNameTextBox"
        Me.TblUsersNameTextBox.Size = New System.Drawing.Size(100, 20)
        Me.TblUsersNameTextBox.TabIndex = 4
        '
        'TblUsersPositionTextBox
        '
        Me.TblUsersPositionTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblUsersBindingSource, "tblUsersPosition", True))
        Me.TblUsersPositionTextBox.Location = New System.Drawing.Point(151, 127)
        Me.TblUsersPositionTextBox.Name = "TblUsersPositionTextBox"
        Me.TblUsersPositionTextBox.Size = New System.Drawing.Size(100, 20)
        Me.TblUsersPositionTextBox.TabIndex = 6
        '
        'TblUsersPasswordTextBox
        '
        Me.TblUsersPasswordTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblUsersBindingSource, "tblUsersPassword", True))
        Me.TblUsersPasswordTextBox.Location = New System.Drawing.Point(151, 153)
        Me.TblUsersPasswordTextBox.Name = "TblUsersPasswordTextBox"
        Me.TblUsersPasswordTextBox.Size = New System.Drawing.Size(100, 20)
        Me.TblUsersPasswordTextBox.TabIndex = 8
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(13, 19)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(556, 39)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = resources.GetString("Label5.Text")
        '
        'pgeImport
        '
        Me.pgeImport.AutoScroll = True
        Me.pgeImport.Controls.Add(Me.grpImport)
        Me.pgeImport.Location = New System.Drawing.Point(4, 40)
        Me.pgeImport.Name = "pgeImport"
        Me.pgeImport.Padding = New System.Windows.Forms.Padding(3)
        Me.pgeImport.Size = New System.Drawing.Size(608, 378)
        Me.pgeImport.TabIndex = 8
        Me.pgeImport.Text = "Import Clients"
        Me.pgeImport.UseVisualStyleBackColor = True
        '
        'grpImport
        '
        Me.grpImport.Controls.Add(Me.txtFeedback)
        Me.grpImport.Controls.Add(Me.dgvCSVImport)
        Me.grpImport.Controls.Add(Me.btnOpenCSV)
        Me.grpImport.Controls.Add(Me.btnGetFile)
        Me.grpImport.Controls.Add(Me.txtFileLoc)
        Me.grpImport.Controls.Add(Me.TblClientDataGridView)
        Me.grpImport.Controls.Add(Me.lnklblImport)
        Me.grpImport.Controls.Add(Me.lblImport)
        Me.grpImport.Location = New System.Drawing.Point(14, 16)
        Me.grpImport.Name = "grpImport"
        Me.grpImport.Size = New System.Drawing.Size(582, 346)
        Me.grpImport.TabIndex = 24
        Me.grpImport.TabStop = False
        Me.grpImport.Text = "Import Your Clients"
        '
        'txtFeedback
        '
        Me.txtFeedback.Location = New System.Drawing.Point(16, 270)
        Me.txtFeedback.Multiline = True
        Me.txtFeedback.Name = "txtFeedback"
        Me.txtFeedback.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtFeedback.Size = New System.Drawing.Size(542, 70)
        Me.txtFeedback.TabIndex = 8
        '
        'dgvCSVImport
        '
        Me.dgvCSVImport.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvCSVImport.Location = New System.Drawing.Point(16, 102)
        Me.dgvCSVImport.Name = "dgvCSVImport"
        Me.dgvCSVImport.Size = New System.Drawing.Size(542, 162)
        Me.dgvCSVImport.TabIndex = 6
        '
        'btnOpenCSV
        '
        Me.btnOpenCSV.Enabled = False
        Me.btnOpenCSV.Location = New System.Drawing.Point(447, 74)
        Me.btnOpenCSV.Name = "btnOpenCSV"
        Me.btnOpenCSV.Size = New System.Drawing.Size(108, 23)
        Me.btnOpenCSV.TabIndex = 5
        Me.btnOpenCSV.Text = "Save to Database"
        Me.btnOpenCSV.UseVisualStyleBackColor = True
        '
        'btnGetFile
        '
        Me.btnGetFile.Image = CType(resources.GetObject("btnGetFile.Image"), System.Drawing.Image)
        Me.btnGetFile.Location = New System.Drawing.Point(412, 74)
        Me.btnGetFile.Name = "btnGetFile"
        Me.btnGetFile.Size = New System.Drawing.Size(29, 23)
        Me.btnGetFile.TabIndex = 4
        Me.btnGetFile.Text = " "
        Me.btnGetFile.UseVisualStyleBackColor = True
        '
        'txtFileLoc
        '
        Me.txtFileLoc.Location = New System.Drawing.Point(16, 76)
        Me.txtFileLoc.Name = "txtFileLoc"
        Me.txtFileLoc.Size = New System.Drawing.Size(390, 20)
        Me.txtFileLoc.TabIndex = 3
        '
        'TblClientDataGridView
        '
        Me.TblClientDataGridView.AutoGenerateColumns = False
        Me.TblClientDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn18, Me.DataGridViewTextBoxColumn19, Me.DataGridViewTextBoxColumn20, Me.DataGridViewTextBoxColumn21, Me.DataGridViewTextBoxColumn22})
        Me.TblClientDataGridView.DataSource = Me.TblClientBindingSource
        Me.TblClientDataGridView.Location = New System.Drawing.Point(16, 150)
        Me.TblClientDataGridView.Name = "TblClientDataGridView"
        Me.TblClientDataGridView.Size = New System.Drawing.Size(542, 94)
        Me.TblClientDataGridView.TabIndex = 2
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "cliClientID"
        Me.DataGridViewTextBoxColumn1.HeaderText = "cliClientID"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "cliClientFirstName"
        Me.DataGridViewTextBoxColumn2.HeaderText = "cliClientFirstName"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "cliClientLastName"
        Me.DataGridViewTextBoxColumn3.HeaderText = "cliClientLastName"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "cliTitleID"
        Me.DataGridViewTextBoxColumn4.HeaderText = "cliTitleID"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "cliAdd1"
        Me.DataGridViewTextBoxColumn5.HeaderText = "cliAdd1"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "cliAdd2"
        Me.DataGridViewTextBoxColumn6.HeaderText = "cliAdd2"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "cliAdd3"
        Me.DataGridViewTextBoxColumn7.HeaderText = "cliAdd3"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "cliTown"
        Me.DataGridViewTextBoxColumn8.HeaderText = "cliTown"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "cliCounty"
        Me.DataGridViewTextBoxColumn9.HeaderText = "cliCounty"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "cliPostCode"
        Me.DataGridViewTextBoxColumn10.HeaderText = "cliPostCode"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "cliHomeTel"
        Me.DataGridViewTextBoxColumn11.HeaderText = "cliHomeTel"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "cliWorkTel"
        Me.DataGridViewTextBoxColumn12.HeaderText = "cliWorkTel"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "cliMobile"
        Me.DataGridViewTextBoxColumn13.HeaderText = "cliMobile"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "cliEmail"
        Me.DataGridViewTextBoxColumn14.HeaderText = "cliEmail"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "cliClientTypeOther"
        Me.DataGridViewTextBoxColumn15.HeaderText = "cliClientTypeOther"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "cliSourceID"
        Me.DataGridViewTextBoxColumn16.HeaderText = "cliSourceID"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "cliSourceOther"
        Me.DataGridViewTextBoxColumn17.HeaderText = "cliSourceOther"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "cliCreated_dt"
        Me.DataGridViewTextBoxColumn18.HeaderText = "cliCreated_dt"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "cliNotes"
        Me.DataGridViewTextBoxColumn19.HeaderText = "cliNotes"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "cliClientRef"
        Me.DataGridViewTextBoxColumn20.HeaderText = "cliClientRef"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        '
        'DataGridViewTextBoxColumn21
        '
        Me.DataGridViewTextBoxColumn21.DataPropertyName = "cliClientTotalSpend"
        Me.DataGridViewTextBoxColumn21.HeaderText = "cliClientTotalSpend"
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        '
        'DataGridViewTextBoxColumn22
        '
        Me.DataGridViewTextBoxColumn22.DataPropertyName = "cliClientTypeID"
        Me.DataGridViewTextBoxColumn22.HeaderText = "cliClientTypeID"
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        '
        'TblClientBindingSource
        '
        Me.TblClientBindingSource.DataMember = "tblClient"
        Me.TblClientBindingSource.DataSource = Me.CleanersmateDataSet
        '
        'lnklblImport
        '
        Me.lnklblImport.AutoSize = True
        Me.lnklblImport.Location = New System.Drawing.Point(414, 51)
        Me.lnklblImport.Name = "lnklblImport"
        Me.lnklblImport.Size = New System.Drawing.Size(93, 13)
        Me.lnklblImport.TabIndex = 2
        Me.lnklblImport.TabStop = True
        Me.lnklblImport.Text = "Sample Import File"
        '
        'lblImport
        '
        Me.lblImport.Location = New System.Drawing.Point(13, 19)
        Me.lblImport.Name = "lblImport"
        Me.lblImport.Size = New System.Drawing.Size(545, 45)
        Me.lblImport.TabIndex = 1
        Me.lblImport.Text = resources.GetString("lblImport.Text")
        '
        'pgeBackup
        '
        Me.pgeBackup.Controls.Add(Me.grpBackup)
        Me.pgeBackup.Location = New System.Drawing.Point(4, 40)
        Me.pgeBackup.Name = "pgeBackup"
        Me.pgeBackup.Padding = New System.Windows.Forms.Padding(3)
        Me.pgeBackup.Size = New System.Drawing.Size(608, 378)
        Me.pgeBackup.TabIndex = 9
        Me.pgeBackup.Text = "Backup"
        Me.pgeBackup.UseVisualStyleBackColor = True
        '
        'grpBackup
        '
        Me.grpBackup.Controls.Add(Me.chkBackupFiles)
        Me.grpBackup.Controls.Add(Me.btnSaveBackup)
        Me.grpBackup.Controls.Add(Me.Label14)
        Me.grpBackup.Controls.Add(Me.btnBackupDelete)
        Me.grpBackup.Controls.Add(Me.lblBackupSize)
        Me.grpBackup.Controls.Add(Me.Label13)
        Me.grpBackup.Controls.Add(Me.lstBackups)
        Me.grpBackup.Controls.Add(Me.btnCreateBackup)
        Me.grpBackup.Controls.Add(Me.Label12)
        Me.grpBackup.Controls.Add(Me.Label20)
        Me.grpBackup.Controls.Add(Me.Label30)
        Me.grpBackup.Location = New System.Drawing.Point(14, 16)
        Me.grpBackup.Name = "grpBackup"
        Me.grpBackup.Size = New System.Drawing.Size(582, 356)
        Me.grpBackup.TabIndex = 24
        Me.grpBackup.TabStop = False
        Me.grpBackup.Text = "Backup Your Database"
        '
        'chkBackupFiles
        '
        Me.chkBackupFiles.AutoSize = True
        Me.chkBackupFiles.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkBackupFiles.Location = New System.Drawing.Point(449, 130)
        Me.chkBackupFiles.Name = "chkBackupFiles"
        Me.chkBackupFiles.Size = New System.Drawing.Size(87, 17)
        Me.chkBackupFiles.TabIndex = 16
        Me.chkBackupFiles.Text = "Backup Files"
        Me.chkBackupFiles.UseVisualStyleBackColor = True
        '
        'btnSaveBackup
        '
        Me.btnSaveBackup.Location = New System.Drawing.Point(446, 81)
        Me.btnSaveBackup.Name = "btnSaveBackup"
        Me.btnSaveBackup.Size = New System.Drawing.Size(108, 23)
        Me.btnSaveBackup.TabIndex = 14
        Me.btnSaveBackup.Text = "Save Backup"
        Me.btnSaveBackup.UseVisualStyleBackColor = True
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(455, 282)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(109, 39)
        Me.Label14.TabIndex = 13
        Me.Label14.Text = "Select a backup file" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "and press 'Delete'" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to free up disk space." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'btnBackupDelete
        '
        Me.btnBackupDelete.Location = New System.Drawing.Point(455, 324)
        Me.btnBackupDelete.Name = "btnBackupDelete"
        Me.btnBackupDelete.Size = New System.Drawing.Size(75, 23)
        Me.btnBackupDelete.TabIndex = 12
        Me.btnBackupDelete.Text = "Delete"
        Me.btnBackupDelete.UseVisualStyleBackColor = True
        '
        'lblBackupSize
        '
        Me.lblBackupSize.AutoSize = True
        Me.lblBackupSize.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBackupSize.Location = New System.Drawing.Point(455, 200)
        Me.lblBackupSize.Name = "lblBackupSize"
        Me.lblBackupSize.Size = New System.Drawing.Size(99, 13)
        Me.lblBackupSize.TabIndex = 11
        Me.lblBackupSize.Text = "No Backups Yet"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(16, 184)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(91, 13)
        Me.Label13.TabIndex = 10
        Me.Label13.Text = "Existing Backups:"
        '
        'lstBackups
        '
        Me.lstBackups.ColumnWidth = 190
        Me.lstBackups.DisplayMember = "Name"
        Me.lstBackups.FormattingEnabled = True
        Me.lstBackups.Location = New System.Drawing.Point(19, 200)
        Me.lstBackups.MultiColumn = True
        Me.lstBackups.Name = "lstBackups"
        Me.lstBackups.Size = New System.Drawing.Size(430, 147)
        Me.lstBackups.TabIndex = 9
        '
        'btnCreateBackup
        '
        Me.btnCreateBackup.Location = New System.Drawing.Point(446, 28)
        Me.btnCreateBackup.Name = "btnCreateBackup"
        Me.btnCreateBackup.Size = New System.Drawing.Size(108, 23)
        Me.btnCreateBackup.TabIndex = 8
        Me.btnCreateBackup.Text = "Create Backup"
        Me.btnCreateBackup.UseVisualStyleBackColor = True
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(16, 28)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(545, 45)
        Me.Label12.TabIndex = 1
        Me.Label12.Text = resources.GetString("Label12.Text")
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(16, 81)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(545, 45)
        Me.Label20.TabIndex = 15
        Me.Label20.Text = "If you want to save a backup to a different location (removable drive, CD etc.) c" & _
        "lick the" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "'Save Backup' button." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label30
        '
        Me.Label30.Location = New System.Drawing.Point(16, 124)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(545, 45)
        Me.Label30.TabIndex = 17
        Me.Label30.Text = resources.GetString("Label30.Text")
        '
        'pgeBulkEmail
        '
        Me.pgeBulkEmail.AutoScroll = True
        Me.pgeBulkEmail.Controls.Add(Me.GroupBox5)
        Me.pgeBulkEmail.Location = New System.Drawing.Point(4, 40)
        Me.pgeBulkEmail.Name = "pgeBulkEmail"
        Me.pgeBulkEmail.Size = New System.Drawing.Size(608, 378)
        Me.pgeBulkEmail.TabIndex = 10
        Me.pgeBulkEmail.Text = "Bulk Email"
        Me.pgeBulkEmail.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(TblSetSMTPPortLabel)
        Me.GroupBox5.Controls.Add(Me.TblSetSMTPPortNumericUpDown)
        Me.GroupBox5.Controls.Add(Me.grpBulkMailAdvanced)
        Me.GroupBox5.Controls.Add(Me.Label16)
        Me.GroupBox5.Controls.Add(Me.txtBulkEmailTestEmail)
        Me.GroupBox5.Controls.Add(Me.btnBulkEmailTest)
        Me.GroupBox5.Controls.Add(Me.Label17)
        Me.GroupBox5.Controls.Add(TblSetSMTPFromLabel)
        Me.GroupBox5.Controls.Add(Me.TblSetSMTPFromTextBox)
        Me.GroupBox5.Controls.Add(TblSetSMTPPassLabel)
        Me.GroupBox5.Controls.Add(Me.TblSetSMTPPassTextBox)
        Me.GroupBox5.Controls.Add(TblSetSMPTUserLabel)
        Me.GroupBox5.Controls.Add(Me.TblSetSMPTUserTextBox)
        Me.GroupBox5.Controls.Add(TblSetSMTPHostLabel)
        Me.GroupBox5.Controls.Add(Me.TblSetSMTPHostTextBox)
        Me.GroupBox5.Controls.Add(Me.Label15)
        Me.GroupBox5.Location = New System.Drawing.Point(14, 16)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(575, 359)
        Me.GroupBox5.TabIndex = 25
        Me.GroupBox5.TabStop = False
        '
        'TblSetSMTPPortNumericUpDown
        '
        Me.TblSetSMTPPortNumericUpDown.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TblSettingsBindingSource, "tblSetSMTPPort", True))
        Me.TblSetSMTPPortNumericUpDown.Location = New System.Drawing.Point(383, 81)
        Me.TblSetSMTPPortNumericUpDown.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.TblSetSMTPPortNumericUpDown.Name = "TblSetSMTPPortNumericUpDown"
        Me.TblSetSMTPPortNumericUpDown.Size = New System.Drawing.Size(55, 20)
        Me.TblSetSMTPPortNumericUpDown.TabIndex = 15
        '
        'grpBulkMailAdvanced
        '
        Me.grpBulkMailAdvanced.Controls.Add(Me.lblMergeBlockDelay)
        Me.grpBulkMailAdvanced.Controls.Add(Me.lblMergeBlock)
        Me.grpBulkMailAdvanced.Controls.Add(Me.lblMergeDelay)
        Me.grpBulkMailAdvanced.Controls.Add(TblSetSMTPBlockDelayLabel)
        Me.grpBulkMailAdvanced.Controls.Add(Me.TblSetSMTPBlockDelayNumericUpDown)
        Me.grpBulkMailAdvanced.Controls.Add(TblSetSMTPBlockLabel)
        Me.grpBulkMailAdvanced.Controls.Add(Me.TblSetSMTPBlockNumericUpDown)
        Me.grpBulkMailAdvanced.Controls.Add(TblSetSMTPMessDelayLabel1)
        Me.grpBulkMailAdvanced.Controls.Add(Me.TblSetSMTPMessDelayNumericUpDown)
        Me.grpBulkMailAdvanced.Location = New System.Drawing.Point(21, 240)
        Me.grpBulkMailAdvanced.Name = "grpBulkMailAdvanced"
        Me.grpBulkMailAdvanced.Size = New System.Drawing.Size(535, 108)
        Me.grpBulkMailAdvanced.TabIndex = 14
        Me.grpBulkMailAdvanced.TabStop = False
        Me.grpBulkMailAdvanced.Text = "Advanced Settings - Recommended to leave as default!"
        '
        'lblMergeBlockDelay
        '
        Me.lblMergeBlockDelay.AutoSize = True
        Me.lblMergeBlockDelay.Location = New System.Drawing.Point(176, 73)
        Me.lblMergeBlockDelay.Name = "lblMergeBlockDelay"
        Me.lblMergeBlockDelay.Size = New System.Drawing.Size(241, 13)
        Me.lblMergeBlockDelay.TabIndex = 8
        Me.lblMergeBlockDelay.Text = "Delay (in seconds) between each block of emails."
        '
        'lblMergeBlock
        '
        Me.lblMergeBlock.AutoSize = True
        Me.lblMergeBlock.Location = New System.Drawing.Point(176, 47)
        Me.lblMergeBlock.Name = "lblMergeBlock"
        Me.lblMergeBlock.Size = New System.Drawing.Size(191, 13)
        Me.lblMergeBlock.TabIndex = 7
        Me.lblMergeBlock.Text = "Split large merges into blocks of emails."
        '
        'lblMergeDelay
        '
        Me.lblMergeDelay.AutoSize = True
        Me.lblMergeDelay.Location = New System.Drawing.Point(175, 21)
        Me.lblMergeDelay.Name = "lblMergeDelay"
        Me.lblMergeDelay.Size = New System.Drawing.Size(244, 13)
        Me.lblMergeDelay.TabIndex = 6
        Me.lblMergeDelay.Text = "This is the delay (in seconds) between each email."
        '
        'TblSetSMTPBlockDelayNumericUpDown
        '
        Me.TblSetSMTPBlockDelayNumericUpDown.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TblSettingsBindingSource, "tblSetSMTPBlockDelay", True))
        Me.TblSetSMTPBlockDelayNumericUpDown.Location = New System.Drawing.Point(113, 71)
        Me.TblSetSMTPBlockDelayNumericUpDown.Name = "TblSetSMTPBlockDelayNumericUpDown"
        Me.TblSetSMTPBlockDelayNumericUpDown.Size = New System.Drawing.Size(53, 20)
        Me.TblSetSMTPBlockDelayNumericUpDown.TabIndex = 5
        '
        'TblSetSMTPBlockNumericUpDown
        '
        Me.TblSetSMTPBlockNumericUpDown.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TblSettingsBindingSource, "tblSetSMTPBlock", True))
        Me.TblSetSMTPBlockNumericUpDown.Location = New System.Drawing.Point(113, 45)
        Me.TblSetSMTPBlockNumericUpDown.Name = "TblSetSMTPBlockNumericUpDown"
        Me.TblSetSMTPBlockNumericUpDown.Size = New System.Drawing.Size(53, 20)
        Me.TblSetSMTPBlockNumericUpDown.TabIndex = 3
        '
        'TblSetSMTPMessDelayNumericUpDown
        '
        Me.TblSetSMTPMessDelayNumericUpDown.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TblSettingsBindingSource, "tblSetSMTPMessDelay", True))
        Me.TblSetSMTPMessDelayNumericUpDown.Location = New System.Drawing.Point(113, 19)
        Me.TblSetSMTPMessDelayNumericUpDown.Name = "TblSetSMTPMessDelayNumericUpDown"
        Me.TblSetSMTPMessDelayNumericUpDown.Size = New System.Drawing.Size(53, 20)
        Me.TblSetSMTPMessDelayNumericUpDown.TabIndex = 2
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(15, 191)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(538, 18)
        Me.Label16.TabIndex = 13
        Me.Label16.Text = "Enter a test Email below and click the 'Test Settings' button to send a test email" & _
        " to the address provided." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'txtBulkEmailTestEmail
        '
        Me.txtBulkEmailTestEmail.Location = New System.Drawing.Point(118, 212)
        Me.txtBulkEmailTestEmail.Name = "txtBulkEmailTestEmail"
        Me.txtBulkEmailTestEmail.Size = New System.Drawing.Size(217, 20)
        Me.txtBulkEmailTestEmail.TabIndex = 12
        Me.txtBulkEmailTestEmail.Tag = ""
        Me.txtBulkEmailTestEmail.Text = "<Enter the Email address to send to here>"
        '
        'btnBulkEmailTest
        '
        Me.btnBulkEmailTest.Location = New System.Drawing.Point(341, 210)
        Me.btnBulkEmailTest.Name = "btnBulkEmailTest"
        Me.btnBulkEmailTest.Size = New System.Drawing.Size(100, 24)
        Me.btnBulkEmailTest.TabIndex = 11
        Me.btnBulkEmailTest.Text = "Test Settings"
        Me.btnBulkEmailTest.UseVisualStyleBackColor = True
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.LightYellow
        Me.Label17.Location = New System.Drawing.Point(341, 107)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(215, 72)
        Me.Label17.TabIndex = 10
        Me.Label17.Text = "Example:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Host:              smtp.yourhost.co.uk" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Usernam" & _
        "e:      login@yourhost.co.uk" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Password:      yourpassword" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Return Email: " & _
        " FromMe@yourhost.co.uk"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TblSetSMTPFromTextBox
        '
        Me.TblSetSMTPFromTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblSettingsBindingSource, "tblSetSMTPFrom", True))
        Me.TblSetSMTPFromTextBox.Location = New System.Drawing.Point(118, 159)
        Me.TblSetSMTPFromTextBox.Name = "TblSetSMTPFromTextBox"
        Me.TblSetSMTPFromTextBox.Size = New System.Drawing.Size(172, 20)
        Me.TblSetSMTPFromTextBox.TabIndex = 8
        '
        'TblSetSMTPPassTextBox
        '
        Me.TblSetSMTPPassTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblSettingsBindingSource, "tblSetSMTPPass", True))
        Me.TblSetSMTPPassTextBox.Location = New System.Drawing.Point(118, 133)
        Me.TblSetSMTPPassTextBox.Name = "TblSetSMTPPassTextBox"
        Me.TblSetSMTPPassTextBox.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.TblSetSMTPPassTextBox.Size = New System.Drawing.Size(172, 20)
        Me.TblSetSMTPPassTextBox.TabIndex = 6
        '
        'TblSetSMPTUserTextBox
        '
        Me.TblSetSMPTUserTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblSettingsBindingSource, "tblSetSMPTUser", True))
        Me.TblSetSMPTUserTextBox.Location = New System.Drawing.Point(118, 107)
        Me.TblSetSMPTUserTextBox.Name = "TblSetSMPTUserTextBox"
        Me.TblSetSMPTUserTextBox.Size = New System.Drawing.Size(172, 20)
        Me.TblSetSMPTUserTextBox.TabIndex = 4
        '
        'TblSetSMTPHostTextBox
        '
        Me.TblSetSMTPHostTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblSettingsBindingSource, "tblSetSMTPHost", True))
        Me.TblSetSMTPHostTextBox.Location = New System.Drawing.Point(118, 81)
        Me.TblSetSMTPHostTextBox.Name = "TblSetSMTPHostTextBox"
        Me.TblSetSMTPHostTextBox.Size = New System.Drawing.Size(172, 20)
        Me.TblSetSMTPHostTextBox.TabIndex = 2
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(15, 25)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(538, 53)
        Me.Label15.TabIndex = 1
        Me.Label15.Text = resources.GetString("Label15.Text")
        '
        'pgeRegion
        '
        Me.pgeRegion.Controls.Add(Me.GroupBox8)
        Me.pgeRegion.Location = New System.Drawing.Point(4, 40)
        Me.pgeRegion.Name = "pgeRegion"
        Me.pgeRegion.Padding = New System.Windows.Forms.Padding(3)
        Me.pgeRegion.Size = New System.Drawing.Size(608, 378)
        Me.pgeRegion.TabIndex = 11
        Me.pgeRegion.Text = "Regional"
        Me.pgeRegion.UseVisualStyleBackColor = True
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.Label25)
        Me.GroupBox8.Controls.Add(Me.cboRegion)
        Me.GroupBox8.Controls.Add(Me.Label22)
        Me.GroupBox8.Controls.Add(Me.TblSetRegionIDSpinEdit)
        Me.GroupBox8.Location = New System.Drawing.Point(14, 16)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(582, 97)
        Me.GroupBox8.TabIndex = 1
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Regional Settings"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(13, 60)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(503, 13)
        Me.Label25.TabIndex = 8
        Me.Label25.Text = "If you change your region, you will need to close the program, and restart it for " & _
        "your settings to take effect."
        '
        'cboRegion
        '
        Me.cboRegion.FormattingEnabled = True
        Me.cboRegion.Location = New System.Drawing.Point(170, 16)
        Me.cboRegion.Name = "cboRegion"
        Me.cboRegion.Size = New System.Drawing.Size(121, 21)
        Me.cboRegion.TabIndex = 6
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(13, 19)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(151, 13)
        Me.Label22.TabIndex = 0
        Me.Label22.Text = "Select your region from the list:"
        '
        'TblSetRegionIDSpinEdit
        '
        Me.TblSetRegionIDSpinEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.TblSettingsBindingSource, "tblSetRegionID", True))
        Me.TblSetRegionIDSpinEdit.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TblSetRegionIDSpinEdit.Location = New System.Drawing.Point(200, 17)
        Me.TblSetRegionIDSpinEdit.Name = "TblSetRegionIDSpinEdit"
        Me.TblSetRegionIDSpinEdit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.TblSetRegionIDSpinEdit.Size = New System.Drawing.Size(45, 20)
        Me.TblSetRegionIDSpinEdit.TabIndex = 7
        Me.TblSetRegionIDSpinEdit.TabStop = False
        '
        'pgeCalendar
        '
        Me.pgeCalendar.AutoScroll = True
        Me.pgeCalendar.Controls.Add(Me.grpCalUserUpdate)
        Me.pgeCalendar.Controls.Add(Me.grpCalView)
        Me.pgeCalendar.Controls.Add(Me.grpCalTime)
        Me.pgeCalendar.Controls.Add(Me.GroupBox9)
        Me.pgeCalendar.Location = New System.Drawing.Point(4, 40)
        Me.pgeCalendar.Name = "pgeCalendar"
        Me.pgeCalendar.Size = New System.Drawing.Size(608, 378)
        Me.pgeCalendar.TabIndex = 12
        Me.pgeCalendar.Text = "Calendar Settings"
        Me.pgeCalendar.UseVisualStyleBackColor = True
        '
        'grpCalUserUpdate
        '
        Me.grpCalUserUpdate.Controls.Add(Me.btnCalUpdate)
        Me.grpCalUserUpdate.Controls.Add(Label29)
        Me.grpCalUserUpdate.Controls.Add(Me.datCalendarUpdate)
        Me.grpCalUserUpdate.Controls.Add(ResResourceNameLabel)
        Me.grpCalUserUpdate.Controls.Add(Me.ResResourceNameComboBox)
        Me.grpCalUserUpdate.Controls.Add(Me.Label28)
        Me.grpCalUserUpdate.Location = New System.Drawing.Point(14, 204)
        Me.grpCalUserUpdate.Name = "grpCalUserUpdate"
        Me.grpCalUserUpdate.Size = New System.Drawing.Size(586, 171)
        Me.grpCalUserUpdate.TabIndex = 5
        Me.grpCalUserUpdate.TabStop = False
        '
        'btnCalUpdate
        '
        Me.btnCalUpdate.Location = New System.Drawing.Point(361, 113)
        Me.btnCalUpdate.Name = "btnCalUpdate"
        Me.btnCalUpdate.Size = New System.Drawing.Size(132, 23)
        Me.btnCalUpdate.TabIndex = 21
        Me.btnCalUpdate.Text = "Move Appointments"
        Me.btnCalUpdate.UseVisualStyleBackColor = True
        '
        'datCalendarUpdate
        '
        Me.datCalendarUpdate.CustomFormat = "dd MMMM yyyy"
        Me.datCalendarUpdate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.datCalendarUpdate.Location = New System.Drawing.Point(149, 113)
        Me.datCalendarUpdate.Name = "datCalendarUpdate"
        Me.datCalendarUpdate.Size = New System.Drawing.Size(124, 20)
        Me.datCalendarUpdate.TabIndex = 19
        Me.datCalendarUpdate.TabStop = False
        '
        'ResResourceNameComboBox
        '
        Me.ResResourceNameComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PlResourcesBindingSource, "resResourceName", True))
        Me.ResResourceNameComboBox.DataSource = Me.PlResourcesBindingSource
        Me.ResResourceNameComboBox.DisplayMember = "resResourceName"
        Me.ResResourceNameComboBox.FormattingEnabled = True
        Me.ResResourceNameComboBox.Location = New System.Drawing.Point(16, 112)
        Me.ResResourceNameComboBox.Name = "ResResourceNameComboBox"
        Me.ResResourceNameComboBox.Size = New System.Drawing.Size(114, 21)
        Me.ResResourceNameComboBox.TabIndex = 2
        Me.ResResourceNameComboBox.ValueMember = "resResourceID"
        '
        'PlResourcesBindingSource
        '
        Me.PlResourcesBindingSource.DataMember = "plResources"
        Me.PlResourcesBindingSource.DataSource = Me.CleanersmateDataSet
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(13, 19)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(548, 52)
        Me.Label28.TabIndex = 0
        Me.Label28.Text = resources.GetString("Label28.Text")
        '
        'grpCalView
        '
        Me.grpCalView.Controls.Add(Me.chkCalShowUsers)
        Me.grpCalView.Controls.Add(Me.cboCalView)
        Me.grpCalView.Controls.Add(Me.Label24)
        Me.grpCalView.Location = New System.Drawing.Point(264, 98)
        Me.grpCalView.Name = "grpCalView"
        Me.grpCalView.Size = New System.Drawing.Size(329, 100)
        Me.grpCalView.TabIndex = 4
        Me.grpCalView.TabStop = False
        Me.grpCalView.Text = "Default View"
        '
        'chkCalShowUsers
        '
        Me.chkCalShowUsers.AutoSize = True
        Me.chkCalShowUsers.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.TblSettingsBindingSource, "tblSetCalShowUsers", True))
        Me.chkCalShowUsers.Location = New System.Drawing.Point(7, 69)
        Me.chkCalShowUsers.Name = "chkCalShowUsers"
        Me.chkCalShowUsers.Size = New System.Drawing.Size(161, 17)
        Me.chkCalShowUsers.TabIndex = 6
        Me.chkCalShowUsers.Text = "Show Users on the Calendar"
        Me.chkCalShowUsers.UseVisualStyleBackColor = True
        '
        'cboCalView
        '
        Me.cboCalView.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.TblSettingsBindingSource, "tblSetCalView", True))
        Me.cboCalView.FormattingEnabled = True
        Me.cboCalView.Location = New System.Drawing.Point(142, 28)
        Me.cboCalView.Name = "cboCalView"
        Me.cboCalView.Size = New System.Drawing.Size(121, 21)
        Me.cboCalView.TabIndex = 5
        '
        'Label24
        '
        Me.Label24.Location = New System.Drawing.Point(6, 31)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(130, 34)
        Me.Label24.TabIndex = 3
        Me.Label24.Text = "Select the Default View of the Calendar:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'grpCalTime
        '
        Me.grpCalTime.Controls.Add(Me.timWorkEnd)
        Me.grpCalTime.Controls.Add(Me.Label23)
        Me.grpCalTime.Controls.Add(Me.timWorkStart)
        Me.grpCalTime.Location = New System.Drawing.Point(14, 98)
        Me.grpCalTime.Name = "grpCalTime"
        Me.grpCalTime.Size = New System.Drawing.Size(244, 100)
        Me.grpCalTime.TabIndex = 3
        Me.grpCalTime.TabStop = False
        Me.grpCalTime.Text = "Time Settings"
        '
        'timWorkEnd
        '
        Me.timWorkEnd.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.TblSettingsBindingSource, "tblSetCalWorkEnd", True))
        Me.timWorkEnd.EditValue = New Date(2009, 7, 2, 0, 0, 0, 0)
        Me.timWorkEnd.Location = New System.Drawing.Point(149, 56)
        Me.timWorkEnd.Name = "timWorkEnd"
        Me.timWorkEnd.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.timWorkEnd.Properties.Mask.EditMask = "t"
        Me.timWorkEnd.Size = New System.Drawing.Size(72, 20)
        Me.timWorkEnd.TabIndex = 3
        '
        'Label23
        '
        Me.Label23.Location = New System.Drawing.Point(13, 33)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(130, 54)
        Me.Label23.TabIndex = 2
        Me.Label23.Text = "Set the start and end times of your working day:"
        '
        'timWorkStart
        '
        Me.timWorkStart.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.TblSettingsBindingSource, "tblSetCalWorkStart", True))
        Me.timWorkStart.EditValue = New Date(2009, 7, 2, 0, 0, 0, 0)
        Me.timWorkStart.Location = New System.Drawing.Point(149, 30)
        Me.timWorkStart.Name = "timWorkStart"
        Me.timWorkStart.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.timWorkStart.Properties.Mask.BeepOnError = True
        Me.timWorkStart.Properties.Mask.EditMask = "t"
        Me.timWorkStart.Size = New System.Drawing.Size(72, 20)
        Me.timWorkStart.TabIndex = 1
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.Label21)
        Me.GroupBox9.Location = New System.Drawing.Point(14, 16)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(579, 76)
        Me.GroupBox9.TabIndex = 2
        Me.GroupBox9.TabStop = False
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(13, 19)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(309, 39)
        Me.Label21.TabIndex = 0
        Me.Label21.Text = "The settings on this tab define the look and feel of the Calendar." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "The Calendar i" & _
        "s only available in CleanersMate Plus."
        '
        'pgeQuoteMaster
        '
        Me.pgeQuoteMaster.Controls.Add(Me.btnQMSetup)
        Me.pgeQuoteMaster.Location = New System.Drawing.Point(4, 40)
        Me.pgeQuoteMaster.Name = "pgeQuoteMaster"
        Me.pgeQuoteMaster.Size = New System.Drawing.Size(608, 378)
        Me.pgeQuoteMaster.TabIndex = 13
        Me.pgeQuoteMaster.Text = "Quote Master"
        Me.pgeQuoteMaster.UseVisualStyleBackColor = True
        '
        'btnQMSetup
        '
        Me.btnQMSetup.Location = New System.Drawing.Point(222, 91)
        Me.btnQMSetup.Name = "btnQMSetup"
        Me.btnQMSetup.Size = New System.Drawing.Size(149, 23)
        Me.btnQMSetup.TabIndex = 0
        Me.btnQMSetup.Text = "Open Setup Form"
        Me.btnQMSetup.UseVisualStyleBackColor = True
        '
        'pgeTexting
        '
        Me.pgeTexting.Controls.Add(Me.grpSMSOptions)
        Me.pgeTexting.Location = New System.Drawing.Point(4, 40)
        Me.pgeTexting.Name = "pgeTexting"
        Me.pgeTexting.Padding = New System.Windows.Forms.Padding(3)
        Me.pgeTexting.Size = New System.Drawing.Size(608, 378)
        Me.pgeTexting.TabIndex = 14
        Me.pgeTexting.Text = "SMS Options"
        Me.pgeTexting.UseVisualStyleBackColor = True
        '
        'grpSMSOptions
        '
        Me.grpSMSOptions.Controls.Add(TblSettxtURLCreditLabel)
        Me.grpSMSOptions.Controls.Add(Me.TblSettxtURLCreditTextBox)
        Me.grpSMSOptions.Controls.Add(Me.lblSMSUserInfo)
        Me.grpSMSOptions.Controls.Add(Me.btnSMSTest)
        Me.grpSMSOptions.Controls.Add(Me.btnSMSEditURL)
        Me.grpSMSOptions.Controls.Add(Me.lblsmsURLInfo)
        Me.grpSMSOptions.Controls.Add(Me.lblsmsFromInfo)
        Me.grpSMSOptions.Controls.Add(TblSettxtFromLabel)
        Me.grpSMSOptions.Controls.Add(Me.TblSettxtFromTextBox)
        Me.grpSMSOptions.Controls.Add(Me.lblSMSInfo)
        Me.grpSMSOptions.Controls.Add(Me.lnkTextLocal)
        Me.grpSMSOptions.Controls.Add(Me.lblSMSSettings)
        Me.grpSMSOptions.Controls.Add(TblSettxtURLLabel)
        Me.grpSMSOptions.Controls.Add(Me.TblSettxtURLTextBox)
        Me.grpSMSOptions.Controls.Add(TblSettxtPassLabel)
        Me.grpSMSOptions.Controls.Add(Me.TblSettxtPassTextBox)
        Me.grpSMSOptions.Controls.Add(TblSettxtUserLabel)
        Me.grpSMSOptions.Controls.Add(Me.TblSettxtUserTextBox)
        Me.grpSMSOptions.Location = New System.Drawing.Point(14, 16)
        Me.grpSMSOptions.Name = "grpSMSOptions"
        Me.grpSMSOptions.Size = New System.Drawing.Size(575, 344)
        Me.grpSMSOptions.TabIndex = 0
        Me.grpSMSOptions.TabStop = False
        '
        'TblSettxtURLCreditTextBox
        '
        Me.TblSettxtURLCreditTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblSettingsBindingSource, "tblSettxtURLCredit", True))
        Me.TblSettxtURLCreditTextBox.Enabled = False
        Me.TblSettxtURLCreditTextBox.Location = New System.Drawing.Point(118, 277)
        Me.TblSettxtURLCreditTextBox.Name = "TblSettxtURLCreditTextBox"
        Me.TblSettxtURLCreditTextBox.Size = New System.Drawing.Size(216, 20)
        Me.TblSettxtURLCreditTextBox.TabIndex = 17
        '
        'lblSMSUserInfo
        '
        Me.lblSMSUserInfo.AutoSize = True
        Me.lblSMSUserInfo.Location = New System.Drawing.Point(285, 155)
        Me.lblSMSUserInfo.Name = "lblSMSUserInfo"
        Me.lblSMSUserInfo.Size = New System.Drawing.Size(230, 13)
        Me.lblSMSUserInfo.TabIndex = 15
        Me.lblSMSUserInfo.Text = "The email address you registered at Text Local."
        '
        'btnSMSTest
        '
        Me.btnSMSTest.Location = New System.Drawing.Point(341, 176)
        Me.btnSMSTest.Name = "btnSMSTest"
        Me.btnSMSTest.Size = New System.Drawing.Size(134, 23)
        Me.btnSMSTest.TabIndex = 3
        Me.btnSMSTest.Text = "Test SMS Settings"
        Me.btnSMSTest.UseVisualStyleBackColor = True
        '
        'btnSMSEditURL
        '
        Me.btnSMSEditURL.Location = New System.Drawing.Point(341, 250)
        Me.btnSMSEditURL.Name = "btnSMSEditURL"
        Me.btnSMSEditURL.Size = New System.Drawing.Size(75, 23)
        Me.btnSMSEditURL.TabIndex = 4
        Me.btnSMSEditURL.Text = "Edit URL's"
        Me.btnSMSEditURL.UseVisualStyleBackColor = True
        '
        'lblsmsURLInfo
        '
        Me.lblsmsURLInfo.AutoSize = True
        Me.lblsmsURLInfo.Location = New System.Drawing.Point(118, 308)
        Me.lblsmsURLInfo.Name = "lblsmsURLInfo"
        Me.lblsmsURLInfo.Size = New System.Drawing.Size(364, 13)
        Me.lblsmsURLInfo.TabIndex = 12
        Me.lblsmsURLInfo.Text = "Do not edit the URL's unless requested to do so by the program developers."
        '
        'lblsmsFromInfo
        '
        Me.lblsmsFromInfo.AutoSize = True
        Me.lblsmsFromInfo.Location = New System.Drawing.Point(225, 208)
        Me.lblsmsFromInfo.Name = "lblsmsFromInfo"
        Me.lblsmsFromInfo.Size = New System.Drawing.Size(327, 13)
        Me.lblsmsFromInfo.TabIndex = 11
        Me.lblsmsFromInfo.Text = "(3-11 characters)    The name/number that the text will be sent from."
        '
        'TblSettxtFromTextBox
        '
        Me.TblSettxtFromTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblSettingsBindingSource, "tblSettxtFrom", True))
        Me.TblSettxtFromTextBox.Location = New System.Drawing.Point(118, 204)
        Me.TblSettxtFromTextBox.Name = "TblSettxtFromTextBox"
        Me.TblSettxtFromTextBox.Size = New System.Drawing.Size(100, 20)
        Me.TblSettxtFromTextBox.TabIndex = 2
        '
        'lblSMSInfo
        '
        Me.lblSMSInfo.AutoSize = True
        Me.lblSMSInfo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSMSInfo.Location = New System.Drawing.Point(36, 124)
        Me.lblSMSInfo.Name = "lblSMSInfo"
        Me.lblSMSInfo.Size = New System.Drawing.Size(314, 13)
        Me.lblSMSInfo.TabIndex = 8
        Me.lblSMSInfo.Text = "Enter your Text Local username and password below.:"
        '
        'lnkTextLocal
        '
        Me.lnkTextLocal.AutoSize = True
        Me.lnkTextLocal.Location = New System.Drawing.Point(6, 85)
        Me.lnkTextLocal.Name = "lnkTextLocal"
        Me.lnkTextLocal.Size = New System.Drawing.Size(121, 13)
        Me.lnkTextLocal.TabIndex = 7
        Me.lnkTextLocal.TabStop = True
        Me.lnkTextLocal.Text = "http://www.txtlocal.com"
        '
        'lblSMSSettings
        '
        Me.lblSMSSettings.AutoSize = True
        Me.lblSMSSettings.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSMSSettings.Location = New System.Drawing.Point(7, 20)
        Me.lblSMSSettings.Name = "lblSMSSettings"
        Me.lblSMSSettings.Size = New System.Drawing.Size(532, 52)
        Me.lblSMSSettings.TabIndex = 6
        Me.lblSMSSettings.Text = resources.GetString("lblSMSSettings.Text")
        '
        'TblSettxtURLTextBox
        '
        Me.TblSettxtURLTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblSettingsBindingSource, "tblSettxtURL", True))
        Me.TblSettxtURLTextBox.Enabled = False
        Me.TblSettxtURLTextBox.Location = New System.Drawing.Point(118, 251)
        Me.TblSettxtURLTextBox.Name = "TblSettxtURLTextBox"
        Me.TblSettxtURLTextBox.Size = New System.Drawing.Size(216, 20)
        Me.TblSettxtURLTextBox.TabIndex = 5
        '
        'TblSettxtPassTextBox
        '
        Me.TblSettxtPassTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblSettingsBindingSource, "tblSettxtPass", True))
        Me.TblSettxtPassTextBox.Location = New System.Drawing.Point(118, 178)
        Me.TblSettxtPassTextBox.Name = "TblSettxtPassTextBox"
        Me.TblSettxtPassTextBox.Size = New System.Drawing.Size(160, 20)
        Me.TblSettxtPassTextBox.TabIndex = 1
        '
        'TblSettxtUserTextBox
        '
        Me.TblSettxtUserTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblSettingsBindingSource, "tblSettxtUser", True))
        Me.TblSettxtUserTextBox.Location = New System.Drawing.Point(118, 152)
        Me.TblSettxtUserTextBox.Name = "TblSettxtUserTextBox"
        Me.TblSettxtUserTextBox.Size = New System.Drawing.Size(160, 20)
        Me.TblSettxtUserTextBox.TabIndex = 0
        '
        'TblSettingsTableAdapter
        '
        Me.TblSettingsTableAdapter.ClearBeforeFill = True
        '
        'opnFile
        '
        Me.opnFile.FileName = "OpenFileDialog1"
        '
        'TblUsersTableAdapter
        '
        Me.TblUsersTableAdapter.ClearBeforeFill = True
        '
        'PlUserRoleTableAdapter
        '
        Me.PlUserRoleTableAdapter.ClearBeforeFill = True
        '
        'opnFileSig
        '
        Me.opnFileSig.FileName = "opnFileSig"
        '
        'TblClientTableAdapter
        '
        Me.TblClientTableAdapter.ClearBeforeFill = True
        '
        'UpdateTimer
        '
        Me.UpdateTimer.Interval = 1000
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'PlResourcesTableAdapter
        '
        Me.PlResourcesTableAdapter.ClearBeforeFill = True
        '
        'fldrbrwsrClientFiles
        '
        Me.fldrbrwsrClientFiles.Description = "Select location to save Client Files to:"
        Me.fldrbrwsrClientFiles.RootFolder = System.Environment.SpecialFolder.MyComputer
        '
        'frmSettings
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(626, 476)
        Me.Controls.Add(Me.tabSettings)
        Me.Controls.Add(Me.pnlButtons)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmSettings"
        Me.Padding = New System.Windows.Forms.Padding(5)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Settings"
        Me.pnlButtons.ResumeLayout(False)
        Me.tabSettings.ResumeLayout(False)
        Me.pgeDetails.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.TblSettingsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CleanersmateDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlFilesLocation.ResumeLayout(False)
        Me.pnlFilesLocation.PerformLayout()
        CType(Me.grpClientFilesLocation.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pgeLogo.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.TblSetInvLogoPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblSetLogoPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pgeGeneral.ResumeLayout(False)
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.grpGeneral.ResumeLayout(False)
        Me.pgeInvoices.ResumeLayout(False)
        Me.grpInvoiceAmt.ResumeLayout(False)
        Me.grpInvoiceAmt.PerformLayout()
        Me.grpInvSettings.ResumeLayout(False)
        Me.grpInvSettings.PerformLayout()
        Me.grpInvoice1.ResumeLayout(False)
        Me.grpInvoice1.PerformLayout()
        CType(Me.TblSetInvStartNumNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pgeInvoiceEmail.ResumeLayout(False)
        Me.pgeInvoiceEmail.PerformLayout()
        Me.pgeQuotes.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.TblSetQuoStartNumNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pgeQuoteEmail.ResumeLayout(False)
        Me.pgeQuoteEmail.PerformLayout()
        Me.pgeUsers.ResumeLayout(False)
        Me.grpUsers.ResumeLayout(False)
        Me.grpUsers.PerformLayout()
        CType(Me.TblUsersBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PlUserRoleBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblUsersSignaturePictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pgeImport.ResumeLayout(False)
        Me.grpImport.ResumeLayout(False)
        Me.grpImport.PerformLayout()
        CType(Me.dgvCSVImport, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblClientDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblClientBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pgeBackup.ResumeLayout(False)
        Me.grpBackup.ResumeLayout(False)
        Me.grpBackup.PerformLayout()
        Me.pgeBulkEmail.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        CType(Me.TblSetSMTPPortNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpBulkMailAdvanced.ResumeLayout(False)
        Me.grpBulkMailAdvanced.PerformLayout()
        CType(Me.TblSetSMTPBlockDelayNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblSetSMTPBlockNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblSetSMTPMessDelayNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pgeRegion.ResumeLayout(False)
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        CType(Me.TblSetRegionIDSpinEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pgeCalendar.ResumeLayout(False)
        Me.grpCalUserUpdate.ResumeLayout(False)
        Me.grpCalUserUpdate.PerformLayout()
        CType(Me.PlResourcesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpCalView.ResumeLayout(False)
        Me.grpCalView.PerformLayout()
        Me.grpCalTime.ResumeLayout(False)
        CType(Me.timWorkEnd.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.timWorkStart.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.pgeQuoteMaster.ResumeLayout(False)
        Me.pgeTexting.ResumeLayout(False)
        Me.grpSMSOptions.ResumeLayout(False)
        Me.grpSMSOptions.PerformLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
