<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSingleLetter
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
        Dim LastInsertLabel As System.Windows.Forms.Label
        Dim MrkMarketingTypeIDLabel As System.Windows.Forms.Label
        Dim MrkDocumentLabel As System.Windows.Forms.Label
        Dim MrkEmailIDLabel As System.Windows.Forms.Label
        Dim MrkNameLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSingleLetter))
        Me.grpCreate = New System.Windows.Forms.GroupBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.btnSaveCSV = New System.Windows.Forms.Button
        Me.lnkSampleDoc = New System.Windows.Forms.LinkLabel
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.btnPrint = New System.Windows.Forms.Button
        Me.btnGetFile = New System.Windows.Forms.Button
        Me.txtFileLoc = New System.Windows.Forms.TextBox
        Me.CleanersmateDataSet = New CleanersMate.cleanersmateDataSet
        Me.opnFile = New System.Windows.Forms.OpenFileDialog
        Me.sveFile = New System.Windows.Forms.SaveFileDialog
        Me.TblMarketingBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TblMarketingTableAdapter = New CleanersMate.cleanersmateDataSetTableAdapters.tblMarketingTableAdapter
        Me.grpSaveMarketing = New System.Windows.Forms.GroupBox
        Me.lblHider = New System.Windows.Forms.Label
        Me.LastInsertCheckBox = New System.Windows.Forms.CheckBox
        Me.MrkDateNullDateTimePicker = New ProjectMentor.Windows.Controls.NullDateTimePicker
        Me.MrkMarketingTypeIDComboBox = New System.Windows.Forms.ComboBox
        Me.PlMarketingTypeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MrkDocumentTextBox = New System.Windows.Forms.TextBox
        Me.MrkEmailIDTextBox = New System.Windows.Forms.TextBox
        Me.MrkNameTextBox = New System.Windows.Forms.TextBox
        Me.btnCancel = New System.Windows.Forms.Button
        Me.btnSave = New System.Windows.Forms.Button
        Me.LnkClientMarketingBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LnkClientMarketingTableAdapter = New CleanersMate.cleanersmateDataSetTableAdapters.lnkClientMarketingTableAdapter
        Me.PlMarketingTypeTableAdapter = New CleanersMate.cleanersmateDataSetTableAdapters.plMarketingTypeTableAdapter
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.btnClose = New System.Windows.Forms.Button
        LastInsertLabel = New System.Windows.Forms.Label
        MrkMarketingTypeIDLabel = New System.Windows.Forms.Label
        MrkDocumentLabel = New System.Windows.Forms.Label
        MrkEmailIDLabel = New System.Windows.Forms.Label
        MrkNameLabel = New System.Windows.Forms.Label
        Me.grpCreate.SuspendLayout()
        CType(Me.CleanersmateDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblMarketingBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpSaveMarketing.SuspendLayout()
        CType(Me.PlMarketingTypeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LnkClientMarketingBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'LastInsertLabel
        '
        LastInsertLabel.AutoSize = True
        LastInsertLabel.Location = New System.Drawing.Point(116, 81)
        LastInsertLabel.Name = "LastInsertLabel"
        LastInsertLabel.Size = New System.Drawing.Size(71, 13)
        LastInsertLabel.TabIndex = 13
        LastInsertLabel.Text = "Last Insert:"
        '
        'MrkMarketingTypeIDLabel
        '
        MrkMarketingTypeIDLabel.AutoSize = True
        MrkMarketingTypeIDLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        MrkMarketingTypeIDLabel.Location = New System.Drawing.Point(320, 22)
        MrkMarketingTypeIDLabel.Name = "MrkMarketingTypeIDLabel"
        MrkMarketingTypeIDLabel.Size = New System.Drawing.Size(34, 13)
        MrkMarketingTypeIDLabel.TabIndex = 9
        MrkMarketingTypeIDLabel.Text = "Type:"
        '
        'MrkDocumentLabel
        '
        MrkDocumentLabel.AutoSize = True
        MrkDocumentLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        MrkDocumentLabel.Location = New System.Drawing.Point(9, 88)
        MrkDocumentLabel.Name = "MrkDocumentLabel"
        MrkDocumentLabel.Size = New System.Drawing.Size(79, 13)
        MrkDocumentLabel.TabIndex = 8
        MrkDocumentLabel.Text = "mrk Document:"
        '
        'MrkEmailIDLabel
        '
        MrkEmailIDLabel.AutoSize = True
        MrkEmailIDLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        MrkEmailIDLabel.Location = New System.Drawing.Point(32, 67)
        MrkEmailIDLabel.Name = "MrkEmailIDLabel"
        MrkEmailIDLabel.Size = New System.Drawing.Size(69, 13)
        MrkEmailIDLabel.TabIndex = 6
        MrkEmailIDLabel.Text = "mrk Email ID:"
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
        'grpCreate
        '
        Me.grpCreate.Controls.Add(Me.Label3)
        Me.grpCreate.Controls.Add(Me.btnSaveCSV)
        Me.grpCreate.Controls.Add(Me.lnkSampleDoc)
        Me.grpCreate.Controls.Add(Me.Label1)
        Me.grpCreate.Controls.Add(Me.Label2)
        Me.grpCreate.Controls.Add(Me.btnPrint)
        Me.grpCreate.Controls.Add(Me.btnGetFile)
        Me.grpCreate.Controls.Add(Me.txtFileLoc)
        Me.grpCreate.Location = New System.Drawing.Point(12, 12)
        Me.grpCreate.Name = "grpCreate"
        Me.grpCreate.Size = New System.Drawing.Size(473, 274)
        Me.grpCreate.TabIndex = 0
        Me.grpCreate.TabStop = False
        Me.grpCreate.Text = "Create Letter"
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(6, 203)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(414, 64)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "You will need Microsoft Office 2000 (or newer) to use MailMerge." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & _
            Global.Microsoft.VisualBasic.ChrW(10) & "For other applications, use the 'Export to csv' option."
        '
        'btnSaveCSV
        '
        Me.btnSaveCSV.Location = New System.Drawing.Point(259, 66)
        Me.btnSaveCSV.Name = "btnSaveCSV"
        Me.btnSaveCSV.Size = New System.Drawing.Size(95, 24)
        Me.btnSaveCSV.TabIndex = 6
        Me.btnSaveCSV.Text = "Export to csv"
        Me.btnSaveCSV.UseVisualStyleBackColor = True
        '
        'lnkSampleDoc
        '
        Me.lnkSampleDoc.AutoSize = True
        Me.lnkSampleDoc.Location = New System.Drawing.Point(293, 157)
        Me.lnkSampleDoc.Name = "lnkSampleDoc"
        Me.lnkSampleDoc.Size = New System.Drawing.Size(127, 13)
        Me.lnkSampleDoc.TabIndex = 5
        Me.lnkSampleDoc.TabStop = True
        Me.lnkSampleDoc.Text = "Sample Merge Document"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(13, 23)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(139, 14)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Select Merge Document"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(13, 106)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(407, 64)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = resources.GetString("Label2.Text")
        '
        'btnPrint
        '
        Me.btnPrint.Location = New System.Drawing.Point(360, 66)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(95, 24)
        Me.btnPrint.TabIndex = 2
        Me.btnPrint.Text = "Merge"
        Me.btnPrint.UseVisualStyleBackColor = True
        '
        'btnGetFile
        '
        Me.btnGetFile.Image = CType(resources.GetObject("btnGetFile.Image"), System.Drawing.Image)
        Me.btnGetFile.Location = New System.Drawing.Point(426, 40)
        Me.btnGetFile.Name = "btnGetFile"
        Me.btnGetFile.Size = New System.Drawing.Size(29, 20)
        Me.btnGetFile.TabIndex = 1
        Me.btnGetFile.UseVisualStyleBackColor = True
        '
        'txtFileLoc
        '
        Me.txtFileLoc.Location = New System.Drawing.Point(16, 40)
        Me.txtFileLoc.Name = "txtFileLoc"
        Me.txtFileLoc.Size = New System.Drawing.Size(404, 20)
        Me.txtFileLoc.TabIndex = 0
        '
        'CleanersmateDataSet
        '
        Me.CleanersmateDataSet.DataSetName = "cleanersmateDataSet"
        Me.CleanersmateDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TblMarketingBindingSource
        '
        Me.TblMarketingBindingSource.DataMember = "tblMarketing"
        Me.TblMarketingBindingSource.DataSource = Me.CleanersmateDataSet
        '
        'TblMarketingTableAdapter
        '
        Me.TblMarketingTableAdapter.ClearBeforeFill = True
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
        Me.grpSaveMarketing.Location = New System.Drawing.Point(12, 377)
        Me.grpSaveMarketing.Name = "grpSaveMarketing"
        Me.grpSaveMarketing.Size = New System.Drawing.Size(473, 111)
        Me.grpSaveMarketing.TabIndex = 4
        Me.grpSaveMarketing.TabStop = False
        Me.grpSaveMarketing.Text = "Save Details of this Merge"
        '
        'lblHider
        '
        Me.lblHider.Location = New System.Drawing.Point(9, 61)
        Me.lblHider.Name = "lblHider"
        Me.lblHider.Size = New System.Drawing.Size(218, 44)
        Me.lblHider.TabIndex = 15
        '
        'LastInsertCheckBox
        '
        Me.LastInsertCheckBox.Checked = True
        Me.LastInsertCheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.LastInsertCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.TblMarketingBindingSource, "LastInsert", True))
        Me.LastInsertCheckBox.Location = New System.Drawing.Point(193, 76)
        Me.LastInsertCheckBox.Name = "LastInsertCheckBox"
        Me.LastInsertCheckBox.Size = New System.Drawing.Size(39, 24)
        Me.LastInsertCheckBox.TabIndex = 14
        Me.LastInsertCheckBox.TabStop = False
        '
        'MrkDateNullDateTimePicker
        '
        Me.MrkDateNullDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TblMarketingBindingSource, "mrkDate", True))
        Me.MrkDateNullDateTimePicker.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MrkDateNullDateTimePicker.Location = New System.Drawing.Point(191, 38)
        Me.MrkDateNullDateTimePicker.Name = "MrkDateNullDateTimePicker"
        Me.MrkDateNullDateTimePicker.Size = New System.Drawing.Size(124, 20)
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
        Me.MrkMarketingTypeIDComboBox.Location = New System.Drawing.Point(321, 37)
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
        Me.MrkDocumentTextBox.Location = New System.Drawing.Point(107, 85)
        Me.MrkDocumentTextBox.Name = "MrkDocumentTextBox"
        Me.MrkDocumentTextBox.Size = New System.Drawing.Size(100, 20)
        Me.MrkDocumentTextBox.TabIndex = 9
        Me.MrkDocumentTextBox.TabStop = False
        '
        'MrkEmailIDTextBox
        '
        Me.MrkEmailIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblMarketingBindingSource, "mrkEmailID", True))
        Me.MrkEmailIDTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MrkEmailIDTextBox.Location = New System.Drawing.Point(107, 64)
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
        Me.btnCancel.Location = New System.Drawing.Point(372, 78)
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
        Me.btnSave.Location = New System.Drawing.Point(275, 78)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.btnSave.Size = New System.Drawing.Size(91, 27)
        Me.btnSave.TabIndex = 2
        Me.btnSave.Text = "Save"
        Me.btnSave.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnSave.UseVisualStyleBackColor = True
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
        'PlMarketingTypeTableAdapter
        '
        Me.PlMarketingTypeTableAdapter.ClearBeforeFill = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.btnClose)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 292)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(473, 55)
        Me.GroupBox1.TabIndex = 6
        Me.GroupBox1.TabStop = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(32, 28)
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
        Me.btnClose.Location = New System.Drawing.Point(353, 22)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.btnClose.Size = New System.Drawing.Size(95, 27)
        Me.btnClose.TabIndex = 4
        Me.btnClose.Text = "   Close"
        Me.btnClose.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'frmSingleLetter
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(499, 371)
        Me.Controls.Add(Me.grpSaveMarketing)
        Me.Controls.Add(Me.grpCreate)
        Me.Controls.Add(Me.GroupBox1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmSingleLetter"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Client Letter"
        Me.grpCreate.ResumeLayout(False)
        Me.grpCreate.PerformLayout()
        CType(Me.CleanersmateDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblMarketingBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpSaveMarketing.ResumeLayout(False)
        Me.grpSaveMarketing.PerformLayout()
        CType(Me.PlMarketingTypeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LnkClientMarketingBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents grpCreate As System.Windows.Forms.GroupBox
    Friend WithEvents txtFileLoc As System.Windows.Forms.TextBox
    Friend WithEvents opnFile As System.Windows.Forms.OpenFileDialog
    Friend WithEvents btnGetFile As System.Windows.Forms.Button
    Friend WithEvents btnPrint As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lnkSampleDoc As System.Windows.Forms.LinkLabel
    Friend WithEvents btnSaveCSV As System.Windows.Forms.Button
    Friend WithEvents sveFile As System.Windows.Forms.SaveFileDialog
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents CleanersmateDataSet As CleanersMate.cleanersmateDataSet
    Friend WithEvents TblMarketingBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblMarketingTableAdapter As CleanersMate.cleanersmateDataSetTableAdapters.tblMarketingTableAdapter
    Friend WithEvents grpSaveMarketing As System.Windows.Forms.GroupBox
    Friend WithEvents lblHider As System.Windows.Forms.Label
    Friend WithEvents LastInsertCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents MrkDateNullDateTimePicker As ProjectMentor.Windows.Controls.NullDateTimePicker
    Friend WithEvents MrkMarketingTypeIDComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents MrkDocumentTextBox As System.Windows.Forms.TextBox
    Friend WithEvents MrkEmailIDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents MrkNameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents LnkClientMarketingBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents LnkClientMarketingTableAdapter As CleanersMate.cleanersmateDataSetTableAdapters.lnkClientMarketingTableAdapter
    Friend WithEvents PlMarketingTypeBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PlMarketingTypeTableAdapter As CleanersMate.cleanersmateDataSetTableAdapters.plMarketingTypeTableAdapter
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents btnClose As System.Windows.Forms.Button
End Class
