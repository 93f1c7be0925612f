<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSelectClient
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSelectClient))
        Me.TblClientDataGridView = New System.Windows.Forms.DataGridView
        Me.TblClientBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CleanersmateDataSet = New CleanersMate.cleanersmateDataSet
        Me.pnlButtons = New System.Windows.Forms.Panel
        Me.btnCancel = New System.Windows.Forms.Button
        Me.btnSelect = New System.Windows.Forms.Button
        Me.TblClientTableAdapter = New CleanersMate.cleanersmateDataSetTableAdapters.tblClientTableAdapter
        Me.CliClientIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CliClientRefDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.cliBusinessName = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CliClientLastNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CliClientFirstNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CliAdd1DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CliPostCodeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.colImgSelect = New System.Windows.Forms.DataGridViewImageColumn
        CType(Me.TblClientDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblClientBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CleanersmateDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlButtons.SuspendLayout()
        Me.SuspendLayout()
        '
        'TblClientDataGridView
        '
        Me.TblClientDataGridView.AllowUserToAddRows = False
        Me.TblClientDataGridView.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.AliceBlue
        Me.TblClientDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.TblClientDataGridView.AutoGenerateColumns = False
        Me.TblClientDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CliClientIDDataGridViewTextBoxColumn, Me.CliClientRefDataGridViewTextBoxColumn, Me.cliBusinessName, Me.CliClientLastNameDataGridViewTextBoxColumn, Me.CliClientFirstNameDataGridViewTextBoxColumn, Me.CliAdd1DataGridViewTextBoxColumn, Me.CliPostCodeDataGridViewTextBoxColumn, Me.colImgSelect})
        Me.TblClientDataGridView.DataSource = Me.TblClientBindingSource
        Me.TblClientDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TblClientDataGridView.Location = New System.Drawing.Point(0, 0)
        Me.TblClientDataGridView.MultiSelect = False
        Me.TblClientDataGridView.Name = "TblClientDataGridView"
        Me.TblClientDataGridView.ReadOnly = True
        Me.TblClientDataGridView.RowHeadersWidth = 5
        Me.TblClientDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.TblClientDataGridView.Size = New System.Drawing.Size(646, 306)
        Me.TblClientDataGridView.TabIndex = 1
        '
        'TblClientBindingSource
        '
        Me.TblClientBindingSource.DataMember = "tblClient"
        Me.TblClientBindingSource.DataSource = Me.CleanersmateDataSet
        '
        'CleanersmateDataSet
        '
        Me.CleanersmateDataSet.DataSetName = "cleanersmateDataSet"
        Me.CleanersmateDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'pnlButtons
        '
        Me.pnlButtons.BackColor = System.Drawing.SystemColors.Control
        Me.pnlButtons.Controls.Add(Me.btnCancel)
        Me.pnlButtons.Controls.Add(Me.btnSelect)
        Me.pnlButtons.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlButtons.Location = New System.Drawing.Point(0, 306)
        Me.pnlButtons.Name = "pnlButtons"
        Me.pnlButtons.Size = New System.Drawing.Size(646, 64)
        Me.pnlButtons.TabIndex = 29
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancel.Image = CType(resources.GetObject("btnCancel.Image"), System.Drawing.Image)
        Me.btnCancel.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnCancel.Location = New System.Drawing.Point(535, 27)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.btnCancel.Size = New System.Drawing.Size(89, 27)
        Me.btnCancel.TabIndex = 1
        Me.btnCancel.Text = "  Cancel"
        Me.btnCancel.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'btnSelect
        '
        Me.btnSelect.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSelect.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSelect.Image = CType(resources.GetObject("btnSelect.Image"), System.Drawing.Image)
        Me.btnSelect.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnSelect.Location = New System.Drawing.Point(440, 27)
        Me.btnSelect.Name = "btnSelect"
        Me.btnSelect.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.btnSelect.Size = New System.Drawing.Size(89, 27)
        Me.btnSelect.TabIndex = 0
        Me.btnSelect.Text = "  Select"
        Me.btnSelect.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnSelect.UseVisualStyleBackColor = True
        '
        'TblClientTableAdapter
        '
        Me.TblClientTableAdapter.ClearBeforeFill = True
        '
        'CliClientIDDataGridViewTextBoxColumn
        '
        Me.CliClientIDDataGridViewTextBoxColumn.DataPropertyName = "cliClientID"
        Me.CliClientIDDataGridViewTextBoxColumn.HeaderText = "cliClientID"
        Me.CliClientIDDataGridViewTextBoxColumn.Name = "CliClientIDDataGridViewTextBoxColumn"
        Me.CliClientIDDataGridViewTextBoxColumn.ReadOnly = True
        Me.CliClientIDDataGridViewTextBoxColumn.Visible = False
        '
        'CliClientRefDataGridViewTextBoxColumn
        '
        Me.CliClientRefDataGridViewTextBoxColumn.DataPropertyName = "cliClientRef"
        Me.CliClientRefDataGridViewTextBoxColumn.HeaderText = "Reference"
        Me.CliClientRefDataGridViewTextBoxColumn.Name = "CliClientRefDataGridViewTextBoxColumn"
        Me.CliClientRefDataGridViewTextBoxColumn.ReadOnly = True
        Me.CliClientRefDataGridViewTextBoxColumn.Width = 85
        '
        'cliBusinessName
        '
        Me.cliBusinessName.DataPropertyName = "cliBusinessName"
        Me.cliBusinessName.HeaderText = "Business Name"
        Me.cliBusinessName.Name = "cliBusinessName"
        Me.cliBusinessName.ReadOnly = True
        Me.cliBusinessName.Width = 110
        '
        'CliClientLastNameDataGridViewTextBoxColumn
        '
        Me.CliClientLastNameDataGridViewTextBoxColumn.DataPropertyName = "cliClientLastName"
        Me.CliClientLastNameDataGridViewTextBoxColumn.HeaderText = "LastName"
        Me.CliClientLastNameDataGridViewTextBoxColumn.Name = "CliClientLastNameDataGridViewTextBoxColumn"
        Me.CliClientLastNameDataGridViewTextBoxColumn.ReadOnly = True
        '
        'CliClientFirstNameDataGridViewTextBoxColumn
        '
        Me.CliClientFirstNameDataGridViewTextBoxColumn.DataPropertyName = "cliClientFirstName"
        Me.CliClientFirstNameDataGridViewTextBoxColumn.HeaderText = "FirstName"
        Me.CliClientFirstNameDataGridViewTextBoxColumn.Name = "CliClientFirstNameDataGridViewTextBoxColumn"
        Me.CliClientFirstNameDataGridViewTextBoxColumn.ReadOnly = True
        '
        'CliAdd1DataGridViewTextBoxColumn
        '
        Me.CliAdd1DataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.CliAdd1DataGridViewTextBoxColumn.DataPropertyName = "cliAdd1"
        Me.CliAdd1DataGridViewTextBoxColumn.HeaderText = "Address 1"
        Me.CliAdd1DataGridViewTextBoxColumn.Name = "CliAdd1DataGridViewTextBoxColumn"
        Me.CliAdd1DataGridViewTextBoxColumn.ReadOnly = True
        '
        'CliPostCodeDataGridViewTextBoxColumn
        '
        Me.CliPostCodeDataGridViewTextBoxColumn.DataPropertyName = "cliPostCode"
        Me.CliPostCodeDataGridViewTextBoxColumn.HeaderText = "Post Code"
        Me.CliPostCodeDataGridViewTextBoxColumn.Name = "CliPostCodeDataGridViewTextBoxColumn"
        Me.CliPostCodeDataGridViewTextBoxColumn.ReadOnly = True
        Me.CliPostCodeDataGridViewTextBoxColumn.Width = 75
        '
        'colImgSelect
        '
        Me.colImgSelect.HeaderText = ""
        Me.colImgSelect.Image = CType(resources.GetObject("colImgSelect.Image"), System.Drawing.Image)
        Me.colImgSelect.MinimumWidth = 20
        Me.colImgSelect.Name = "colImgSelect"
        Me.colImgSelect.ReadOnly = True
        Me.colImgSelect.Width = 24
        '
        'frmSelectClient
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(646, 370)
        Me.Controls.Add(Me.TblClientDataGridView)
        Me.Controls.Add(Me.pnlButtons)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmSelectClient"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Please Select a Client"
        CType(Me.TblClientDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblClientBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CleanersmateDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlButtons.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TblClientDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents pnlButtons As System.Windows.Forms.Panel
    Friend WithEvents btnSelect As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents CleanersmateDataSet As CleanersMate.cleanersmateDataSet
    Friend WithEvents TblClientBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblClientTableAdapter As CleanersMate.cleanersmateDataSetTableAdapters.tblClientTableAdapter
    Friend WithEvents CliClientIDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CliClientRefDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cliBusinessName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CliClientLastNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CliClientFirstNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CliAdd1DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CliPostCodeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colImgSelect As System.Windows.Forms.DataGridViewImageColumn
End Class
