<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmClientStatement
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmClientStatement))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim Label12 As System.Windows.Forms.Label
        Dim TblFranchiseEmailLabel As System.Windows.Forms.Label
        Me.spltCont = New System.Windows.Forms.SplitContainer()
        Me.spltVert = New DevExpress.XtraEditors.SplitContainerControl()
        Me.CustomPanel1 = New Global.CleanersMate.CustomPanel()
        Me.grpSalesDates = New System.Windows.Forms.GroupBox()
        Me.rdoNone = New System.Windows.Forms.RadioButton()
        Me.rdoBetween = New System.Windows.Forms.RadioButton()
        Me.rdoLess = New System.Windows.Forms.RadioButton()
        Me.btnStatement = New System.Windows.Forms.Button()
        Me.rdoGreater = New System.Windows.Forms.RadioButton()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.cboMonth = New System.Windows.Forms.ComboBox()
        Me.cboYear = New System.Windows.Forms.ComboBox()
        Me.imgMonthClear = New System.Windows.Forms.PictureBox()
        Me.dtMoreThan = New System.Windows.Forms.DateTimePicker()
        Me.dtLessThan = New System.Windows.Forms.DateTimePicker()
        Me.dgvResults = New System.Windows.Forms.DataGridView()
        Me.CustomPanel5 = New Global.CleanersMate.CustomPanel()
        Me.lblWait = New System.Windows.Forms.Label()
        Me.grpPrint = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btnPrint = New System.Windows.Forms.Button()
        Me.txtTitle = New System.Windows.Forms.TextBox()
        Me.grpSalesEmail = New System.Windows.Forms.GroupBox()
        Me.txtEmailSubject = New System.Windows.Forms.TextBox()
        Me.txtEmail = New System.Windows.Forms.TextBox()
        Me.btnEmail = New System.Windows.Forms.Button()
        Me.CleanersmateDataSet = New Global.CleanersMate.cleanersmateDataSet()
        Me.sveFile = New System.Windows.Forms.SaveFileDialog()
        Label12 = New System.Windows.Forms.Label()
        TblFranchiseEmailLabel = New System.Windows.Forms.Label()
        Me.spltCont.Panel1.SuspendLayout()
        Me.spltCont.Panel2.SuspendLayout()
        Me.spltCont.SuspendLayout()
        CType(Me.spltVert, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.spltVert.SuspendLayout()
        Me.CustomPanel1.SuspendLayout()
        Me.grpSalesDates.SuspendLayout()
        CType(Me.imgMonthClear, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvResults, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CustomPanel5.SuspendLayout()
        Me.grpPrint.SuspendLayout()
        Me.grpSalesEmail.SuspendLayout()
        CType(Me.CleanersmateDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label12
        '
        Label12.AutoSize = True
        Label12.Location = New System.Drawing.Point(8, 50)
        Label12.Name = "Label12"
        Label12.Size = New System.Drawing.Size(74, 13)
        Label12.TabIndex = 19
        Label12.Text = "Email Subject:"
        '
        'TblFranchiseEmailLabel
        '
        TblFranchiseEmailLabel.AutoSize = True
        TblFranchiseEmailLabel.Location = New System.Drawing.Point(8, 24)
        TblFranchiseEmailLabel.Name = "TblFranchiseEmailLabel"
        TblFranchiseEmailLabel.Size = New System.Drawing.Size(76, 13)
        TblFranchiseEmailLabel.TabIndex = 1
        TblFranchiseEmailLabel.Text = "Email Address:"
        '
        'spltCont
        '
        Me.spltCont.BackColor = System.Drawing.Color.White
        Me.spltCont.Dock = System.Windows.Forms.DockStyle.Fill
        Me.spltCont.Location = New System.Drawing.Point(0, 0)
        Me.spltCont.Name = "spltCont"
        '
        'spltCont.Panel1
        '
        Me.spltCont.Panel1.Controls.Add(Me.spltVert)
        '
        'spltCont.Panel2
        '
        Me.spltCont.Panel2.Controls.Add(Me.CustomPanel5)
        Me.spltCont.Size = New System.Drawing.Size(882, 526)
        Me.spltCont.SplitterDistance = 441
        Me.spltCont.TabIndex = 0
        '
        'spltVert
        '
        Me.spltVert.Dock = System.Windows.Forms.DockStyle.Fill
        Me.spltVert.Horizontal = False
        Me.spltVert.Location = New System.Drawing.Point(0, 0)
        Me.spltVert.Name = "spltVert"
        '
        'spltVert.Panel1
        '
        Me.spltVert.Panel1.Controls.Add(Me.CustomPanel1)
        Me.spltVert.Panel1.Text = "Panel1"
        '
        'spltVert.Panel2
        '
        Me.spltVert.Panel2.Controls.Add(Me.dgvResults)
        Me.spltVert.Panel2.Text = "Panel2"
        Me.spltVert.Size = New System.Drawing.Size(441, 526)
        Me.spltVert.SplitterPosition = 189
        Me.spltVert.TabIndex = 5
        Me.spltVert.Text = "SplitContainerControl1"
        '
        'CustomPanel1
        '
        Me.CustomPanel1.AutoScroll = True
        Me.CustomPanel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.CustomPanel1.BorderColor = System.Drawing.Color.White
        Me.CustomPanel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CustomPanel1.Controls.Add(Me.grpSalesDates)
        Me.CustomPanel1.Curvature = 8
        Me.CustomPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CustomPanel1.Location = New System.Drawing.Point(0, 0)
        Me.CustomPanel1.Name = "CustomPanel1"
        Me.CustomPanel1.Size = New System.Drawing.Size(441, 189)
        Me.CustomPanel1.TabIndex = 2
        '
        'grpSalesDates
        '
        Me.grpSalesDates.Controls.Add(Me.rdoNone)
        Me.grpSalesDates.Controls.Add(Me.rdoBetween)
        Me.grpSalesDates.Controls.Add(Me.rdoLess)
        Me.grpSalesDates.Controls.Add(Me.btnStatement)
        Me.grpSalesDates.Controls.Add(Me.rdoGreater)
        Me.grpSalesDates.Controls.Add(Me.Label3)
        Me.grpSalesDates.Controls.Add(Me.cboMonth)
        Me.grpSalesDates.Controls.Add(Me.cboYear)
        Me.grpSalesDates.Controls.Add(Me.imgMonthClear)
        Me.grpSalesDates.Controls.Add(Me.dtMoreThan)
        Me.grpSalesDates.Controls.Add(Me.dtLessThan)
        Me.grpSalesDates.ForeColor = System.Drawing.SystemColors.ControlText
        Me.grpSalesDates.Location = New System.Drawing.Point(12, 12)
        Me.grpSalesDates.Name = "grpSalesDates"
        Me.grpSalesDates.Size = New System.Drawing.Size(325, 155)
        Me.grpSalesDates.TabIndex = 62
        Me.grpSalesDates.TabStop = False
        Me.grpSalesDates.Text = "Select Date Range"
        '
        'rdoNone
        '
        Me.rdoNone.AutoSize = True
        Me.rdoNone.Checked = True
        Me.rdoNone.Location = New System.Drawing.Point(18, 89)
        Me.rdoNone.Name = "rdoNone"
        Me.rdoNone.Size = New System.Drawing.Size(51, 17)
        Me.rdoNone.TabIndex = 61
        Me.rdoNone.TabStop = True
        Me.rdoNone.Text = "None"
        Me.rdoNone.UseVisualStyleBackColor = True
        Me.rdoNone.Visible = False
        '
        'rdoBetween
        '
        Me.rdoBetween.AutoSize = True
        Me.rdoBetween.Location = New System.Drawing.Point(18, 65)
        Me.rdoBetween.Name = "rdoBetween"
        Me.rdoBetween.Size = New System.Drawing.Size(67, 17)
        Me.rdoBetween.TabIndex = 60
        Me.rdoBetween.Text = "Between"
        Me.rdoBetween.UseVisualStyleBackColor = True
        '
        'rdoLess
        '
        Me.rdoLess.AutoSize = True
        Me.rdoLess.Location = New System.Drawing.Point(18, 42)
        Me.rdoLess.Name = "rdoLess"
        Me.rdoLess.Size = New System.Drawing.Size(82, 17)
        Me.rdoLess.TabIndex = 59
        Me.rdoLess.Text = "Earlier Than"
        Me.rdoLess.UseVisualStyleBackColor = True
        '
        'btnStatement
        '
        Me.btnStatement.Image = CType(resources.GetObject("btnStatement.Image"), System.Drawing.Image)
        Me.btnStatement.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnStatement.Location = New System.Drawing.Point(129, 81)
        Me.btnStatement.Name = "btnStatement"
        Me.btnStatement.Size = New System.Drawing.Size(128, 24)
        Me.btnStatement.TabIndex = 56
        Me.btnStatement.Text = "  View List"
        Me.btnStatement.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnStatement.UseVisualStyleBackColor = True
        '
        'rdoGreater
        '
        Me.rdoGreater.AutoSize = True
        Me.rdoGreater.Location = New System.Drawing.Point(18, 19)
        Me.rdoGreater.Name = "rdoGreater"
        Me.rdoGreater.Size = New System.Drawing.Size(77, 17)
        Me.rdoGreater.TabIndex = 58
        Me.rdoGreater.Text = "Later Than"
        Me.rdoGreater.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(15, 108)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(187, 13)
        Me.Label3.TabIndex = 19
        Me.Label3.Text = "Select from Month and/or Year below:"
        '
        'cboMonth
        '
        Me.cboMonth.FormattingEnabled = True
        Me.cboMonth.Location = New System.Drawing.Point(13, 124)
        Me.cboMonth.MaxDropDownItems = 13
        Me.cboMonth.Name = "cboMonth"
        Me.cboMonth.Size = New System.Drawing.Size(126, 21)
        Me.cboMonth.TabIndex = 17
        '
        'cboYear
        '
        Me.cboYear.FormattingEnabled = True
        Me.cboYear.Location = New System.Drawing.Point(167, 124)
        Me.cboYear.MaxDropDownItems = 11
        Me.cboYear.Name = "cboYear"
        Me.cboYear.Size = New System.Drawing.Size(90, 21)
        Me.cboYear.TabIndex = 18
        '
        'imgMonthClear
        '
        Me.imgMonthClear.Cursor = System.Windows.Forms.Cursors.Hand
        Me.imgMonthClear.Image = CType(resources.GetObject("imgMonthClear.Image"), System.Drawing.Image)
        Me.imgMonthClear.Location = New System.Drawing.Point(141, 128)
        Me.imgMonthClear.Name = "imgMonthClear"
        Me.imgMonthClear.Size = New System.Drawing.Size(20, 16)
        Me.imgMonthClear.TabIndex = 57
        Me.imgMonthClear.TabStop = False
        Me.imgMonthClear.Tag = ""
        '
        'dtMoreThan
        '
        Me.dtMoreThan.CustomFormat = "dd MMMM yyyy"
        Me.dtMoreThan.Location = New System.Drawing.Point(129, 18)
        Me.dtMoreThan.Name = "dtMoreThan"
        Me.dtMoreThan.Size = New System.Drawing.Size(128, 20)
        Me.dtMoreThan.TabIndex = 21
        Me.dtMoreThan.TabStop = False
        '
        'dtLessThan
        '
        Me.dtLessThan.CustomFormat = "dd MMMM yyyy"
        Me.dtLessThan.Location = New System.Drawing.Point(129, 44)
        Me.dtLessThan.Name = "dtLessThan"
        Me.dtLessThan.Size = New System.Drawing.Size(128, 20)
        Me.dtLessThan.TabIndex = 20
        Me.dtLessThan.TabStop = False
        '
        'dgvResults
        '
        Me.dgvResults.AllowUserToAddRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.LavenderBlush
        Me.dgvResults.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.dgvResults.BackgroundColor = System.Drawing.Color.White
        Me.dgvResults.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvResults.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvResults.Location = New System.Drawing.Point(0, 0)
        Me.dgvResults.Name = "dgvResults"
        Me.dgvResults.ReadOnly = True
        Me.dgvResults.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvResults.Size = New System.Drawing.Size(441, 331)
        Me.dgvResults.TabIndex = 4
        '
        'CustomPanel5
        '
        Me.CustomPanel5.AutoScroll = True
        Me.CustomPanel5.BackColor = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.CustomPanel5.BorderColor = System.Drawing.Color.White
        Me.CustomPanel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CustomPanel5.Controls.Add(Me.lblWait)
        Me.CustomPanel5.Controls.Add(Me.grpPrint)
        Me.CustomPanel5.Controls.Add(Me.grpSalesEmail)
        Me.CustomPanel5.Curvature = 8
        Me.CustomPanel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CustomPanel5.Location = New System.Drawing.Point(0, 0)
        Me.CustomPanel5.Name = "CustomPanel5"
        Me.CustomPanel5.Size = New System.Drawing.Size(437, 526)
        Me.CustomPanel5.TabIndex = 2
        '
        'lblWait
        '
        Me.lblWait.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWait.ForeColor = System.Drawing.Color.Red
        Me.lblWait.Location = New System.Drawing.Point(17, 237)
        Me.lblWait.Name = "lblWait"
        Me.lblWait.Size = New System.Drawing.Size(240, 96)
        Me.lblWait.TabIndex = 67
        Me.lblWait.Text = "Please Wait..."
        Me.lblWait.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblWait.Visible = False
        '
        'grpPrint
        '
        Me.grpPrint.Controls.Add(Me.Label1)
        Me.grpPrint.Controls.Add(Me.btnPrint)
        Me.grpPrint.Controls.Add(Me.txtTitle)
        Me.grpPrint.Location = New System.Drawing.Point(14, 12)
        Me.grpPrint.Name = "grpPrint"
        Me.grpPrint.Size = New System.Drawing.Size(409, 103)
        Me.grpPrint.TabIndex = 66
        Me.grpPrint.TabStop = False
        Me.grpPrint.Text = "Print Statement"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(6, 61)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(78, 13)
        Me.Label1.TabIndex = 66
        Me.Label1.Text = "Statement Title"
        '
        'btnPrint
        '
        Me.btnPrint.Enabled = False
        Me.btnPrint.Image = CType(resources.GetObject("btnPrint.Image"), System.Drawing.Image)
        Me.btnPrint.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnPrint.Location = New System.Drawing.Point(6, 19)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(128, 24)
        Me.btnPrint.TabIndex = 64
        Me.btnPrint.Text = "  Print Statement"
        Me.btnPrint.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnPrint.UseVisualStyleBackColor = True
        '
        'txtTitle
        '
        Me.txtTitle.Location = New System.Drawing.Point(6, 77)
        Me.txtTitle.Name = "txtTitle"
        Me.txtTitle.Size = New System.Drawing.Size(397, 20)
        Me.txtTitle.TabIndex = 65
        '
        'grpSalesEmail
        '
        Me.grpSalesEmail.Controls.Add(Me.txtEmailSubject)
        Me.grpSalesEmail.Controls.Add(Label12)
        Me.grpSalesEmail.Controls.Add(Me.txtEmail)
        Me.grpSalesEmail.Controls.Add(TblFranchiseEmailLabel)
        Me.grpSalesEmail.Controls.Add(Me.btnEmail)
        Me.grpSalesEmail.Location = New System.Drawing.Point(14, 121)
        Me.grpSalesEmail.Name = "grpSalesEmail"
        Me.grpSalesEmail.Size = New System.Drawing.Size(409, 113)
        Me.grpSalesEmail.TabIndex = 63
        Me.grpSalesEmail.TabStop = False
        Me.grpSalesEmail.Text = "Send as Email"
        '
        'txtEmailSubject
        '
        Me.txtEmailSubject.Location = New System.Drawing.Point(90, 47)
        Me.txtEmailSubject.Name = "txtEmailSubject"
        Me.txtEmailSubject.Size = New System.Drawing.Size(313, 20)
        Me.txtEmailSubject.TabIndex = 1
        '
        'txtEmail
        '
        Me.txtEmail.Location = New System.Drawing.Point(90, 21)
        Me.txtEmail.Name = "txtEmail"
        Me.txtEmail.Size = New System.Drawing.Size(313, 20)
        Me.txtEmail.TabIndex = 0
        '
        'btnEmail
        '
        Me.btnEmail.Enabled = False
        Me.btnEmail.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnEmail.Image = CType(resources.GetObject("btnEmail.Image"), System.Drawing.Image)
        Me.btnEmail.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnEmail.Location = New System.Drawing.Point(90, 73)
        Me.btnEmail.Name = "btnEmail"
        Me.btnEmail.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.btnEmail.Size = New System.Drawing.Size(226, 27)
        Me.btnEmail.TabIndex = 2
        Me.btnEmail.Text = "Email Statement"
        Me.btnEmail.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnEmail.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.btnEmail.UseVisualStyleBackColor = True
        '
        'CleanersmateDataSet
        '
        Me.CleanersmateDataSet.DataSetName = "cleanersmateDataSet"
        Me.CleanersmateDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'frmClientStatement
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(882, 526)
        Me.Controls.Add(Me.spltCont)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmClientStatement"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Client Statement"
        Me.spltCont.Panel1.ResumeLayout(False)
        Me.spltCont.Panel2.ResumeLayout(False)
        Me.spltCont.ResumeLayout(False)
        CType(Me.spltVert, System.ComponentModel.ISupportInitialize).EndInit()
        Me.spltVert.ResumeLayout(False)
        Me.CustomPanel1.ResumeLayout(False)
        Me.grpSalesDates.ResumeLayout(False)
        Me.grpSalesDates.PerformLayout()
        CType(Me.imgMonthClear, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvResults, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CustomPanel5.ResumeLayout(False)
        Me.grpPrint.ResumeLayout(False)
        Me.grpPrint.PerformLayout()
        Me.grpSalesEmail.ResumeLayout(False)
        Me.grpSalesEmail.PerformLayout()
        CType(Me.CleanersmateDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents spltCont As System.Windows.Forms.SplitContainer
    Friend WithEvents CleanersmateDataSet As Global.CleanersMate.cleanersmateDataSet
    Friend WithEvents spltVert As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents CustomPanel1 As Global.CleanersMate.CustomPanel
    Friend WithEvents grpSalesDates As System.Windows.Forms.GroupBox
    Friend WithEvents rdoNone As System.Windows.Forms.RadioButton
    Friend WithEvents rdoBetween As System.Windows.Forms.RadioButton
    Friend WithEvents rdoLess As System.Windows.Forms.RadioButton
    Friend WithEvents btnStatement As System.Windows.Forms.Button
    Friend WithEvents rdoGreater As System.Windows.Forms.RadioButton
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents cboMonth As System.Windows.Forms.ComboBox
    Friend WithEvents cboYear As System.Windows.Forms.ComboBox
    Friend WithEvents imgMonthClear As System.Windows.Forms.PictureBox
    Friend WithEvents dtMoreThan As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtLessThan As System.Windows.Forms.DateTimePicker
    Friend WithEvents dgvResults As System.Windows.Forms.DataGridView
    Friend WithEvents CustomPanel5 As Global.CleanersMate.CustomPanel
    Friend WithEvents grpPrint As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnPrint As System.Windows.Forms.Button
    Friend WithEvents txtTitle As System.Windows.Forms.TextBox
    Friend WithEvents grpSalesEmail As System.Windows.Forms.GroupBox
    Friend WithEvents txtEmailSubject As System.Windows.Forms.TextBox
    Friend WithEvents txtEmail As System.Windows.Forms.TextBox
    Friend WithEvents btnEmail As System.Windows.Forms.Button
    Friend WithEvents lblWait As System.Windows.Forms.Label
    Friend WithEvents sveFile As System.Windows.Forms.SaveFileDialog
End Class
