Partial Class Invoice
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Invoice))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim InvInvoiceTypeIDLabel As System.Windows.Forms.Label
        Dim InvInvoiceTermsIDLabel As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim InvInvoiceOurRefLabel As System.Windows.Forms.Label
        Dim InvInvoiceTheirRefLabel As System.Windows.Forms.Label
        Dim InvInvoiceCreated_dtLabel As System.Windows.Forms.Label
        Dim InvInvoiceSent_dtLabel As System.Windows.Forms.Label
        Dim InvInvoiceNotesLabel As System.Windows.Forms.Label
        Dim InvInvoiceDeliveryChargeLabel As System.Windows.Forms.Label
        Dim InvInvoiceTotalLabel As System.Windows.Forms.Label
        Dim InvInvoiceSubTotalLabel As System.Windows.Forms.Label
        Dim InvInvoiceSourceIDLabel As System.Windows.Forms.Label
        Dim InvPrintDeliveryLabel As System.Windows.Forms.Label
        Dim InvInvoicePaid_dtLabel As System.Windows.Forms.Label
        Me.lblTax = New System.Windows.Forms.Label
        Me.InvInvoiceCommentsLabel = New System.Windows.Forms.Label
        Me.InvInvoiceIDLabel = New System.Windows.Forms.Label
        Me.CleanersmateDataSet = New CleanersMate.cleanersmateDataSet
        Me.TblInvoiceBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TblInvoiceTableAdapter = New CleanersMate.cleanersmateDataSetTableAdapters.tblInvoiceTableAdapter
        Me.TblInvoiceDetailsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TblInvoiceDetailsTableAdapter = New CleanersMate.cleanersmateDataSetTableAdapters.tblInvoiceDetailsTableAdapter
        Me.TblClientTableAdapter = New CleanersMate.cleanersmateDataSetTableAdapters.tblClientTableAdapter
        Me.PlPaymentTermsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PlPaymentTermsTableAdapter = New CleanersMate.cleanersmateDataSetTableAdapters.plPaymentTermsTableAdapter
        Me.pnlButtons = New System.Windows.Forms.Panel
        Me.btnCancel = New System.Windows.Forms.Button
        Me.btnSave = New System.Windows.Forms.Button
        Me.pnlInvoice = New System.Windows.Forms.Panel
        Me.grpClientTel = New System.Windows.Forms.GroupBox
        Me.lblWorkTel = New System.Windows.Forms.Label
        Me.lblMobile = New System.Windows.Forms.Label
        Me.lblTel = New System.Windows.Forms.Label
        Me.InvInvoicePaid_dtNullDateTimePicker = New ProjectMentor.Windows.Controls.NullDateTimePicker
        Me.InvPrintDeliveryCheckBox = New System.Windows.Forms.CheckBox
        Me.InvInvoiceSourceIDComboBox = New System.Windows.Forms.ComboBox
        Me.PlInvoiceSourceBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.InvInvoiceNumberTextBox = New System.Windows.Forms.TextBox
        Me.lblTitle = New System.Windows.Forms.Label
        Me.InvInvoiceSubTotalTextBox = New System.Windows.Forms.TextBox
        Me.InVatTotalTextBox = New System.Windows.Forms.TextBox
        Me.InvInvoiceTotalTextBox = New System.Windows.Forms.TextBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.pnlInvoiceDetails = New System.Windows.Forms.Panel
        Me.TblInvoiceDetailsDataGridView = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.detDetailsServiceID = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.PlServiceBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.detDetailsTotal = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewCheckBoxColumn1 = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.clmView = New System.Windows.Forms.DataGridViewImageColumn
        Me.detDetailsVATValue = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel
        Me.NewToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.OpenToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.DeleteToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.InvServicesSummaryTextBox = New System.Windows.Forms.TextBox
        Me.invInvoiceCreated_dtNullDateTimePicker = New ProjectMentor.Windows.Controls.NullDateTimePicker
        Me.InvInvoiceSent_dtNullDateTimePicker = New ProjectMentor.Windows.Controls.NullDateTimePicker
        Me.InvInvoiceTypeIDTextBox = New System.Windows.Forms.TextBox
        Me.InvInvoiceTermsIDComboBox = New System.Windows.Forms.ComboBox
        Me.InvClientIDTextBox = New System.Windows.Forms.TextBox
        Me.grpInvoiceClient = New System.Windows.Forms.GroupBox
        Me.imgHelpGoTo = New System.Windows.Forms.PictureBox
        Me.imgRefresh = New System.Windows.Forms.PictureBox
        Me.rtxtClient = New System.Windows.Forms.RichTextBox
        Me.InvSeqQuoTextBox = New System.Windows.Forms.TextBox
        Me.InvSeqInvTextBox = New System.Windows.Forms.TextBox
        Me.InvInvoiceOurRefTextBox = New System.Windows.Forms.TextBox
        Me.InvInvoiceTheirRefTextBox = New System.Windows.Forms.TextBox
        Me.InvInvoiceCommentsTextBox = New System.Windows.Forms.TextBox
        Me.InvInvoiceNotesTextBox = New System.Windows.Forms.TextBox
        Me.InvInvoiceDeliveryChargeTextBox = New System.Windows.Forms.TextBox
        Me.TblInvoiceBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.TblInvoiceBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.stpbtnPrint = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.stpbtnSchedule = New System.Windows.Forms.ToolStripButton
        Me.stpsepSchedule = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton
        Me.stpsepConvert = New System.Windows.Forms.ToolStripSeparator
        Me.stpbtnConvert = New System.Windows.Forms.ToolStripButton
        Me.InvInvoiceIDTextBox = New System.Windows.Forms.TextBox
        Me.InvVATValueTextBox = New System.Windows.Forms.TextBox
        Me.PlServiceTableAdapter = New CleanersMate.cleanersmateDataSetTableAdapters.plServiceTableAdapter
        Me.errProv = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.TblClientBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PlInvoiceSourceTableAdapter = New CleanersMate.cleanersmateDataSetTableAdapters.plInvoiceSourceTableAdapter
        Me.SchedulerStorage1 = New DevExpress.XtraScheduler.SchedulerStorage(Me.components)
        Me.TblAppointmentBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TblAppointmentTableAdapter = New CleanersMate.cleanersmateDataSetTableAdapters.tblAppointmentTableAdapter
        InvInvoiceTypeIDLabel = New System.Windows.Forms.Label
        InvInvoiceTermsIDLabel = New System.Windows.Forms.Label
        Label1 = New System.Windows.Forms.Label
        InvInvoiceOurRefLabel = New System.Windows.Forms.Label
        InvInvoiceTheirRefLabel = New System.Windows.Forms.Label
        InvInvoiceCreated_dtLabel = New System.Windows.Forms.Label
        InvInvoiceSent_dtLabel = New System.Windows.Forms.Label
        InvInvoiceNotesLabel = New System.Windows.Forms.Label
        InvInvoiceDeliveryChargeLabel = New System.Windows.Forms.Label
        InvInvoiceTotalLabel = New System.Windows.Forms.Label
        InvInvoiceSubTotalLabel = New System.Windows.Forms.Label
        InvInvoiceSourceIDLabel = New System.Windows.Forms.Label
        InvPrintDeliveryLabel = New System.Windows.Forms.Label
        InvInvoicePaid_dtLabel = New System.Windows.Forms.Label
        CType(Me.CleanersmateDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblInvoiceBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblInvoiceDetailsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PlPaymentTermsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlButtons.SuspendLayout()
        Me.pnlInvoice.SuspendLayout()
        Me.grpClientTel.SuspendLayout()
        CType(Me.PlInvoiceSourceBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlInvoiceDetails.SuspendLayout()
        CType(Me.TblInvoiceDetailsDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PlServiceBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStrip1.SuspendLayout()
        Me.grpInvoiceClient.SuspendLayout()
        CType(Me.imgHelpGoTo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgRefresh, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblInvoiceBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TblInvoiceBindingNavigator.SuspendLayout()
        CType(Me.errProv, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblClientBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SchedulerStorage1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblAppointmentBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'InvInvoiceTypeIDLabel
        '
        InvInvoiceTypeIDLabel.AutoSize = True
        InvInvoiceTypeIDLabel.Location = New System.Drawing.Point(266, 50)
        InvInvoiceTypeIDLabel.Name = "InvInvoiceTypeIDLabel"
        InvInvoiceTypeIDLabel.Size = New System.Drawing.Size(103, 13)
        InvInvoiceTypeIDLabel.TabIndex = 49
        InvInvoiceTypeIDLabel.Text = "inv Invoice Type ID:"
        InvInvoiceTypeIDLabel.Visible = False
        '
        'InvInvoiceTermsIDLabel
        '
        InvInvoiceTermsIDLabel.AutoSize = True
        InvInvoiceTermsIDLabel.Location = New System.Drawing.Point(491, 214)
        InvInvoiceTermsIDLabel.Name = "InvInvoiceTermsIDLabel"
        InvInvoiceTermsIDLabel.Size = New System.Drawing.Size(46, 13)
        InvInvoiceTermsIDLabel.TabIndex = 47
        InvInvoiceTermsIDLabel.Text = "Terms: *"
        '
        'Label1
        '
        Label1.Location = New System.Drawing.Point(308, 66)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(62, 13)
        Label1.TabIndex = 46
        Label1.Text = "Client No:"
        Label1.Visible = False
        '
        'InvInvoiceOurRefLabel
        '
        InvInvoiceOurRefLabel.AutoSize = True
        InvInvoiceOurRefLabel.Location = New System.Drawing.Point(491, 81)
        InvInvoiceOurRefLabel.Name = "InvInvoiceOurRefLabel"
        InvInvoiceOurRefLabel.Size = New System.Drawing.Size(47, 13)
        InvInvoiceOurRefLabel.TabIndex = 31
        InvInvoiceOurRefLabel.Text = "Our Ref:"
        '
        'InvInvoiceTheirRefLabel
        '
        InvInvoiceTheirRefLabel.AutoSize = True
        InvInvoiceTheirRefLabel.Location = New System.Drawing.Point(491, 103)
        InvInvoiceTheirRefLabel.Name = "InvInvoiceTheirRefLabel"
        InvInvoiceTheirRefLabel.Size = New System.Drawing.Size(56, 13)
        InvInvoiceTheirRefLabel.TabIndex = 34
        InvInvoiceTheirRefLabel.Text = "Client Ref:"
        '
        'InvInvoiceCreated_dtLabel
        '
        InvInvoiceCreated_dtLabel.AutoSize = True
        InvInvoiceCreated_dtLabel.Location = New System.Drawing.Point(491, 149)
        InvInvoiceCreated_dtLabel.Name = "InvInvoiceCreated_dtLabel"
        InvInvoiceCreated_dtLabel.Size = New System.Drawing.Size(47, 13)
        InvInvoiceCreated_dtLabel.TabIndex = 36
        InvInvoiceCreated_dtLabel.Text = "Created:"
        '
        'InvInvoiceSent_dtLabel
        '
        InvInvoiceSent_dtLabel.AutoSize = True
        InvInvoiceSent_dtLabel.Location = New System.Drawing.Point(491, 171)
        InvInvoiceSent_dtLabel.Name = "InvInvoiceSent_dtLabel"
        InvInvoiceSent_dtLabel.Size = New System.Drawing.Size(32, 13)
        InvInvoiceSent_dtLabel.TabIndex = 37
        InvInvoiceSent_dtLabel.Text = "Sent:"
        '
        'InvInvoiceNotesLabel
        '
        InvInvoiceNotesLabel.Location = New System.Drawing.Point(12, 526)
        InvInvoiceNotesLabel.Name = "InvInvoiceNotesLabel"
        InvInvoiceNotesLabel.Size = New System.Drawing.Size(97, 66)
        InvInvoiceNotesLabel.TabIndex = 40
        InvInvoiceNotesLabel.Text = "Internal Notes:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Does not appear" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "on Invoice)"
        '
        'InvInvoiceDeliveryChargeLabel
        '
        InvInvoiceDeliveryChargeLabel.AutoSize = True
        InvInvoiceDeliveryChargeLabel.Location = New System.Drawing.Point(579, 523)
        InvInvoiceDeliveryChargeLabel.Name = "InvInvoiceDeliveryChargeLabel"
        InvInvoiceDeliveryChargeLabel.Size = New System.Drawing.Size(85, 13)
        InvInvoiceDeliveryChargeLabel.TabIndex = 42
        InvInvoiceDeliveryChargeLabel.Text = "Delivery Charge:"
        '
        'InvInvoiceTotalLabel
        '
        InvInvoiceTotalLabel.AutoSize = True
        InvInvoiceTotalLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        InvInvoiceTotalLabel.Location = New System.Drawing.Point(579, 615)
        InvInvoiceTotalLabel.Name = "InvInvoiceTotalLabel"
        InvInvoiceTotalLabel.Size = New System.Drawing.Size(40, 13)
        InvInvoiceTotalLabel.TabIndex = 54
        InvInvoiceTotalLabel.Text = "Total:"
        '
        'InvInvoiceSubTotalLabel
        '
        InvInvoiceSubTotalLabel.AutoSize = True
        InvInvoiceSubTotalLabel.Location = New System.Drawing.Point(579, 497)
        InvInvoiceSubTotalLabel.Name = "InvInvoiceSubTotalLabel"
        InvInvoiceSubTotalLabel.Size = New System.Drawing.Size(56, 13)
        InvInvoiceSubTotalLabel.TabIndex = 56
        InvInvoiceSubTotalLabel.Text = "Sub Total:"
        '
        'InvInvoiceSourceIDLabel
        '
        InvInvoiceSourceIDLabel.AutoSize = True
        InvInvoiceSourceIDLabel.Location = New System.Drawing.Point(491, 125)
        InvInvoiceSourceIDLabel.Name = "InvInvoiceSourceIDLabel"
        InvInvoiceSourceIDLabel.Size = New System.Drawing.Size(51, 13)
        InvInvoiceSourceIDLabel.TabIndex = 59
        InvInvoiceSourceIDLabel.Text = "Source: *"
        '
        'InvPrintDeliveryLabel
        '
        InvPrintDeliveryLabel.AutoSize = True
        InvPrintDeliveryLabel.Location = New System.Drawing.Point(579, 549)
        InvPrintDeliveryLabel.Name = "InvPrintDeliveryLabel"
        InvPrintDeliveryLabel.Size = New System.Drawing.Size(76, 13)
        InvPrintDeliveryLabel.TabIndex = 60
        InvPrintDeliveryLabel.Text = "Hide Delivery?"
        '
        'InvInvoicePaid_dtLabel
        '
        InvInvoicePaid_dtLabel.AutoSize = True
        InvInvoicePaid_dtLabel.Location = New System.Drawing.Point(491, 193)
        InvInvoicePaid_dtLabel.Name = "InvInvoicePaid_dtLabel"
        InvInvoicePaid_dtLabel.Size = New System.Drawing.Size(31, 13)
        InvInvoicePaid_dtLabel.TabIndex = 65
        InvInvoicePaid_dtLabel.Text = "Paid:"
        '
        'lblTax
        '
        Me.lblTax.AutoSize = True
        Me.lblTax.Location = New System.Drawing.Point(579, 575)
        Me.lblTax.Name = "lblTax"
        Me.lblTax.Size = New System.Drawing.Size(26, 13)
        Me.lblTax.TabIndex = 55
        Me.lblTax.Text = "Vat:"
        '
        'InvInvoiceCommentsLabel
        '
        Me.InvInvoiceCommentsLabel.AutoSize = True
        Me.InvInvoiceCommentsLabel.Location = New System.Drawing.Point(12, 497)
        Me.InvInvoiceCommentsLabel.Name = "InvInvoiceCommentsLabel"
        Me.InvInvoiceCommentsLabel.Size = New System.Drawing.Size(97, 13)
        Me.InvInvoiceCommentsLabel.TabIndex = 38
        Me.InvInvoiceCommentsLabel.Text = "Invoice Comments:"
        '
        'InvInvoiceIDLabel
        '
        Me.InvInvoiceIDLabel.AutoSize = True
        Me.InvInvoiceIDLabel.Location = New System.Drawing.Point(491, 56)
        Me.InvInvoiceIDLabel.Name = "InvInvoiceIDLabel"
        Me.InvInvoiceIDLabel.Size = New System.Drawing.Size(62, 13)
        Me.InvInvoiceIDLabel.TabIndex = 29
        Me.InvInvoiceIDLabel.Text = "Invoice No:"
        '
        'CleanersmateDataSet
        '
        Me.CleanersmateDataSet.DataSetName = "cleanersmateDataSet"
        Me.CleanersmateDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TblInvoiceBindingSource
        '
        Me.TblInvoiceBindingSource.DataMember = "tblInvoice"
        Me.TblInvoiceBindingSource.DataSource = Me.CleanersmateDataSet
        '
        'TblInvoiceTableAdapter
        '
        Me.TblInvoiceTableAdapter.ClearBeforeFill = True
        '
        'TblInvoiceDetailsBindingSource
        '
        Me.TblInvoiceDetailsBindingSource.DataMember = "tblInvoicetblInvoiceDetails"
        Me.TblInvoiceDetailsBindingSource.DataSource = Me.TblInvoiceBindingSource
        '
        'TblInvoiceDetailsTableAdapter
        '
        Me.TblInvoiceDetailsTableAdapter.ClearBeforeFill = True
        '
        'TblClientTableAdapter
        '
        Me.TblClientTableAdapter.ClearBeforeFill = True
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
        'pnlButtons
        '
        Me.pnlButtons.BackColor = System.Drawing.SystemColors.Control
        Me.pnlButtons.Controls.Add(Me.btnCancel)
        Me.pnlButtons.Controls.Add(Me.btnSave)
        Me.pnlButtons.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlButtons.Location = New System.Drawing.Point(0, 652)
        Me.pnlButtons.Name = "pnlButtons"
        Me.pnlButtons.Size = New System.Drawing.Size(825, 40)
        Me.pnlButtons.TabIndex = 28
        '
        'btnCancel
        '
        Me.btnCancel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancel.Image = CType(resources.GetObject("btnCancel.Image"), System.Drawing.Image)
        Me.btnCancel.Location = New System.Drawing.Point(674, 6)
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
        Me.btnSave.Location = New System.Drawing.Point(577, 6)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.btnSave.Size = New System.Drawing.Size(91, 27)
        Me.btnSave.TabIndex = 0
        Me.btnSave.Text = "Save"
        Me.btnSave.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnSave.UseVisualStyleBackColor = True
        '
        'pnlInvoice
        '
        Me.pnlInvoice.BackColor = System.Drawing.SystemColors.Control
        Me.pnlInvoice.Controls.Add(Me.grpClientTel)
        Me.pnlInvoice.Controls.Add(Me.InvInvoicePaid_dtNullDateTimePicker)
        Me.pnlInvoice.Controls.Add(InvInvoicePaid_dtLabel)
        Me.pnlInvoice.Controls.Add(InvPrintDeliveryLabel)
        Me.pnlInvoice.Controls.Add(Me.InvPrintDeliveryCheckBox)
        Me.pnlInvoice.Controls.Add(InvInvoiceSourceIDLabel)
        Me.pnlInvoice.Controls.Add(Me.InvInvoiceSourceIDComboBox)
        Me.pnlInvoice.Controls.Add(Me.InvInvoiceNumberTextBox)
        Me.pnlInvoice.Controls.Add(Me.lblTitle)
        Me.pnlInvoice.Controls.Add(InvInvoiceSubTotalLabel)
        Me.pnlInvoice.Controls.Add(Me.InvInvoiceSubTotalTextBox)
        Me.pnlInvoice.Controls.Add(Me.lblTax)
        Me.pnlInvoice.Controls.Add(Me.InVatTotalTextBox)
        Me.pnlInvoice.Controls.Add(InvInvoiceTotalLabel)
        Me.pnlInvoice.Controls.Add(Me.InvInvoiceTotalTextBox)
        Me.pnlInvoice.Controls.Add(Me.PictureBox1)
        Me.pnlInvoice.Controls.Add(Me.pnlInvoiceDetails)
        Me.pnlInvoice.Controls.Add(Me.invInvoiceCreated_dtNullDateTimePicker)
        Me.pnlInvoice.Controls.Add(Me.InvInvoiceSent_dtNullDateTimePicker)
        Me.pnlInvoice.Controls.Add(InvInvoiceTypeIDLabel)
        Me.pnlInvoice.Controls.Add(Me.InvInvoiceTypeIDTextBox)
        Me.pnlInvoice.Controls.Add(InvInvoiceTermsIDLabel)
        Me.pnlInvoice.Controls.Add(Me.InvInvoiceTermsIDComboBox)
        Me.pnlInvoice.Controls.Add(Label1)
        Me.pnlInvoice.Controls.Add(Me.InvClientIDTextBox)
        Me.pnlInvoice.Controls.Add(Me.grpInvoiceClient)
        Me.pnlInvoice.Controls.Add(Me.InvInvoiceIDLabel)
        Me.pnlInvoice.Controls.Add(InvInvoiceOurRefLabel)
        Me.pnlInvoice.Controls.Add(Me.InvInvoiceOurRefTextBox)
        Me.pnlInvoice.Controls.Add(InvInvoiceTheirRefLabel)
        Me.pnlInvoice.Controls.Add(Me.InvInvoiceTheirRefTextBox)
        Me.pnlInvoice.Controls.Add(InvInvoiceCreated_dtLabel)
        Me.pnlInvoice.Controls.Add(InvInvoiceSent_dtLabel)
        Me.pnlInvoice.Controls.Add(Me.InvInvoiceCommentsLabel)
        Me.pnlInvoice.Controls.Add(Me.InvInvoiceCommentsTextBox)
        Me.pnlInvoice.Controls.Add(InvInvoiceNotesLabel)
        Me.pnlInvoice.Controls.Add(Me.InvInvoiceNotesTextBox)
        Me.pnlInvoice.Controls.Add(InvInvoiceDeliveryChargeLabel)
        Me.pnlInvoice.Controls.Add(Me.InvInvoiceDeliveryChargeTextBox)
        Me.pnlInvoice.Controls.Add(Me.TblInvoiceBindingNavigator)
        Me.pnlInvoice.Controls.Add(Me.InvInvoiceIDTextBox)
        Me.pnlInvoice.Controls.Add(Me.InvVATValueTextBox)
        Me.pnlInvoice.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlInvoice.Location = New System.Drawing.Point(0, 0)
        Me.pnlInvoice.Name = "pnlInvoice"
        Me.pnlInvoice.Size = New System.Drawing.Size(825, 652)
        Me.pnlInvoice.TabIndex = 29
        '
        'grpClientTel
        '
        Me.grpClientTel.Controls.Add(Me.lblWorkTel)
        Me.grpClientTel.Controls.Add(Me.lblMobile)
        Me.grpClientTel.Controls.Add(Me.lblTel)
        Me.grpClientTel.Location = New System.Drawing.Point(319, 149)
        Me.grpClientTel.Name = "grpClientTel"
        Me.grpClientTel.Size = New System.Drawing.Size(162, 83)
        Me.grpClientTel.TabIndex = 66
        Me.grpClientTel.TabStop = False
        Me.grpClientTel.Text = "Client Numbers:"
        '
        'lblWorkTel
        '
        Me.lblWorkTel.Location = New System.Drawing.Point(8, 39)
        Me.lblWorkTel.Name = "lblWorkTel"
        Me.lblWorkTel.Size = New System.Drawing.Size(147, 15)
        Me.lblWorkTel.TabIndex = 2
        Me.lblWorkTel.Text = "Work:"
        '
        'lblMobile
        '
        Me.lblMobile.Location = New System.Drawing.Point(8, 55)
        Me.lblMobile.Name = "lblMobile"
        Me.lblMobile.Size = New System.Drawing.Size(147, 15)
        Me.lblMobile.TabIndex = 1
        Me.lblMobile.Text = "Mobile:"
        '
        'lblTel
        '
        Me.lblTel.Location = New System.Drawing.Point(8, 23)
        Me.lblTel.Name = "lblTel"
        Me.lblTel.Size = New System.Drawing.Size(148, 15)
        Me.lblTel.TabIndex = 0
        Me.lblTel.Text = "Home:"
        '
        'InvInvoicePaid_dtNullDateTimePicker
        '
        Me.InvInvoicePaid_dtNullDateTimePicker.CustomFormat = "dd MMMM yyyy"
        Me.InvInvoicePaid_dtNullDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TblInvoiceBindingSource, "invInvoicePaid_dt", True))
        Me.InvInvoicePaid_dtNullDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.InvInvoicePaid_dtNullDateTimePicker.Location = New System.Drawing.Point(637, 189)
        Me.InvInvoicePaid_dtNullDateTimePicker.Name = "InvInvoicePaid_dtNullDateTimePicker"
        Me.InvInvoicePaid_dtNullDateTimePicker.Size = New System.Drawing.Size(145, 20)
        Me.InvInvoicePaid_dtNullDateTimePicker.TabIndex = 64
        Me.InvInvoicePaid_dtNullDateTimePicker.Value = New Date(2008, 9, 18, 22, 30, 37, 100)
        '
        'InvPrintDeliveryCheckBox
        '
        Me.InvPrintDeliveryCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.TblInvoiceBindingSource, "invPrintDelivery", True))
        Me.InvPrintDeliveryCheckBox.Location = New System.Drawing.Point(751, 546)
        Me.InvPrintDeliveryCheckBox.Name = "InvPrintDeliveryCheckBox"
        Me.InvPrintDeliveryCheckBox.Size = New System.Drawing.Size(23, 24)
        Me.InvPrintDeliveryCheckBox.TabIndex = 61
        Me.ToolTip1.SetToolTip(Me.InvPrintDeliveryCheckBox, "Hide the Delivery charge on the printed Invoice?")
        '
        'InvInvoiceSourceIDComboBox
        '
        Me.InvInvoiceSourceIDComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.TblInvoiceBindingSource, "invInvoiceSourceID", True))
        Me.InvInvoiceSourceIDComboBox.DataSource = Me.PlInvoiceSourceBindingSource
        Me.InvInvoiceSourceIDComboBox.DisplayMember = "plSourceValue"
        Me.InvInvoiceSourceIDComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.InvInvoiceSourceIDComboBox.FormattingEnabled = True
        Me.InvInvoiceSourceIDComboBox.Location = New System.Drawing.Point(637, 122)
        Me.InvInvoiceSourceIDComboBox.Name = "InvInvoiceSourceIDComboBox"
        Me.InvInvoiceSourceIDComboBox.Size = New System.Drawing.Size(127, 21)
        Me.InvInvoiceSourceIDComboBox.TabIndex = 2
        Me.InvInvoiceSourceIDComboBox.ValueMember = "plSourceID"
        '
        'PlInvoiceSourceBindingSource
        '
        Me.PlInvoiceSourceBindingSource.DataMember = "plInvoiceSource"
        Me.PlInvoiceSourceBindingSource.DataSource = Me.CleanersmateDataSet
        '
        'InvInvoiceNumberTextBox
        '
        Me.InvInvoiceNumberTextBox.BackColor = System.Drawing.SystemColors.Control
        Me.InvInvoiceNumberTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.InvInvoiceNumberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblInvoiceBindingSource, "invInvoiceNumber", True))
        Me.InvInvoiceNumberTextBox.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InvInvoiceNumberTextBox.ForeColor = System.Drawing.Color.DarkBlue
        Me.InvInvoiceNumberTextBox.Location = New System.Drawing.Point(637, 57)
        Me.InvInvoiceNumberTextBox.Name = "InvInvoiceNumberTextBox"
        Me.InvInvoiceNumberTextBox.Size = New System.Drawing.Size(100, 15)
        Me.InvInvoiceNumberTextBox.TabIndex = 59
        '
        'lblTitle
        '
        Me.lblTitle.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitle.ForeColor = System.Drawing.Color.Blue
        Me.lblTitle.Location = New System.Drawing.Point(331, 89)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(114, 27)
        Me.lblTitle.TabIndex = 58
        Me.lblTitle.Text = "Invoice"
        Me.lblTitle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'InvInvoiceSubTotalTextBox
        '
        Me.InvInvoiceSubTotalTextBox.BackColor = System.Drawing.Color.White
        Me.InvInvoiceSubTotalTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblInvoiceBindingSource, "invInvoiceSubTotal", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, "0.00", "C2"))
        Me.InvInvoiceSubTotalTextBox.Location = New System.Drawing.Point(674, 494)
        Me.InvInvoiceSubTotalTextBox.Name = "InvInvoiceSubTotalTextBox"
        Me.InvInvoiceSubTotalTextBox.ReadOnly = True
        Me.InvInvoiceSubTotalTextBox.Size = New System.Drawing.Size(100, 20)
        Me.InvInvoiceSubTotalTextBox.TabIndex = 57
        Me.InvInvoiceSubTotalTextBox.Text = "0"
        Me.InvInvoiceSubTotalTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'InVatTotalTextBox
        '
        Me.InVatTotalTextBox.BackColor = System.Drawing.Color.White
        Me.InVatTotalTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblInvoiceBindingSource, "invVatTotal", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, "0.00", "C2"))
        Me.InVatTotalTextBox.Location = New System.Drawing.Point(674, 572)
        Me.InVatTotalTextBox.Name = "InVatTotalTextBox"
        Me.InVatTotalTextBox.ReadOnly = True
        Me.InVatTotalTextBox.Size = New System.Drawing.Size(100, 20)
        Me.InVatTotalTextBox.TabIndex = 56
        Me.InVatTotalTextBox.Text = "0"
        Me.InVatTotalTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'InvInvoiceTotalTextBox
        '
        Me.InvInvoiceTotalTextBox.BackColor = System.Drawing.Color.White
        Me.InvInvoiceTotalTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblInvoiceBindingSource, "invInvoiceTotal", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, "0.00", "C2"))
        Me.InvInvoiceTotalTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InvInvoiceTotalTextBox.Location = New System.Drawing.Point(674, 612)
        Me.InvInvoiceTotalTextBox.Name = "InvInvoiceTotalTextBox"
        Me.InvInvoiceTotalTextBox.ReadOnly = True
        Me.InvInvoiceTotalTextBox.Size = New System.Drawing.Size(100, 20)
        Me.InvInvoiceTotalTextBox.TabIndex = 55
        Me.InvInvoiceTotalTextBox.Text = "0"
        Me.InvInvoiceTotalTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'PictureBox1
        '
        Me.PictureBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(765, 50)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(48, 48)
        Me.PictureBox1.TabIndex = 54
        Me.PictureBox1.TabStop = False
        '
        'pnlInvoiceDetails
        '
        Me.pnlInvoiceDetails.Controls.Add(Me.TblInvoiceDetailsDataGridView)
        Me.pnlInvoiceDetails.Controls.Add(Me.ToolStrip1)
        Me.pnlInvoiceDetails.Controls.Add(Me.InvServicesSummaryTextBox)
        Me.pnlInvoiceDetails.Location = New System.Drawing.Point(13, 239)
        Me.pnlInvoiceDetails.Name = "pnlInvoiceDetails"
        Me.pnlInvoiceDetails.Size = New System.Drawing.Size(788, 232)
        Me.pnlInvoiceDetails.TabIndex = 53
        '
        'TblInvoiceDetailsDataGridView
        '
        Me.TblInvoiceDetailsDataGridView.AllowUserToAddRows = False
        Me.TblInvoiceDetailsDataGridView.AllowUserToDeleteRows = False
        Me.TblInvoiceDetailsDataGridView.AutoGenerateColumns = False
        Me.TblInvoiceDetailsDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.detDetailsServiceID, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn5, Me.detDetailsTotal, Me.DataGridViewCheckBoxColumn1, Me.clmView, Me.detDetailsVATValue})
        Me.TblInvoiceDetailsDataGridView.DataSource = Me.TblInvoiceDetailsBindingSource
        Me.TblInvoiceDetailsDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TblInvoiceDetailsDataGridView.Location = New System.Drawing.Point(0, 36)
        Me.TblInvoiceDetailsDataGridView.MultiSelect = False
        Me.TblInvoiceDetailsDataGridView.Name = "TblInvoiceDetailsDataGridView"
        Me.TblInvoiceDetailsDataGridView.ReadOnly = True
        Me.TblInvoiceDetailsDataGridView.RowHeadersWidth = 20
        Me.TblInvoiceDetailsDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.TblInvoiceDetailsDataGridView.Size = New System.Drawing.Size(788, 196)
        Me.TblInvoiceDetailsDataGridView.TabIndex = 0
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "detDetailsID"
        Me.DataGridViewTextBoxColumn1.HeaderText = "detDetailsID"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Visible = False
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "detInvoiceID"
        Me.DataGridViewTextBoxColumn2.HeaderText = "detInvoiceID"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Visible = False
        '
        'detDetailsServiceID
        '
        Me.detDetailsServiceID.DataPropertyName = "detDetailsServiceID"
        Me.detDetailsServiceID.DataSource = Me.PlServiceBindingSource
        Me.detDetailsServiceID.DisplayMember = "plServiceValue"
        Me.detDetailsServiceID.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.detDetailsServiceID.HeaderText = "Service"
        Me.detDetailsServiceID.Name = "detDetailsServiceID"
        Me.detDetailsServiceID.ReadOnly = True
        Me.detDetailsServiceID.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.detDetailsServiceID.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.detDetailsServiceID.ValueMember = "plServiceID"
        Me.detDetailsServiceID.Width = 125
        '
        'PlServiceBindingSource
        '
        Me.PlServiceBindingSource.DataMember = "plService"
        Me.PlServiceBindingSource.DataSource = Me.CleanersmateDataSet
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "detDetailsServiceDesc"
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn4.DefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridViewTextBoxColumn4.HeaderText = "Description"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "detDetailsQuantity"
        Me.DataGridViewTextBoxColumn6.HeaderText = "Qty"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        Me.DataGridViewTextBoxColumn6.Width = 50
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "detDetailsServicePrice"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle2.Format = "C2"
        DataGridViewCellStyle2.NullValue = "0.00"
        Me.DataGridViewTextBoxColumn5.DefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridViewTextBoxColumn5.HeaderText = "Unit Price"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        '
        'detDetailsTotal
        '
        Me.detDetailsTotal.DataPropertyName = "detDetailsTotal"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle3.Format = "C2"
        DataGridViewCellStyle3.NullValue = "0.00"
        Me.detDetailsTotal.DefaultCellStyle = DataGridViewCellStyle3
        Me.detDetailsTotal.HeaderText = "Amount"
        Me.detDetailsTotal.Name = "detDetailsTotal"
        Me.detDetailsTotal.ReadOnly = True
        '
        'DataGridViewCheckBoxColumn1
        '
        Me.DataGridViewCheckBoxColumn1.DataPropertyName = "detVat"
        Me.DataGridViewCheckBoxColumn1.HeaderText = "detVat"
        Me.DataGridViewCheckBoxColumn1.Name = "DataGridViewCheckBoxColumn1"
        Me.DataGridViewCheckBoxColumn1.ReadOnly = True
        Me.DataGridViewCheckBoxColumn1.Visible = False
        '
        'clmView
        '
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle4.NullValue = CType(resources.GetObject("DataGridViewCellStyle8.NullValue"), Object)
        DataGridViewCellStyle4.Padding = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.clmView.DefaultCellStyle = DataGridViewCellStyle4
        Me.clmView.HeaderText = ""
        Me.clmView.Image = CType(resources.GetObject("clmView.Image"), System.Drawing.Image)
        Me.clmView.Name = "clmView"
        Me.clmView.ReadOnly = True
        Me.clmView.Width = 24
        '
        'detDetailsVATValue
        '
        Me.detDetailsVATValue.DataPropertyName = "detDetailsVATValue"
        Me.detDetailsVATValue.HeaderText = "detDetailsVATValue"
        Me.detDetailsVATValue.Name = "detDetailsVATValue"
        Me.detDetailsVATValue.ReadOnly = True
        Me.detDetailsVATValue.Visible = False
        '
        'ToolStrip1
        '
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripLabel1, Me.NewToolStripButton, Me.OpenToolStripButton, Me.ToolStripSeparator1, Me.DeleteToolStripButton})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Padding = New System.Windows.Forms.Padding(15, 0, 1, 0)
        Me.ToolStrip1.Size = New System.Drawing.Size(788, 36)
        Me.ToolStrip1.TabIndex = 0
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Padding = New System.Windows.Forms.Padding(15, 0, 0, 0)
        Me.ToolStripLabel1.Size = New System.Drawing.Size(78, 33)
        Me.ToolStripLabel1.Text = "Services"
        '
        'NewToolStripButton
        '
        Me.NewToolStripButton.Image = CType(resources.GetObject("NewToolStripButton.Image"), System.Drawing.Image)
        Me.NewToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.NewToolStripButton.Name = "NewToolStripButton"
        Me.NewToolStripButton.Size = New System.Drawing.Size(30, 33)
        Me.NewToolStripButton.Text = "Add"
        Me.NewToolStripButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.NewToolStripButton.ToolTipText = "Add New Service"
        '
        'OpenToolStripButton
        '
        Me.OpenToolStripButton.Image = CType(resources.GetObject("OpenToolStripButton.Image"), System.Drawing.Image)
        Me.OpenToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.OpenToolStripButton.Name = "OpenToolStripButton"
        Me.OpenToolStripButton.Size = New System.Drawing.Size(29, 33)
        Me.OpenToolStripButton.Text = "Edit"
        Me.OpenToolStripButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.OpenToolStripButton.ToolTipText = "Edit Selected Service"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 36)
        '
        'DeleteToolStripButton
        '
        Me.DeleteToolStripButton.Image = CType(resources.GetObject("DeleteToolStripButton.Image"), System.Drawing.Image)
        Me.DeleteToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.DeleteToolStripButton.Name = "DeleteToolStripButton"
        Me.DeleteToolStripButton.Size = New System.Drawing.Size(42, 33)
        Me.DeleteToolStripButton.Text = "Delete"
        Me.DeleteToolStripButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.DeleteToolStripButton.ToolTipText = "Delete Service"
        '
        'InvServicesSummaryTextBox
        '
        Me.InvServicesSummaryTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblInvoiceBindingSource, "invServicesSummary", True))
        Me.InvServicesSummaryTextBox.Location = New System.Drawing.Point(256, 94)
        Me.InvServicesSummaryTextBox.Multiline = True
        Me.InvServicesSummaryTextBox.Name = "InvServicesSummaryTextBox"
        Me.InvServicesSummaryTextBox.Size = New System.Drawing.Size(100, 98)
        Me.InvServicesSummaryTextBox.TabIndex = 59
        '
        'invInvoiceCreated_dtNullDateTimePicker
        '
        Me.invInvoiceCreated_dtNullDateTimePicker.CustomFormat = "dd MMMM yyyy"
        Me.invInvoiceCreated_dtNullDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TblInvoiceBindingSource, "invInvoiceCreated_dt", True))
        Me.invInvoiceCreated_dtNullDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.invInvoiceCreated_dtNullDateTimePicker.Location = New System.Drawing.Point(637, 145)
        Me.invInvoiceCreated_dtNullDateTimePicker.Name = "invInvoiceCreated_dtNullDateTimePicker"
        Me.invInvoiceCreated_dtNullDateTimePicker.Size = New System.Drawing.Size(145, 20)
        Me.invInvoiceCreated_dtNullDateTimePicker.TabIndex = 3
        Me.invInvoiceCreated_dtNullDateTimePicker.Value = New Date(2008, 9, 18, 22, 30, 37, 100)
        '
        'InvInvoiceSent_dtNullDateTimePicker
        '
        Me.InvInvoiceSent_dtNullDateTimePicker.CustomFormat = "dd MMMM yyyy"
        Me.InvInvoiceSent_dtNullDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TblInvoiceBindingSource, "invInvoiceSent_dt", True))
        Me.InvInvoiceSent_dtNullDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.InvInvoiceSent_dtNullDateTimePicker.Location = New System.Drawing.Point(637, 167)
        Me.InvInvoiceSent_dtNullDateTimePicker.Name = "InvInvoiceSent_dtNullDateTimePicker"
        Me.InvInvoiceSent_dtNullDateTimePicker.Size = New System.Drawing.Size(145, 20)
        Me.InvInvoiceSent_dtNullDateTimePicker.TabIndex = 4
        Me.InvInvoiceSent_dtNullDateTimePicker.Value = New Date(2008, 9, 18, 22, 30, 37, 100)
        '
        'InvInvoiceTypeIDTextBox
        '
        Me.InvInvoiceTypeIDTextBox.BackColor = System.Drawing.SystemColors.Control
        Me.InvInvoiceTypeIDTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.InvInvoiceTypeIDTextBox.Cursor = System.Windows.Forms.Cursors.Default
        Me.InvInvoiceTypeIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblInvoiceBindingSource, "invInvoiceTypeID", True))
        Me.InvInvoiceTypeIDTextBox.ForeColor = System.Drawing.SystemColors.ControlLight
        Me.InvInvoiceTypeIDTextBox.Location = New System.Drawing.Point(375, 47)
        Me.InvInvoiceTypeIDTextBox.Name = "InvInvoiceTypeIDTextBox"
        Me.InvInvoiceTypeIDTextBox.ReadOnly = True
        Me.InvInvoiceTypeIDTextBox.Size = New System.Drawing.Size(10, 13)
        Me.InvInvoiceTypeIDTextBox.TabIndex = 50
        Me.InvInvoiceTypeIDTextBox.TabStop = False
        '
        'InvInvoiceTermsIDComboBox
        '
        Me.InvInvoiceTermsIDComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.TblInvoiceBindingSource, "invInvoiceTermsID", True))
        Me.InvInvoiceTermsIDComboBox.DataSource = Me.PlPaymentTermsBindingSource
        Me.InvInvoiceTermsIDComboBox.DisplayMember = "plPaymentTermsValue"
        Me.InvInvoiceTermsIDComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.InvInvoiceTermsIDComboBox.FormattingEnabled = True
        Me.InvInvoiceTermsIDComboBox.Location = New System.Drawing.Point(637, 211)
        Me.InvInvoiceTermsIDComboBox.Name = "InvInvoiceTermsIDComboBox"
        Me.InvInvoiceTermsIDComboBox.Size = New System.Drawing.Size(127, 21)
        Me.InvInvoiceTermsIDComboBox.TabIndex = 5
        Me.InvInvoiceTermsIDComboBox.ValueMember = "plPaymentTermsID"
        '
        'InvClientIDTextBox
        '
        Me.InvClientIDTextBox.BackColor = System.Drawing.SystemColors.Control
        Me.InvClientIDTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.InvClientIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblInvoiceBindingSource, "invClientID", True))
        Me.InvClientIDTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InvClientIDTextBox.ForeColor = System.Drawing.SystemColors.Control
        Me.InvClientIDTextBox.Location = New System.Drawing.Point(366, 66)
        Me.InvClientIDTextBox.Name = "InvClientIDTextBox"
        Me.InvClientIDTextBox.ReadOnly = True
        Me.InvClientIDTextBox.Size = New System.Drawing.Size(50, 14)
        Me.InvClientIDTextBox.TabIndex = 32
        Me.InvClientIDTextBox.TabStop = False
        '
        'grpInvoiceClient
        '
        Me.grpInvoiceClient.Controls.Add(Me.imgHelpGoTo)
        Me.grpInvoiceClient.Controls.Add(Me.imgRefresh)
        Me.grpInvoiceClient.Controls.Add(Me.rtxtClient)
        Me.grpInvoiceClient.Controls.Add(Me.InvSeqQuoTextBox)
        Me.grpInvoiceClient.Controls.Add(Me.InvSeqInvTextBox)
        Me.grpInvoiceClient.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpInvoiceClient.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.grpInvoiceClient.Location = New System.Drawing.Point(12, 66)
        Me.grpInvoiceClient.Name = "grpInvoiceClient"
        Me.grpInvoiceClient.Size = New System.Drawing.Size(290, 167)
        Me.grpInvoiceClient.TabIndex = 44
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
        Me.ToolTip1.SetToolTip(Me.imgHelpGoTo, "You can edit the lines in this box." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "The address shown here is what appears on your invocie/quote.")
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
        Me.ToolTip1.SetToolTip(Me.imgRefresh, "Reload Client Details" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Overwrites details below)")
        '
        'rtxtClient
        '
        Me.rtxtClient.BackColor = System.Drawing.Color.White
        Me.rtxtClient.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.rtxtClient.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblInvoiceBindingSource, "invInvoiceAddress", True))
        Me.rtxtClient.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rtxtClient.ForeColor = System.Drawing.SystemColors.ControlText
        Me.rtxtClient.Location = New System.Drawing.Point(6, 21)
        Me.rtxtClient.Name = "rtxtClient"
        Me.rtxtClient.Size = New System.Drawing.Size(279, 136)
        Me.rtxtClient.TabIndex = 7
        Me.rtxtClient.Text = ""
        Me.ToolTip1.SetToolTip(Me.rtxtClient, "You can edit the lines in this box." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "The address shown here is what appears on your invocie/quote.")
        '
        'InvSeqQuoTextBox
        '
        Me.InvSeqQuoTextBox.BackColor = System.Drawing.SystemColors.Control
        Me.InvSeqQuoTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.InvSeqQuoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblInvoiceBindingSource, "invSeqQuo", True))
        Me.InvSeqQuoTextBox.Location = New System.Drawing.Point(229, 91)
        Me.InvSeqQuoTextBox.Name = "InvSeqQuoTextBox"
        Me.InvSeqQuoTextBox.Size = New System.Drawing.Size(56, 15)
        Me.InvSeqQuoTextBox.TabIndex = 63
        Me.InvSeqQuoTextBox.TabStop = False
        '
        'InvSeqInvTextBox
        '
        Me.InvSeqInvTextBox.BackColor = System.Drawing.SystemColors.Control
        Me.InvSeqInvTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.InvSeqInvTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblInvoiceBindingSource, "invSeqInv", True))
        Me.InvSeqInvTextBox.Location = New System.Drawing.Point(229, 65)
        Me.InvSeqInvTextBox.Name = "InvSeqInvTextBox"
        Me.InvSeqInvTextBox.Size = New System.Drawing.Size(56, 15)
        Me.InvSeqInvTextBox.TabIndex = 62
        Me.InvSeqInvTextBox.TabStop = False
        '
        'InvInvoiceOurRefTextBox
        '
        Me.InvInvoiceOurRefTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblInvoiceBindingSource, "invInvoiceOurRef", True))
        Me.InvInvoiceOurRefTextBox.Location = New System.Drawing.Point(637, 78)
        Me.InvInvoiceOurRefTextBox.Name = "InvInvoiceOurRefTextBox"
        Me.InvInvoiceOurRefTextBox.Size = New System.Drawing.Size(102, 20)
        Me.InvInvoiceOurRefTextBox.TabIndex = 0
        '
        'InvInvoiceTheirRefTextBox
        '
        Me.InvInvoiceTheirRefTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblInvoiceBindingSource, "invInvoiceTheirRef", True))
        Me.InvInvoiceTheirRefTextBox.Location = New System.Drawing.Point(637, 100)
        Me.InvInvoiceTheirRefTextBox.Name = "InvInvoiceTheirRefTextBox"
        Me.InvInvoiceTheirRefTextBox.Size = New System.Drawing.Size(102, 20)
        Me.InvInvoiceTheirRefTextBox.TabIndex = 1
        '
        'InvInvoiceCommentsTextBox
        '
        Me.InvInvoiceCommentsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblInvoiceBindingSource, "invInvoiceComments", True))
        Me.InvInvoiceCommentsTextBox.Location = New System.Drawing.Point(115, 494)
        Me.InvInvoiceCommentsTextBox.Name = "InvInvoiceCommentsTextBox"
        Me.InvInvoiceCommentsTextBox.Size = New System.Drawing.Size(358, 20)
        Me.InvInvoiceCommentsTextBox.TabIndex = 5
        '
        'InvInvoiceNotesTextBox
        '
        Me.InvInvoiceNotesTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblInvoiceBindingSource, "invInvoiceNotes", True))
        Me.InvInvoiceNotesTextBox.Location = New System.Drawing.Point(115, 523)
        Me.InvInvoiceNotesTextBox.Multiline = True
        Me.InvInvoiceNotesTextBox.Name = "InvInvoiceNotesTextBox"
        Me.InvInvoiceNotesTextBox.Size = New System.Drawing.Size(358, 83)
        Me.InvInvoiceNotesTextBox.TabIndex = 6
        '
        'InvInvoiceDeliveryChargeTextBox
        '
        Me.InvInvoiceDeliveryChargeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblInvoiceBindingSource, "invInvoiceDeliveryCharge", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, "0.00", "C2"))
        Me.InvInvoiceDeliveryChargeTextBox.Location = New System.Drawing.Point(674, 520)
        Me.InvInvoiceDeliveryChargeTextBox.Name = "InvInvoiceDeliveryChargeTextBox"
        Me.InvInvoiceDeliveryChargeTextBox.Size = New System.Drawing.Size(100, 20)
        Me.InvInvoiceDeliveryChargeTextBox.TabIndex = 7
        Me.InvInvoiceDeliveryChargeTextBox.Text = "0"
        Me.InvInvoiceDeliveryChargeTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TblInvoiceBindingNavigator
        '
        Me.TblInvoiceBindingNavigator.AddNewItem = Nothing
        Me.TblInvoiceBindingNavigator.AutoSize = False
        Me.TblInvoiceBindingNavigator.BindingSource = Me.TblInvoiceBindingSource
        Me.TblInvoiceBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.TblInvoiceBindingNavigator.CountItemFormat = "of {0} "
        Me.TblInvoiceBindingNavigator.DeleteItem = Nothing
        Me.TblInvoiceBindingNavigator.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.TblInvoiceBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.ToolStripSeparator2, Me.TblInvoiceBindingNavigatorSaveItem, Me.BindingNavigatorSeparator2, Me.stpbtnPrint, Me.ToolStripSeparator3, Me.stpbtnSchedule, Me.stpsepSchedule, Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.stpsepConvert, Me.stpbtnConvert})
        Me.TblInvoiceBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.TblInvoiceBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.TblInvoiceBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.TblInvoiceBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.TblInvoiceBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.TblInvoiceBindingNavigator.Name = "TblInvoiceBindingNavigator"
        Me.TblInvoiceBindingNavigator.Padding = New System.Windows.Forms.Padding(15, 0, 1, 0)
        Me.TblInvoiceBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.TblInvoiceBindingNavigator.Size = New System.Drawing.Size(825, 45)
        Me.TblInvoiceBindingNavigator.TabIndex = 28
        Me.TblInvoiceBindingNavigator.Text = "BindingNavigator1"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(45, 42)
        Me.BindingNavigatorCountItem.Text = "of {0} "
        Me.BindingNavigatorCountItem.ToolTipText = "Total number of items"
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.AutoSize = False
        Me.BindingNavigatorAddNewItem.Image = CType(resources.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(45, 42)
        Me.BindingNavigatorAddNewItem.Text = "New"
        Me.BindingNavigatorAddNewItem.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.BindingNavigatorAddNewItem.ToolTipText = "Add New Invoice"
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.AutoSize = False
        Me.BindingNavigatorDeleteItem.Image = CType(resources.GetObject("BindingNavigatorDeleteItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(45, 42)
        Me.BindingNavigatorDeleteItem.Text = "Delete"
        Me.BindingNavigatorDeleteItem.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.BindingNavigatorDeleteItem.ToolTipText = "Delete this Invoice"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 45)
        '
        'TblInvoiceBindingNavigatorSaveItem
        '
        Me.TblInvoiceBindingNavigatorSaveItem.AutoSize = False
        Me.TblInvoiceBindingNavigatorSaveItem.Image = CType(resources.GetObject("TblInvoiceBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.TblInvoiceBindingNavigatorSaveItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.TblInvoiceBindingNavigatorSaveItem.Name = "TblInvoiceBindingNavigatorSaveItem"
        Me.TblInvoiceBindingNavigatorSaveItem.Size = New System.Drawing.Size(45, 42)
        Me.TblInvoiceBindingNavigatorSaveItem.Text = "Save"
        Me.TblInvoiceBindingNavigatorSaveItem.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.TblInvoiceBindingNavigatorSaveItem.ToolTipText = "Save this Invoice"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 45)
        '
        'stpbtnPrint
        '
        Me.stpbtnPrint.AutoSize = False
        Me.stpbtnPrint.Image = CType(resources.GetObject("stpbtnPrint.Image"), System.Drawing.Image)
        Me.stpbtnPrint.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.stpbtnPrint.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.stpbtnPrint.Name = "stpbtnPrint"
        Me.stpbtnPrint.Size = New System.Drawing.Size(45, 42)
        Me.stpbtnPrint.Text = "Print"
        Me.stpbtnPrint.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.stpbtnPrint.ToolTipText = "Print this Invoice"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 45)
        '
        'stpbtnSchedule
        '
        Me.stpbtnSchedule.Image = Global.CleanersMate.My.Resources.resImages.cal24
        Me.stpbtnSchedule.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.stpbtnSchedule.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.stpbtnSchedule.Name = "stpbtnSchedule"
        Me.stpbtnSchedule.Size = New System.Drawing.Size(54, 42)
        Me.stpbtnSchedule.Text = "Schedule"
        Me.stpbtnSchedule.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.stpbtnSchedule.ToolTipText = "Schedule this Invoice in your Calendar"
        '
        'stpsepSchedule
        '
        Me.stpsepSchedule.Name = "stpsepSchedule"
        Me.stpsepSchedule.Size = New System.Drawing.Size(6, 45)
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.AutoSize = False
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(45, 42)
        Me.BindingNavigatorMoveFirstItem.Text = "First"
        Me.BindingNavigatorMoveFirstItem.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.AutoSize = False
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(45, 42)
        Me.BindingNavigatorMovePreviousItem.Text = "Prev."
        Me.BindingNavigatorMovePreviousItem.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.BindingNavigatorMovePreviousItem.ToolTipText = "Move Previous"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 45)
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "Position"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 21)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "Current position"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 45)
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.AutoSize = False
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(45, 42)
        Me.BindingNavigatorMoveNextItem.Text = "Next"
        Me.BindingNavigatorMoveNextItem.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.AutoSize = False
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(45, 42)
        Me.BindingNavigatorMoveLastItem.Text = "Last"
        Me.BindingNavigatorMoveLastItem.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'stpsepConvert
        '
        Me.stpsepConvert.Name = "stpsepConvert"
        Me.stpsepConvert.Size = New System.Drawing.Size(6, 45)
        Me.stpsepConvert.Visible = False
        '
        'stpbtnConvert
        '
        Me.stpbtnConvert.Image = CType(resources.GetObject("stpbtnConvert.Image"), System.Drawing.Image)
        Me.stpbtnConvert.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.stpbtnConvert.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.stpbtnConvert.Name = "stpbtnConvert"
        Me.stpbtnConvert.Size = New System.Drawing.Size(50, 42)
        Me.stpbtnConvert.Text = "Convert"
        Me.stpbtnConvert.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.stpbtnConvert.ToolTipText = "Convert to Invoice"
        Me.stpbtnConvert.Visible = False
        '
        'InvInvoiceIDTextBox
        '
        Me.InvInvoiceIDTextBox.BackColor = System.Drawing.SystemColors.Control
        Me.InvInvoiceIDTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.InvInvoiceIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblInvoiceBindingSource, "invInvoiceID", True))
        Me.InvInvoiceIDTextBox.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InvInvoiceIDTextBox.ForeColor = System.Drawing.Color.DarkBlue
        Me.InvInvoiceIDTextBox.Location = New System.Drawing.Point(637, 103)
        Me.InvInvoiceIDTextBox.Name = "InvInvoiceIDTextBox"
        Me.InvInvoiceIDTextBox.Size = New System.Drawing.Size(81, 15)
        Me.InvInvoiceIDTextBox.TabIndex = 30
        Me.InvInvoiceIDTextBox.TabStop = False
        '
        'InvVATValueTextBox
        '
        Me.InvVATValueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblInvoiceBindingSource, "invVATValue", True))
        Me.InvVATValueTextBox.Location = New System.Drawing.Point(385, 546)
        Me.InvVATValueTextBox.Name = "InvVATValueTextBox"
        Me.InvVATValueTextBox.Size = New System.Drawing.Size(77, 20)
        Me.InvVATValueTextBox.TabIndex = 60
        Me.InvVATValueTextBox.TabStop = False
        '
        'PlServiceTableAdapter
        '
        Me.PlServiceTableAdapter.ClearBeforeFill = True
        '
        'errProv
        '
        Me.errProv.ContainerControl = Me
        '
        'ToolTip1
        '
        Me.ToolTip1.AutomaticDelay = 0
        Me.ToolTip1.AutoPopDelay = 5000
        Me.ToolTip1.InitialDelay = 0
        Me.ToolTip1.ReshowDelay = 0
        Me.ToolTip1.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        '
        'TblClientBindingSource
        '
        Me.TblClientBindingSource.DataMember = "tblClient"
        Me.TblClientBindingSource.DataSource = Me.CleanersmateDataSet
        '
        'PlInvoiceSourceTableAdapter
        '
        Me.PlInvoiceSourceTableAdapter.ClearBeforeFill = True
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
        Me.SchedulerStorage1.Appointments.Mappings.Start = "appStartDate"
        Me.SchedulerStorage1.Appointments.Mappings.Status = "appStatus"
        Me.SchedulerStorage1.Appointments.Mappings.Subject = "appSubject"
        Me.SchedulerStorage1.Appointments.Mappings.Type = "appType"
        '
        'TblAppointmentBindingSource
        '
        Me.TblAppointmentBindingSource.DataMember = "tblAppointment"
        Me.TblAppointmentBindingSource.DataSource = Me.CleanersmateDataSet
        '
        'TblAppointmentTableAdapter
        '
        Me.TblAppointmentTableAdapter.ClearBeforeFill = True
        '
        'Invoice
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ControlLight
        Me.ClientSize = New System.Drawing.Size(825, 692)
        Me.Controls.Add(Me.pnlInvoice)
        Me.Controls.Add(Me.pnlButtons)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Invoice"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Invoice"
        CType(Me.CleanersmateDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblInvoiceBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblInvoiceDetailsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PlPaymentTermsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlButtons.ResumeLayout(False)
        Me.pnlInvoice.ResumeLayout(False)
        Me.pnlInvoice.PerformLayout()
        Me.grpClientTel.ResumeLayout(False)
        CType(Me.PlInvoiceSourceBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlInvoiceDetails.ResumeLayout(False)
        Me.pnlInvoiceDetails.PerformLayout()
        CType(Me.TblInvoiceDetailsDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PlServiceBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.grpInvoiceClient.ResumeLayout(False)
        Me.grpInvoiceClient.PerformLayout()
        CType(Me.imgHelpGoTo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgRefresh, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblInvoiceBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TblInvoiceBindingNavigator.ResumeLayout(False)
        Me.TblInvoiceBindingNavigator.PerformLayout()
        CType(Me.errProv, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblClientBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SchedulerStorage1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblAppointmentBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
