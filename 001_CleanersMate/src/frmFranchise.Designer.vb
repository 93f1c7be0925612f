<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmFranchise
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim TblFranchiseEmailLabel As System.Windows.Forms.Label
        Dim Label4 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmFranchise))
        Me.TblFranchiseEmailTextBox = New System.Windows.Forms.TextBox
        Me.grpMergeInvoiceDate = New System.Windows.Forms.GroupBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.cboMergeYear = New System.Windows.Forms.ComboBox
        Me.cboMergeMonth = New System.Windows.Forms.ComboBox
        Me.rdo4None = New System.Windows.Forms.RadioButton
        Me.rdo3Between = New System.Windows.Forms.RadioButton
        Me.btnMergeGet = New System.Windows.Forms.Button
        Me.rdo2Less = New System.Windows.Forms.RadioButton
        Me.dtMoreThan = New System.Windows.Forms.DateTimePicker
        Me.rdo1Greater = New System.Windows.Forms.RadioButton
        Me.dtLessThan = New System.Windows.Forms.DateTimePicker
        Me.btnEmail = New System.Windows.Forms.Button
        Me.lblWait = New System.Windows.Forms.Label
        Me.dgvMergeResults = New System.Windows.Forms.DataGridView
        Me.lblMergeSelection = New System.Windows.Forms.Label
        Me.lblMergeResults = New System.Windows.Forms.Label
        Me.TblFranchiseIDTextBox = New System.Windows.Forms.TextBox
        Me.txtGrossTotal = New System.Windows.Forms.TextBox
        Me.txtAvgTotal = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.grpEmail = New System.Windows.Forms.GroupBox
        Me.TblFranchiseSubjectTextBox = New System.Windows.Forms.TextBox
        Me.grpCSV = New System.Windows.Forms.GroupBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.btnSaveCSV = New System.Windows.Forms.Button
        Me.sveFile = New System.Windows.Forms.SaveFileDialog
        Me.grpShowVAT = New System.Windows.Forms.GroupBox
        Me.rdoRepVATHide = New System.Windows.Forms.RadioButton
        Me.rdoRepVATShow = New System.Windows.Forms.RadioButton
        TblFranchiseEmailLabel = New System.Windows.Forms.Label
        Label4 = New System.Windows.Forms.Label
        Me.grpMergeInvoiceDate.SuspendLayout()
        CType(Me.dgvMergeResults, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpEmail.SuspendLayout()
        Me.grpCSV.SuspendLayout()
        Me.grpShowVAT.SuspendLayout()
        Me.SuspendLayout()
        '
        'TblFranchiseEmailLabel
        '
        TblFranchiseEmailLabel.AutoSize = True
        TblFranchiseEmailLabel.Location = New System.Drawing.Point(42, 19)
        TblFranchiseEmailLabel.Name = "TblFranchiseEmailLabel"
        TblFranchiseEmailLabel.Size = New System.Drawing.Size(76, 13)
        TblFranchiseEmailLabel.TabIndex = 1
        TblFranchiseEmailLabel.Text = "Email Address:"
        '
        'Label4
        '
        Label4.AutoSize = True
        Label4.Location = New System.Drawing.Point(42, 45)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(74, 13)
        Label4.TabIndex = 19
        Label4.Text = "Email Subject:"
        '
        'TblFranchiseEmailTextBox
        '
        Me.TblFranchiseEmailTextBox.Location = New System.Drawing.Point(124, 16)
        Me.TblFranchiseEmailTextBox.Name = "TblFranchiseEmailTextBox"
        Me.TblFranchiseEmailTextBox.Size = New System.Drawing.Size(288, 20)
        Me.TblFranchiseEmailTextBox.TabIndex = 0
        '
        'grpMergeInvoiceDate
        '
        Me.grpMergeInvoiceDate.Controls.Add(Me.Label15)
        Me.grpMergeInvoiceDate.Controls.Add(Me.cboMergeYear)
        Me.grpMergeInvoiceDate.Controls.Add(Me.cboMergeMonth)
        Me.grpMergeInvoiceDate.Controls.Add(Me.rdo4None)
        Me.grpMergeInvoiceDate.Controls.Add(Me.rdo3Between)
        Me.grpMergeInvoiceDate.Controls.Add(Me.btnMergeGet)
        Me.grpMergeInvoiceDate.Controls.Add(Me.rdo2Less)
        Me.grpMergeInvoiceDate.Controls.Add(Me.dtMoreThan)
        Me.grpMergeInvoiceDate.Controls.Add(Me.rdo1Greater)
        Me.grpMergeInvoiceDate.Controls.Add(Me.dtLessThan)
        Me.grpMergeInvoiceDate.ForeColor = System.Drawing.SystemColors.ControlText
        Me.grpMergeInvoiceDate.Location = New System.Drawing.Point(12, 12)
        Me.grpMergeInvoiceDate.Name = "grpMergeInvoiceDate"
        Me.grpMergeInvoiceDate.Size = New System.Drawing.Size(272, 172)
        Me.grpMergeInvoiceDate.TabIndex = 15
        Me.grpMergeInvoiceDate.TabStop = False
        Me.grpMergeInvoiceDate.Text = "Select Invoices"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(6, 124)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(194, 13)
        Me.Label15.TabIndex = 16
        Me.Label15.Text = "...or Select from Month and Year below:"
        '
        'cboMergeYear
        '
        Me.cboMergeYear.FormattingEnabled = True
        Me.cboMergeYear.Location = New System.Drawing.Point(146, 140)
        Me.cboMergeYear.MaxDropDownItems = 11
        Me.cboMergeYear.Name = "cboMergeYear"
        Me.cboMergeYear.Size = New System.Drawing.Size(85, 21)
        Me.cboMergeYear.TabIndex = 15
        '
        'cboMergeMonth
        '
        Me.cboMergeMonth.FormattingEnabled = True
        Me.cboMergeMonth.Location = New System.Drawing.Point(9, 140)
        Me.cboMergeMonth.MaxDropDownItems = 13
        Me.cboMergeMonth.Name = "cboMergeMonth"
        Me.cboMergeMonth.Size = New System.Drawing.Size(131, 21)
        Me.cboMergeMonth.TabIndex = 14
        '
        'rdo4None
        '
        Me.rdo4None.AutoSize = True
        Me.rdo4None.Checked = True
        Me.rdo4None.Location = New System.Drawing.Point(10, 89)
        Me.rdo4None.Name = "rdo4None"
        Me.rdo4None.Size = New System.Drawing.Size(51, 17)
        Me.rdo4None.TabIndex = 13
        Me.rdo4None.TabStop = True
        Me.rdo4None.Text = "None"
        Me.rdo4None.UseVisualStyleBackColor = True
        '
        'rdo3Between
        '
        Me.rdo3Between.AutoSize = True
        Me.rdo3Between.Location = New System.Drawing.Point(10, 65)
        Me.rdo3Between.Name = "rdo3Between"
        Me.rdo3Between.Size = New System.Drawing.Size(67, 17)
        Me.rdo3Between.TabIndex = 2
        Me.rdo3Between.Text = "Between"
        Me.rdo3Between.UseVisualStyleBackColor = True
        '
        'btnMergeGet
        '
        Me.btnMergeGet.Image = CType(resources.GetObject("btnMergeGet.Image"), System.Drawing.Image)
        Me.btnMergeGet.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnMergeGet.Location = New System.Drawing.Point(138, 83)
        Me.btnMergeGet.Name = "btnMergeGet"
        Me.btnMergeGet.Size = New System.Drawing.Size(128, 24)
        Me.btnMergeGet.TabIndex = 25
        Me.btnMergeGet.Text = "  Refresh List"
        Me.btnMergeGet.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnMergeGet.UseVisualStyleBackColor = True
        '
        'rdo2Less
        '
        Me.rdo2Less.AutoSize = True
        Me.rdo2Less.Location = New System.Drawing.Point(10, 42)
        Me.rdo2Less.Name = "rdo2Less"
        Me.rdo2Less.Size = New System.Drawing.Size(82, 17)
        Me.rdo2Less.TabIndex = 1
        Me.rdo2Less.Text = "Earlier Than"
        Me.rdo2Less.UseVisualStyleBackColor = True
        '
        'dtMoreThan
        '
        Me.dtMoreThan.CustomFormat = "dd MMMM yyyy"
        Me.dtMoreThan.Enabled = False
        Me.dtMoreThan.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtMoreThan.Location = New System.Drawing.Point(138, 19)
        Me.dtMoreThan.Name = "dtMoreThan"
        Me.dtMoreThan.Size = New System.Drawing.Size(128, 20)
        Me.dtMoreThan.TabIndex = 12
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
        'dtLessThan
        '
        Me.dtLessThan.CustomFormat = "dd MMMM yyyy"
        Me.dtLessThan.Enabled = False
        Me.dtLessThan.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtLessThan.Location = New System.Drawing.Point(138, 45)
        Me.dtLessThan.Name = "dtLessThan"
        Me.dtLessThan.Size = New System.Drawing.Size(128, 20)
        Me.dtLessThan.TabIndex = 11
        '
        'btnEmail
        '
        Me.btnEmail.Enabled = False
        Me.btnEmail.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnEmail.Image = CType(resources.GetObject("btnEmail.Image"), System.Drawing.Image)
        Me.btnEmail.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnEmail.Location = New System.Drawing.Point(124, 68)
        Me.btnEmail.Name = "btnEmail"
        Me.btnEmail.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.btnEmail.Size = New System.Drawing.Size(288, 27)
        Me.btnEmail.TabIndex = 2
        Me.btnEmail.Text = "Email Invoice List"
        Me.btnEmail.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnEmail.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.btnEmail.UseVisualStyleBackColor = True
        '
        'lblWait
        '
        Me.lblWait.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWait.ForeColor = System.Drawing.Color.Red
        Me.lblWait.Location = New System.Drawing.Point(6, 98)
        Me.lblWait.Name = "lblWait"
        Me.lblWait.Size = New System.Drawing.Size(406, 39)
        Me.lblWait.TabIndex = 18
        Me.lblWait.Text = "Please Wait..."
        Me.lblWait.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblWait.Visible = False
        '
        'dgvMergeResults
        '
        Me.dgvMergeResults.AllowUserToAddRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.LavenderBlush
        Me.dgvMergeResults.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.dgvMergeResults.BackgroundColor = System.Drawing.Color.White
        Me.dgvMergeResults.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvMergeResults.Location = New System.Drawing.Point(10, 245)
        Me.dgvMergeResults.Name = "dgvMergeResults"
        Me.dgvMergeResults.ReadOnly = True
        Me.dgvMergeResults.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvMergeResults.Size = New System.Drawing.Size(722, 375)
        Me.dgvMergeResults.TabIndex = 19
        '
        'lblMergeSelection
        '
        Me.lblMergeSelection.BackColor = System.Drawing.SystemColors.Control
        Me.lblMergeSelection.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMergeSelection.Location = New System.Drawing.Point(9, 187)
        Me.lblMergeSelection.Name = "lblMergeSelection"
        Me.lblMergeSelection.Size = New System.Drawing.Size(301, 52)
        Me.lblMergeSelection.TabIndex = 19
        Me.lblMergeSelection.Text = "Current Selection"
        Me.lblMergeSelection.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMergeResults
        '
        Me.lblMergeResults.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblMergeResults.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMergeResults.ForeColor = System.Drawing.Color.Green
        Me.lblMergeResults.Location = New System.Drawing.Point(13, 639)
        Me.lblMergeResults.Name = "lblMergeResults"
        Me.lblMergeResults.Size = New System.Drawing.Size(244, 23)
        Me.lblMergeResults.TabIndex = 20
        Me.lblMergeResults.Text = " "
        Me.lblMergeResults.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TblFranchiseIDTextBox
        '
        Me.TblFranchiseIDTextBox.BackColor = System.Drawing.SystemColors.Control
        Me.TblFranchiseIDTextBox.Location = New System.Drawing.Point(314, 271)
        Me.TblFranchiseIDTextBox.Name = "TblFranchiseIDTextBox"
        Me.TblFranchiseIDTextBox.Size = New System.Drawing.Size(37, 20)
        Me.TblFranchiseIDTextBox.TabIndex = 22
        '
        'txtGrossTotal
        '
        Me.txtGrossTotal.Location = New System.Drawing.Point(632, 650)
        Me.txtGrossTotal.Name = "txtGrossTotal"
        Me.txtGrossTotal.Size = New System.Drawing.Size(100, 20)
        Me.txtGrossTotal.TabIndex = 23
        '
        'txtAvgTotal
        '
        Me.txtAvgTotal.Location = New System.Drawing.Point(505, 650)
        Me.txtAvgTotal.Name = "txtAvgTotal"
        Me.txtAvgTotal.Size = New System.Drawing.Size(100, 20)
        Me.txtAvgTotal.TabIndex = 24
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(629, 634)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(36, 13)
        Me.Label1.TabIndex = 25
        Me.Label1.Text = "Total"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(502, 634)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(114, 13)
        Me.Label2.TabIndex = 26
        Me.Label2.Text = "Average Job Value"
        '
        'grpEmail
        '
        Me.grpEmail.Controls.Add(Me.TblFranchiseSubjectTextBox)
        Me.grpEmail.Controls.Add(Label4)
        Me.grpEmail.Controls.Add(Me.TblFranchiseEmailTextBox)
        Me.grpEmail.Controls.Add(TblFranchiseEmailLabel)
        Me.grpEmail.Controls.Add(Me.btnEmail)
        Me.grpEmail.Controls.Add(Me.lblWait)
        Me.grpEmail.Location = New System.Drawing.Point(314, 12)
        Me.grpEmail.Name = "grpEmail"
        Me.grpEmail.Size = New System.Drawing.Size(418, 148)
        Me.grpEmail.TabIndex = 27
        Me.grpEmail.TabStop = False
        Me.grpEmail.Text = "Send as Email"
        '
        'TblFranchiseSubjectTextBox
        '
        Me.TblFranchiseSubjectTextBox.Location = New System.Drawing.Point(124, 42)
        Me.TblFranchiseSubjectTextBox.Name = "TblFranchiseSubjectTextBox"
        Me.TblFranchiseSubjectTextBox.Size = New System.Drawing.Size(288, 20)
        Me.TblFranchiseSubjectTextBox.TabIndex = 1
        '
        'grpCSV
        '
        Me.grpCSV.Controls.Add(Me.Label3)
        Me.grpCSV.Controls.Add(Me.btnSaveCSV)
        Me.grpCSV.Location = New System.Drawing.Point(314, 166)
        Me.grpCSV.Name = "grpCSV"
        Me.grpCSV.Size = New System.Drawing.Size(418, 73)
        Me.grpCSV.TabIndex = 28
        Me.grpCSV.TabStop = False
        Me.grpCSV.Text = "Save as CSV"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(6, 13)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(269, 46)
        Me.Label3.TabIndex = 17
        Me.Label3.Text = "If you use webmail (Hotmail, Yahoo, Gmail etc.), or you wish to use the data in Ex" & _
            "cel or another application, then click the 'Export to CSV' button."
        '
        'btnSaveCSV
        '
        Me.btnSaveCSV.Enabled = False
        Me.btnSaveCSV.Location = New System.Drawing.Point(293, 13)
        Me.btnSaveCSV.Name = "btnSaveCSV"
        Me.btnSaveCSV.Size = New System.Drawing.Size(119, 24)
        Me.btnSaveCSV.TabIndex = 16
        Me.btnSaveCSV.Text = "Export to csv"
        Me.btnSaveCSV.UseVisualStyleBackColor = True
        '
        'grpShowVAT
        '
        Me.grpShowVAT.Controls.Add(Me.rdoRepVATHide)
        Me.grpShowVAT.Controls.Add(Me.rdoRepVATShow)
        Me.grpShowVAT.ForeColor = System.Drawing.SystemColors.ControlText
        Me.grpShowVAT.Location = New System.Drawing.Point(263, 626)
        Me.grpShowVAT.Name = "grpShowVAT"
        Me.grpShowVAT.Size = New System.Drawing.Size(236, 49)
        Me.grpShowVAT.TabIndex = 60
        Me.grpShowVAT.TabStop = False
        Me.grpShowVAT.Text = "Show Totals"
        '
        'rdoRepVATHide
        '
        Me.rdoRepVATHide.AutoSize = True
        Me.rdoRepVATHide.Location = New System.Drawing.Point(131, 19)
        Me.rdoRepVATHide.Name = "rdoRepVATHide"
        Me.rdoRepVATHide.Size = New System.Drawing.Size(95, 17)
        Me.rdoRepVATHide.TabIndex = 1
        Me.rdoRepVATHide.TabStop = True
        Me.rdoRepVATHide.Text = "Excluding VAT"
        Me.rdoRepVATHide.UseVisualStyleBackColor = True
        '
        'rdoRepVATShow
        '
        Me.rdoRepVATShow.AutoSize = True
        Me.rdoRepVATShow.Location = New System.Drawing.Point(9, 19)
        Me.rdoRepVATShow.Name = "rdoRepVATShow"
        Me.rdoRepVATShow.Size = New System.Drawing.Size(92, 17)
        Me.rdoRepVATShow.TabIndex = 0
        Me.rdoRepVATShow.TabStop = True
        Me.rdoRepVATShow.Text = "Including VAT"
        Me.rdoRepVATShow.UseVisualStyleBackColor = True
        '
        'frmFranchise
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(745, 688)
        Me.Controls.Add(Me.grpShowVAT)
        Me.Controls.Add(Me.grpCSV)
        Me.Controls.Add(Me.grpEmail)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtAvgTotal)
        Me.Controls.Add(Me.txtGrossTotal)
        Me.Controls.Add(Me.lblMergeResults)
        Me.Controls.Add(Me.lblMergeSelection)
        Me.Controls.Add(Me.dgvMergeResults)
        Me.Controls.Add(Me.grpMergeInvoiceDate)
        Me.Controls.Add(Me.TblFranchiseIDTextBox)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmFranchise"
        Me.Padding = New System.Windows.Forms.Padding(10, 0, 10, 10)
        Me.Text = "Franchise - Invoice Summaries"
        Me.grpMergeInvoiceDate.ResumeLayout(False)
        Me.grpMergeInvoiceDate.PerformLayout()
        CType(Me.dgvMergeResults, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpEmail.ResumeLayout(False)
        Me.grpEmail.PerformLayout()
        Me.grpCSV.ResumeLayout(False)
        Me.grpShowVAT.ResumeLayout(False)
        Me.grpShowVAT.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TblFranchiseEmailTextBox As System.Windows.Forms.TextBox
    Friend WithEvents grpMergeInvoiceDate As System.Windows.Forms.GroupBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents cboMergeYear As System.Windows.Forms.ComboBox
    Friend WithEvents cboMergeMonth As System.Windows.Forms.ComboBox
    Friend WithEvents rdo4None As System.Windows.Forms.RadioButton
    Friend WithEvents rdo3Between As System.Windows.Forms.RadioButton
    Friend WithEvents btnMergeGet As System.Windows.Forms.Button
    Friend WithEvents rdo2Less As System.Windows.Forms.RadioButton
    Friend WithEvents dtMoreThan As System.Windows.Forms.DateTimePicker
    Friend WithEvents rdo1Greater As System.Windows.Forms.RadioButton
    Friend WithEvents dtLessThan As System.Windows.Forms.DateTimePicker
    Friend WithEvents btnEmail As System.Windows.Forms.Button
    Friend WithEvents lblWait As System.Windows.Forms.Label
    Friend WithEvents dgvMergeResults As System.Windows.Forms.DataGridView
    Friend WithEvents lblMergeSelection As System.Windows.Forms.Label
    Friend WithEvents lblMergeResults As System.Windows.Forms.Label
    Friend WithEvents TblFranchiseIDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents txtGrossTotal As System.Windows.Forms.TextBox
    Friend WithEvents txtAvgTotal As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents grpEmail As System.Windows.Forms.GroupBox
    Friend WithEvents grpCSV As System.Windows.Forms.GroupBox
    Friend WithEvents sveFile As System.Windows.Forms.SaveFileDialog
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents btnSaveCSV As System.Windows.Forms.Button
    Friend WithEvents TblFranchiseSubjectTextBox As System.Windows.Forms.TextBox
    Friend WithEvents grpShowVAT As System.Windows.Forms.GroupBox
    Friend WithEvents rdoRepVATHide As System.Windows.Forms.RadioButton
    Friend WithEvents rdoRepVATShow As System.Windows.Forms.RadioButton
End Class
