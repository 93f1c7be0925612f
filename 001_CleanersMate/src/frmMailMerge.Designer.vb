<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMailMerge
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
        Dim MrkNameLabel As System.Windows.Forms.Label
        Dim MrkMarketingTypeIDLabel As System.Windows.Forms.Label
        Dim MrkEmailIDLabel As System.Windows.Forms.Label
        Dim MrkDocumentLabel As System.Windows.Forms.Label
        Dim LastInsertLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMailMerge))
        Me.grpDocMerge = New System.Windows.Forms.GroupBox
        Me.lblEval = New System.Windows.Forms.Label
        Me.lnkSampleDoc = New System.Windows.Forms.LinkLabel
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.btnPrint = New System.Windows.Forms.Button
        Me.btnGetFile = New System.Windows.Forms.Button
        Me.txtFileLoc = New System.Windows.Forms.TextBox
        Me.grpEmailMerge = New System.Windows.Forms.GroupBox
        Me.lblStatusTime = New System.Windows.Forms.Label
        Me.lblEmailProgress = New System.Windows.Forms.Label
        Me.prgStatus = New System.Windows.Forms.ProgressBar
        Me.lblEstimate = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.txtEmailSummary = New System.Windows.Forms.TextBox
        Me.btnSend = New System.Windows.Forms.Button
        Me.Label4 = New System.Windows.Forms.Label
        Me.btnSelectEmail = New System.Windows.Forms.Button
        Me.btnNewEmail = New System.Windows.Forms.Button
        Me.grpCSVMerge = New System.Windows.Forms.GroupBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.btnSaveCSV = New System.Windows.Forms.Button
        Me.opnFile = New System.Windows.Forms.OpenFileDialog
        Me.sveFile = New System.Windows.Forms.SaveFileDialog
        Me.grpSaveMarketing = New System.Windows.Forms.GroupBox
        Me.lblHider = New System.Windows.Forms.Label
        Me.LastInsertCheckBox = New System.Windows.Forms.CheckBox
        Me.TblMarketingBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CleanersmateDataSet = New CleanersMate.cleanersmateDataSet
        Me.MrkDateNullDateTimePicker = New ProjectMentor.Windows.Controls.NullDateTimePicker
        Me.MrkMarketingTypeIDComboBox = New System.Windows.Forms.ComboBox
        Me.PlMarketingTypeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MrkDocumentTextBox = New System.Windows.Forms.TextBox
        Me.MrkEmailIDTextBox = New System.Windows.Forms.TextBox
        Me.MrkNameTextBox = New System.Windows.Forms.TextBox
        Me.btnCancel = New System.Windows.Forms.Button
        Me.btnSave = New System.Windows.Forms.Button
        Me.TblMarketingTableAdapter = New CleanersMate.cleanersmateDataSetTableAdapters.tblMarketingTableAdapter
        Me.PlMarketingTypeTableAdapter = New CleanersMate.cleanersmateDataSetTableAdapters.plMarketingTypeTableAdapter
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.LnkClientMarketingBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LnkClientMarketingTableAdapter = New CleanersMate.cleanersmateDataSetTableAdapters.lnkClientMarketingTableAdapter
        Me.LnkClientMarketingDataGridView = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.btnClose = New System.Windows.Forms.Button
        Me.grpSMSMerge = New System.Windows.Forms.GroupBox
        Me.btnSendSMS = New System.Windows.Forms.Button
        Me.Label7 = New System.Windows.Forms.Label
        MrkNameLabel = New System.Windows.Forms.Label
        MrkMarketingTypeIDLabel = New System.Windows.Forms.Label
        MrkEmailIDLabel = New System.Windows.Forms.Label
        MrkDocumentLabel = New System.Windows.Forms.Label
        LastInsertLabel = New System.Windows.Forms.Label
        Me.grpDocMerge.SuspendLayout()
        Me.grpEmailMerge.SuspendLayout()
        Me.grpCSVMerge.SuspendLayout()
        Me.grpSaveMarketing.SuspendLayout()
        CType(Me.TblMarketingBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CleanersmateDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PlMarketingTypeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LnkClientMarketingBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LnkClientMarketingDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.grpSMSMerge.SuspendLayout()
        Me.SuspendLayout()
        '
        'MrkNameLabel
        '
        MrkNameLabel.AutoSize = True
        MrkNameLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        MrkNameLabel.Location = New System.Drawing.Point(12, 22)
        MrkNameLabel.Name = "MrkNameLabel"
        MrkNameLabel.Size = New System.Drawing.Size(38, 13)
        MrkNameLabel.TabIndex = 3
        MrkNameLabel.Text = "Name:"
        '
        'MrkMarketingTypeIDLabel
        '
        MrkMarketingTypeIDLabel.AutoSize = True
        MrkMarketingTypeIDLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        MrkMarketingTypeIDLabel.Location = New System.Drawing.Point(369, 22)
        MrkMarketingTypeIDLabel.Name = "MrkMarketingTypeIDLabel"
        MrkMarketingTypeIDLabel.Size = New System.Drawing.Size(34, 13)
        MrkMarketingTypeIDLabel.TabIndex = 9
        MrkMarketingTypeIDLabel.Text = "Type:"
        '
        'MrkEmailIDLabel
        '
        MrkEmailIDLabel.AutoSize = True
        MrkEmailIDLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        MrkEmailIDLabel.Location = New System.Drawing.Point(20, 67)
        MrkEmailIDLabel.Name = "MrkEmailIDLabel"
        MrkEmailIDLabel.Size = New System.Drawing.Size(69, 13)
        MrkEmailIDLabel.TabIndex = 6
        MrkEmailIDLabel.Text = "mrk Email ID:"
        '
        'MrkDocumentLabel
        '
        MrkDocumentLabel.AutoSize = True
        MrkDocumentLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        MrkDocumentLabel.Location = New System.Drawing.Point(215, 68)
        MrkDocumentLabel.Name = "MrkDocumentLabel"
        MrkDocumentLabel.Size = New System.Drawing.Size(79, 13)
        MrkDocumentLabel.TabIndex = 8
        MrkDocumentLabel.Text = "mrk Document:"
        '
        'LastInsertLabel
        '
        LastInsertLabel.AutoSize = True
        LastInsertLabel.Location = New System.Drawing.Point(29, 84)
        LastInsertLabel.Name = "LastInsertLabel"
        LastInsertLabel.Size = New System.Drawing.Size(71, 13)
        LastInsertLabel.TabIndex = 13
        LastInsertLabel.Text = "Last Insert:"
        '
        'grpDocMerge
        '
        Me.grpDocMerge.Controls.Add(Me.lblEval)
        Me.grpDocMerge.Controls.Add(Me.lnkSampleDoc)
        Me.grpDocMerge.Controls.Add(Me.Label1)
        Me.grpDocMerge.Controls.Add(Me.Label2)
        Me.grpDocMerge.Controls.Add(Me.btnPrint)
        Me.grpDocMerge.Controls.Add(Me.btnGetFile)
        Me.grpDocMerge.Controls.Add(Me.txtFileLoc)
        Me.grpDocMerge.Dock = System.Windows.Forms.DockStyle.Top
        Me.grpDocMerge.Location = New System.Drawing.Point(15, 15)
        Me.grpDocMerge.Name = "grpDocMerge"
        Me.grpDocMerge.Size = New System.Drawing.Size(652, 143)
        Me.grpDocMerge.TabIndex = 0
        Me.grpDocMerge.TabStop = False
        Me.grpDocMerge.Text = "Merge to Document"
        '
        'lblEval
        '
        Me.lblEval.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEval.Location = New System.Drawing.Point(498, 86)
        Me.lblEval.Name = "lblEval"
        Me.lblEval.Size = New System.Drawing.Size(140, 48)
        Me.lblEval.TabIndex = 13
        Me.lblEval.Text = "You may only perform 2 mail merges in the Evaluation Version."
        Me.lblEval.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblEval.Visible = False
        '
        'lnkSampleDoc
        '
        Me.lnkSampleDoc.AutoSize = True
        Me.lnkSampleDoc.Location = New System.Drawing.Point(286, 116)
        Me.lnkSampleDoc.Name = "lnkSampleDoc"
        Me.lnkSampleDoc.Size = New System.Drawing.Size(127, 13)
        Me.lnkSampleDoc.TabIndex = 12
        Me.lnkSampleDoc.TabStop = True
        Me.lnkSampleDoc.Text = "Sample Merge Document"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(43, 37)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(142, 14)
        Me.Label1.TabIndex = 10
        Me.Label1.Text = "Select Merge Document:"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(6, 72)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(407, 57)
        Me.Label2.TabIndex = 11
        Me.Label2.Text = resources.GetString("Label2.Text")
        '
        'btnPrint
        '
        Me.btnPrint.Location = New System.Drawing.Point(532, 59)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(95, 24)
        Me.btnPrint.TabIndex = 9
        Me.btnPrint.Text = "Merge"
        Me.btnPrint.UseVisualStyleBackColor = True
        '
        'btnGetFile
        '
        Me.btnGetFile.Image = CType(resources.GetObject("btnGetFile.Image"), System.Drawing.Image)
        Me.btnGetFile.Location = New System.Drawing.Point(598, 33)
        Me.btnGetFile.Name = "btnGetFile"
        Me.btnGetFile.Size = New System.Drawing.Size(29, 20)
        Me.btnGetFile.TabIndex = 8
        Me.btnGetFile.UseVisualStyleBackColor = True
        '
        'txtFileLoc
        '
        Me.txtFileLoc.Location = New System.Drawing.Point(188, 33)
        Me.txtFileLoc.Name = "txtFileLoc"
        Me.txtFileLoc.Size = New System.Drawing.Size(404, 20)
        Me.txtFileLoc.TabIndex = 7
        '
        'grpEmailMerge
        '
        Me.grpEmailMerge.Controls.Add(Me.lblStatusTime)
        Me.grpEmailMerge.Controls.Add(Me.lblEmailProgress)
        Me.grpEmailMerge.Controls.Add(Me.prgStatus)
        Me.grpEmailMerge.Controls.Add(Me.lblEstimate)
        Me.grpEmailMerge.Controls.Add(Me.Label5)
        Me.grpEmailMerge.Controls.Add(Me.txtEmailSummary)
        Me.grpEmailMerge.Controls.Add(Me.btnSend)
        Me.grpEmailMerge.Controls.Add(Me.Label4)
        Me.grpEmailMerge.Controls.Add(Me.btnSelectEmail)
        Me.grpEmailMerge.Controls.Add(Me.btnNewEmail)
        Me.grpEmailMerge.Dock = System.Windows.Forms.DockStyle.Top
        Me.grpEmailMerge.Location = New System.Drawing.Point(15, 224)
        Me.grpEmailMerge.Name = "grpEmailMerge"
        Me.grpEmailMerge.Size = New System.Drawing.Size(652, 156)
        Me.grpEmailMerge.TabIndex = 1
        Me.grpEmailMerge.TabStop = False
        Me.grpEmailMerge.Text = "Merge to Email"
        '
        'lblStatusTime
        '
        Me.lblStatusTime.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatusTime.Location = New System.Drawing.Point(529, 118)
        Me.lblStatusTime.Name = "lblStatusTime"
        Me.lblStatusTime.Size = New System.Drawing.Size(109, 16)
        Me.lblStatusTime.TabIndex = 23
        '
        'lblEmailProgress
        '
        Me.lblEmailProgress.Location = New System.Drawing.Point(9, 102)
        Me.lblEmailProgress.Name = "lblEmailProgress"
        Me.lblEmailProgress.Size = New System.Drawing.Size(514, 13)
        Me.lblEmailProgress.TabIndex = 22
        Me.lblEmailProgress.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblEmailProgress.Visible = False
        '
        'prgStatus
        '
        Me.prgStatus.Location = New System.Drawing.Point(188, 118)
        Me.prgStatus.Name = "prgStatus"
        Me.prgStatus.Size = New System.Drawing.Size(338, 15)
        Me.prgStatus.Step = 5
        Me.prgStatus.TabIndex = 21
        Me.prgStatus.Visible = False
        '
        'lblEstimate
        '
        Me.lblEstimate.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEstimate.ForeColor = System.Drawing.Color.Green
        Me.lblEstimate.Location = New System.Drawing.Point(190, 57)
        Me.lblEstimate.Name = "lblEstimate"
        Me.lblEstimate.Size = New System.Drawing.Size(336, 15)
        Me.lblEstimate.TabIndex = 20
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(92, 78)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(90, 14)
        Me.Label5.TabIndex = 19
        Me.Label5.Text = "Selected Email:"
        '
        'txtEmailSummary
        '
        Me.txtEmailSummary.Location = New System.Drawing.Point(188, 75)
        Me.txtEmailSummary.Name = "txtEmailSummary"
        Me.txtEmailSummary.Size = New System.Drawing.Size(338, 20)
        Me.txtEmailSummary.TabIndex = 18
        '
        'btnSend
        '
        Me.btnSend.Enabled = False
        Me.btnSend.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSend.Image = CType(resources.GetObject("btnSend.Image"), System.Drawing.Image)
        Me.btnSend.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnSend.Location = New System.Drawing.Point(532, 72)
        Me.btnSend.Name = "btnSend"
        Me.btnSend.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.btnSend.Size = New System.Drawing.Size(95, 27)
        Me.btnSend.TabIndex = 17
        Me.btnSend.Text = "  Send"
        Me.btnSend.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnSend.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(9, 21)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(517, 43)
        Me.Label4.TabIndex = 16
        Me.Label4.Text = resources.GetString("Label4.Text")
        '
        'btnSelectEmail
        '
        Me.btnSelectEmail.Location = New System.Drawing.Point(532, 44)
        Me.btnSelectEmail.Name = "btnSelectEmail"
        Me.btnSelectEmail.Size = New System.Drawing.Size(95, 22)
        Me.btnSelectEmail.TabIndex = 1
        Me.btnSelectEmail.Text = "Select Email"
        Me.btnSelectEmail.UseVisualStyleBackColor = True
        '
        'btnNewEmail
        '
        Me.btnNewEmail.Location = New System.Drawing.Point(532, 16)
        Me.btnNewEmail.Name = "btnNewEmail"
        Me.btnNewEmail.Size = New System.Drawing.Size(95, 22)
        Me.btnNewEmail.TabIndex = 0
        Me.btnNewEmail.Text = "New Email"
        Me.btnNewEmail.UseVisualStyleBackColor = True
        '
        'grpCSVMerge
        '
        Me.grpCSVMerge.Controls.Add(Me.Label3)
        Me.grpCSVMerge.Controls.Add(Me.btnSaveCSV)
        Me.grpCSVMerge.Dock = System.Windows.Forms.DockStyle.Top
        Me.grpCSVMerge.Location = New System.Drawing.Point(15, 158)
        Me.grpCSVMerge.Name = "grpCSVMerge"
        Me.grpCSVMerge.Size = New System.Drawing.Size(652, 66)
        Me.grpCSVMerge.TabIndex = 2
        Me.grpCSVMerge.TabStop = False
        Me.grpCSVMerge.Text = "Save to CSV"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(9, 19)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(517, 43)
        Me.Label3.TabIndex = 15
        Me.Label3.Text = "If you do not use Microsoft Word, or you wish to use the data in Excel or another" & _
            " application, then click the 'Export to CSV' button."
        '
        'btnSaveCSV
        '
        Me.btnSaveCSV.Location = New System.Drawing.Point(532, 19)
        Me.btnSaveCSV.Name = "btnSaveCSV"
        Me.btnSaveCSV.Size = New System.Drawing.Size(95, 24)
        Me.btnSaveCSV.TabIndex = 14
        Me.btnSaveCSV.Text = "Export to csv"
        Me.btnSaveCSV.UseVisualStyleBackColor = True
        '
        'grpSaveMarketing
        '
        Me.grpSaveMarketing.Controls.Add(Me.lblHider)
        Me.grpSaveMarketing.Controls.Add(LastInsertLabel)
        Me.grpSaveMarketing.Controls.Add(Me.LastInsertCheckBox)
        Me.grpSaveMarketing.Controls.Add(Me.MrkDateNullDateTimePicker)
        Me.grpSaveMarketing.Controls.Add(MrkMarketingTypeIDLabel)
        Me.grpSaveMarketing.Controls.Add(Me.MrkMarketingTypeIDComboBox)
        Me.grpSaveMarketing.Controls.Add(MrkDocumentLabel)
        Me.grpSaveMarketing.Controls.Add(Me.MrkDocumentTextBox)
        Me.grpSaveMarketing.Controls.Add(MrkEmailIDLabel)
        Me.grpSaveMarketing.Controls.Add(Me.MrkEmailIDTextBox)
        Me.grpSaveMarketing.Controls.Add(MrkNameLabel)
        Me.grpSaveMarketing.Controls.Add(Me.MrkNameTextBox)
        Me.grpSaveMarketing.Controls.Add(Me.btnCancel)
        Me.grpSaveMarketing.Controls.Add(Me.btnSave)
        Me.grpSaveMarketing.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpSaveMarketing.Location = New System.Drawing.Point(15, 550)
        Me.grpSaveMarketing.Name = "grpSaveMarketing"
        Me.grpSaveMarketing.Size = New System.Drawing.Size(652, 111)
        Me.grpSaveMarketing.TabIndex = 3
        Me.grpSaveMarketing.TabStop = False
        Me.grpSaveMarketing.Text = "Save Details of this Merge"
        '
        'lblHider
        '
        Me.lblHider.Location = New System.Drawing.Point(12, 61)
        Me.lblHider.Name = "lblHider"
        Me.lblHider.Size = New System.Drawing.Size(448, 47)
        Me.lblHider.TabIndex = 15
        '
        'LastInsertCheckBox
        '
        Me.LastInsertCheckBox.Checked = True
        Me.LastInsertCheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.LastInsertCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.TblMarketingBindingSource, "LastInsert", True))
        Me.LastInsertCheckBox.Location = New System.Drawing.Point(106, 79)
        Me.LastInsertCheckBox.Name = "LastInsertCheckBox"
        Me.LastInsertCheckBox.Size = New System.Drawing.Size(104, 24)
        Me.LastInsertCheckBox.TabIndex = 14
        Me.LastInsertCheckBox.TabStop = False
        '
        'TblMarketingBindingSource
        '
        Me.TblMarketingBindingSource.DataMember = "tblMarketing"
        Me.TblMarketingBindingSource.DataSource = Me.CleanersmateDataSet
        '
        'CleanersmateDataSet
        '
        Me.CleanersmateDataSet.DataSetName = "cleanersmateDataSet"
        Me.CleanersmateDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'MrkDateNullDateTimePicker
        '
        Me.MrkDateNullDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TblMarketingBindingSource, "mrkDate", True))
        Me.MrkDateNullDateTimePicker.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MrkDateNullDateTimePicker.Location = New System.Drawing.Point(206, 38)
        Me.MrkDateNullDateTimePicker.Name = "MrkDateNullDateTimePicker"
        Me.MrkDateNullDateTimePicker.Size = New System.Drawing.Size(143, 20)
        Me.MrkDateNullDateTimePicker.TabIndex = 11
        Me.MrkDateNullDateTimePicker.Value = New Date(2008, 10, 27, 15, 44, 37, 421)
        '
        'MrkMarketingTypeIDComboBox
        '
        Me.MrkMarketingTypeIDComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.TblMarketingBindingSource, "mrkMarketingTypeID", True))
        Me.MrkMarketingTypeIDComboBox.DataSource = Me.PlMarketingTypeBindingSource
        Me.MrkMarketingTypeIDComboBox.DisplayMember = "plMarketingTypeValue"
        Me.MrkMarketingTypeIDComboBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MrkMarketingTypeIDComboBox.FormattingEnabled = True
        Me.MrkMarketingTypeIDComboBox.Location = New System.Drawing.Point(372, 38)
        Me.MrkMarketingTypeIDComboBox.Name = "MrkMarketingTypeIDComboBox"
        Me.MrkMarketingTypeIDComboBox.Size = New System.Drawing.Size(121, 21)
        Me.MrkMarketingTypeIDComboBox.TabIndex = 10
        Me.MrkMarketingTypeIDComboBox.ValueMember = "plMarketingTypeID"
        '
        'PlMarketingTypeBindingSource
        '
        Me.PlMarketingTypeBindingSource.DataMember = "plMarketingType"
        Me.PlMarketingTypeBindingSource.DataSource = Me.CleanersmateDataSet
        '
        'MrkDocumentTextBox
        '
        Me.MrkDocumentTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblMarketingBindingSource, "mrkDocument", True))
        Me.MrkDocumentTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MrkDocumentTextBox.Location = New System.Drawing.Point(313, 65)
        Me.MrkDocumentTextBox.Name = "MrkDocumentTextBox"
        Me.MrkDocumentTextBox.Size = New System.Drawing.Size(100, 20)
        Me.MrkDocumentTextBox.TabIndex = 9
        Me.MrkDocumentTextBox.TabStop = False
        '
        'MrkEmailIDTextBox
        '
        Me.MrkEmailIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblMarketingBindingSource, "mrkEmailID", True))
        Me.MrkEmailIDTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MrkEmailIDTextBox.Location = New System.Drawing.Point(95, 64)
        Me.MrkEmailIDTextBox.Name = "MrkEmailIDTextBox"
        Me.MrkEmailIDTextBox.Size = New System.Drawing.Size(100, 20)
        Me.MrkEmailIDTextBox.TabIndex = 7
        Me.MrkEmailIDTextBox.TabStop = False
        '
        'MrkNameTextBox
        '
        Me.MrkNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblMarketingBindingSource, "mrkName", True))
        Me.MrkNameTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MrkNameTextBox.Location = New System.Drawing.Point(15, 38)
        Me.MrkNameTextBox.Name = "MrkNameTextBox"
        Me.MrkNameTextBox.Size = New System.Drawing.Size(170, 20)
        Me.MrkNameTextBox.TabIndex = 4
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancel.Image = CType(resources.GetObject("btnCancel.Image"), System.Drawing.Image)
        Me.btnCancel.Location = New System.Drawing.Point(563, 78)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.btnCancel.Size = New System.Drawing.Size(83, 27)
        Me.btnCancel.TabIndex = 3
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'btnSave
        '
        Me.btnSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSave.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSave.Image = CType(resources.GetObject("btnSave.Image"), System.Drawing.Image)
        Me.btnSave.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnSave.Location = New System.Drawing.Point(466, 78)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.btnSave.Size = New System.Drawing.Size(91, 27)
        Me.btnSave.TabIndex = 2
        Me.btnSave.Text = "Save"
        Me.btnSave.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnSave.UseVisualStyleBackColor = True
        '
        'TblMarketingTableAdapter
        '
        Me.TblMarketingTableAdapter.ClearBeforeFill = True
        '
        'PlMarketingTypeTableAdapter
        '
        Me.PlMarketingTypeTableAdapter.ClearBeforeFill = True
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        'LnkClientMarketingBindingSource
        '
        Me.LnkClientMarketingBindingSource.DataMember = "tblMarketinglnkClientMarketing"
        Me.LnkClientMarketingBindingSource.DataSource = Me.TblMarketingBindingSource
        '
        'LnkClientMarketingTableAdapter
        '
        Me.LnkClientMarketingTableAdapter.ClearBeforeFill = True
        '
        'LnkClientMarketingDataGridView
        '
        Me.LnkClientMarketingDataGridView.AutoGenerateColumns = False
        Me.LnkClientMarketingDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3})
        Me.LnkClientMarketingDataGridView.DataSource = Me.LnkClientMarketingBindingSource
        Me.LnkClientMarketingDataGridView.Location = New System.Drawing.Point(15, 574)
        Me.LnkClientMarketingDataGridView.Name = "LnkClientMarketingDataGridView"
        Me.LnkClientMarketingDataGridView.Size = New System.Drawing.Size(360, 46)
        Me.LnkClientMarketingDataGridView.TabIndex = 4
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "lnkCliMrkID"
        Me.DataGridViewTextBoxColumn1.HeaderText = "lnkCliMrkID"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "lnkCliMrkClientID"
        Me.DataGridViewTextBoxColumn2.HeaderText = "lnkCliMrkClientID"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "lnkCliMrkMarkID"
        Me.DataGridViewTextBoxColumn3.HeaderText = "lnkCliMrkMarkID"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.btnClose)
        Me.GroupBox1.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBox1.Location = New System.Drawing.Point(15, 454)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(652, 55)
        Me.GroupBox1.TabIndex = 6
        Me.GroupBox1.TabStop = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(103, 36)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(262, 13)
        Me.Label6.TabIndex = 5
        Me.Label6.Text = "Expand the Form Downwards to see hidden controls!!!" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label6.Visible = False
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClose.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClose.Image = CType(resources.GetObject("btnClose.Image"), System.Drawing.Image)
        Me.btnClose.Location = New System.Drawing.Point(532, 22)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.btnClose.Size = New System.Drawing.Size(95, 27)
        Me.btnClose.TabIndex = 4
        Me.btnClose.Text = "   Close"
        Me.btnClose.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'grpSMSMerge
        '
        Me.grpSMSMerge.Controls.Add(Me.Label7)
        Me.grpSMSMerge.Controls.Add(Me.btnSendSMS)
        Me.grpSMSMerge.Dock = System.Windows.Forms.DockStyle.Top
        Me.grpSMSMerge.Location = New System.Drawing.Point(15, 380)
        Me.grpSMSMerge.Name = "grpSMSMerge"
        Me.grpSMSMerge.Size = New System.Drawing.Size(652, 74)
        Me.grpSMSMerge.TabIndex = 5
        Me.grpSMSMerge.TabStop = False
        Me.grpSMSMerge.Text = "Send Text Message"
        '
        'btnSendSMS
        '
        Me.btnSendSMS.Location = New System.Drawing.Point(532, 19)
        Me.btnSendSMS.Name = "btnSendSMS"
        Me.btnSendSMS.Size = New System.Drawing.Size(95, 24)
        Me.btnSendSMS.TabIndex = 15
        Me.btnSendSMS.Text = "Send SMS"
        Me.btnSendSMS.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(18, 20)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(508, 45)
        Me.Label7.TabIndex = 16
        Me.Label7.Text = resources.GetString("Label7.Text")
        '
        'frmMailMerge
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(682, 527)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.grpSMSMerge)
        Me.Controls.Add(Me.grpSaveMarketing)
        Me.Controls.Add(Me.LnkClientMarketingDataGridView)
        Me.Controls.Add(Me.grpEmailMerge)
        Me.Controls.Add(Me.grpCSVMerge)
        Me.Controls.Add(Me.grpDocMerge)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmMailMerge"
        Me.Padding = New System.Windows.Forms.Padding(15)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Mail Merge"
        Me.grpDocMerge.ResumeLayout(False)
        Me.grpDocMerge.PerformLayout()
        Me.grpEmailMerge.ResumeLayout(False)
        Me.grpEmailMerge.PerformLayout()
        Me.grpCSVMerge.ResumeLayout(False)
        Me.grpSaveMarketing.ResumeLayout(False)
        Me.grpSaveMarketing.PerformLayout()
        CType(Me.TblMarketingBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CleanersmateDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PlMarketingTypeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LnkClientMarketingBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LnkClientMarketingDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.grpSMSMerge.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents grpDocMerge As System.Windows.Forms.GroupBox
    Friend WithEvents grpEmailMerge As System.Windows.Forms.GroupBox
    Friend WithEvents grpCSVMerge As System.Windows.Forms.GroupBox
    Friend WithEvents lnkSampleDoc As System.Windows.Forms.LinkLabel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnPrint As System.Windows.Forms.Button
    Friend WithEvents btnGetFile As System.Windows.Forms.Button
    Friend WithEvents txtFileLoc As System.Windows.Forms.TextBox
    Friend WithEvents opnFile As System.Windows.Forms.OpenFileDialog
    Friend WithEvents sveFile As System.Windows.Forms.SaveFileDialog
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents btnSaveCSV As System.Windows.Forms.Button
    Friend WithEvents grpSaveMarketing As System.Windows.Forms.GroupBox
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents CleanersmateDataSet As CleanersMate.cleanersmateDataSet
    Friend WithEvents TblMarketingBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblMarketingTableAdapter As CleanersMate.cleanersmateDataSetTableAdapters.tblMarketingTableAdapter
    Friend WithEvents MrkNameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents MrkMarketingTypeIDComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents PlMarketingTypeBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PlMarketingTypeTableAdapter As CleanersMate.cleanersmateDataSetTableAdapters.plMarketingTypeTableAdapter
    Friend WithEvents btnSelectEmail As System.Windows.Forms.Button
    Friend WithEvents btnNewEmail As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents btnSend As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtEmailSummary As System.Windows.Forms.TextBox
    Friend WithEvents lblEstimate As System.Windows.Forms.Label
    Friend WithEvents lblEmailProgress As System.Windows.Forms.Label
    Friend WithEvents prgStatus As System.Windows.Forms.ProgressBar
    Friend WithEvents lblStatusTime As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents MrkDateNullDateTimePicker As ProjectMentor.Windows.Controls.NullDateTimePicker
    Friend WithEvents LnkClientMarketingBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents LnkClientMarketingTableAdapter As CleanersMate.cleanersmateDataSetTableAdapters.lnkClientMarketingTableAdapter
    Friend WithEvents LnkClientMarketingDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LastInsertCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents MrkDocumentTextBox As System.Windows.Forms.TextBox
    Friend WithEvents MrkEmailIDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents lblHider As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents lblEval As System.Windows.Forms.Label
    Friend WithEvents grpSMSMerge As System.Windows.Forms.GroupBox
    Friend WithEvents btnSendSMS As System.Windows.Forms.Button
    Friend WithEvents Label7 As System.Windows.Forms.Label

End Class
