<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmNewQuote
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
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmNewQuote))
        Me.CleanersmateDataSet = New CleanersMate.cleanersmateDataSet
        Me.TblPackageTypeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TblPackageTypeTableAdapter = New CleanersMate.cleanersmateDataSetTableAdapters.tblPackageTypeTableAdapter
        Me.TblPackageTypeComboBox = New System.Windows.Forms.ComboBox
        Me.btnCreate = New System.Windows.Forms.Button
        Me.GridQuotes = New System.Windows.Forms.DataGridView
        Me.quoQuoteID = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.quoQuoteNumber = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.QuoTypeIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.QuoQuoteCreateddtDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.QuoQuoteJobdtDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.QuoQuoteAddressDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.QuoQuoteNotesDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TblQuoteBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TblQuoteTableAdapter = New CleanersMate.cleanersmateDataSetTableAdapters.tblQuoteTableAdapter
        Me.btnClose = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.btnDelete = New System.Windows.Forms.Button
        CType(Me.CleanersmateDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblPackageTypeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridQuotes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblQuoteBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'CleanersmateDataSet
        '
        Me.CleanersmateDataSet.DataSetName = "cleanersmateDataSet"
        Me.CleanersmateDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TblPackageTypeBindingSource
        '
        Me.TblPackageTypeBindingSource.DataMember = "tblPackageType"
        Me.TblPackageTypeBindingSource.DataSource = Me.CleanersmateDataSet
        '
        'TblPackageTypeTableAdapter
        '
        Me.TblPackageTypeTableAdapter.ClearBeforeFill = True
        '
        'TblPackageTypeComboBox
        '
        Me.TblPackageTypeComboBox.DataSource = Me.TblPackageTypeBindingSource
        Me.TblPackageTypeComboBox.DisplayMember = "plPackageTypeValue"
        Me.TblPackageTypeComboBox.Location = New System.Drawing.Point(12, 32)
        Me.TblPackageTypeComboBox.Name = "TblPackageTypeComboBox"
        Me.TblPackageTypeComboBox.Size = New System.Drawing.Size(230, 21)
        Me.TblPackageTypeComboBox.TabIndex = 6
        Me.TblPackageTypeComboBox.ValueMember = "plPackageTypeID"
        '
        'btnCreate
        '
        Me.btnCreate.Location = New System.Drawing.Point(248, 30)
        Me.btnCreate.Name = "btnCreate"
        Me.btnCreate.Size = New System.Drawing.Size(120, 23)
        Me.btnCreate.TabIndex = 7
        Me.btnCreate.Text = "Create New Quote"
        Me.btnCreate.UseVisualStyleBackColor = True
        '
        'GridQuotes
        '
        Me.GridQuotes.AllowUserToAddRows = False
        Me.GridQuotes.AllowUserToDeleteRows = False
        Me.GridQuotes.AutoGenerateColumns = False
        Me.GridQuotes.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.GridQuotes.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.quoQuoteID, Me.quoQuoteNumber, Me.QuoTypeIDDataGridViewTextBoxColumn, Me.QuoQuoteCreateddtDataGridViewTextBoxColumn, Me.QuoQuoteJobdtDataGridViewTextBoxColumn, Me.QuoQuoteAddressDataGridViewTextBoxColumn, Me.QuoQuoteNotesDataGridViewTextBoxColumn})
        Me.GridQuotes.DataSource = Me.TblQuoteBindingSource
        Me.GridQuotes.Location = New System.Drawing.Point(12, 86)
        Me.GridQuotes.MultiSelect = False
        Me.GridQuotes.Name = "GridQuotes"
        Me.GridQuotes.ReadOnly = True
        Me.GridQuotes.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.GridQuotes.Size = New System.Drawing.Size(670, 200)
        Me.GridQuotes.TabIndex = 8
        '
        'quoQuoteID
        '
        Me.quoQuoteID.DataPropertyName = "quoQuoteID"
        Me.quoQuoteID.HeaderText = "quoQuoteID"
        Me.quoQuoteID.Name = "quoQuoteID"
        Me.quoQuoteID.ReadOnly = True
        Me.quoQuoteID.Visible = False
        '
        'quoQuoteNumber
        '
        Me.quoQuoteNumber.DataPropertyName = "quoQuoteNumber"
        Me.quoQuoteNumber.HeaderText = "Quote Number"
        Me.quoQuoteNumber.Name = "quoQuoteNumber"
        Me.quoQuoteNumber.ReadOnly = True
        '
        'QuoTypeIDDataGridViewTextBoxColumn
        '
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
        '
        'QuoQuoteCreateddtDataGridViewTextBoxColumn
        '
        Me.QuoQuoteCreateddtDataGridViewTextBoxColumn.DataPropertyName = "quoQuoteCreated_dt"
        DataGridViewCellStyle11.Format = "dd MMMM yyyy"
        DataGridViewCellStyle11.NullValue = Nothing
        Me.QuoQuoteCreateddtDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle11
        Me.QuoQuoteCreateddtDataGridViewTextBoxColumn.HeaderText = "Created"
        Me.QuoQuoteCreateddtDataGridViewTextBoxColumn.Name = "QuoQuoteCreateddtDataGridViewTextBoxColumn"
        Me.QuoQuoteCreateddtDataGridViewTextBoxColumn.ReadOnly = True
        Me.QuoQuoteCreateddtDataGridViewTextBoxColumn.Width = 105
        '
        'QuoQuoteJobdtDataGridViewTextBoxColumn
        '
        Me.QuoQuoteJobdtDataGridViewTextBoxColumn.DataPropertyName = "quoQuoteJob_dt"
        DataGridViewCellStyle12.Format = "dd MMMM yyyy"
        DataGridViewCellStyle12.NullValue = Nothing
        Me.QuoQuoteJobdtDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle12
        Me.QuoQuoteJobdtDataGridViewTextBoxColumn.HeaderText = "Job Date"
        Me.QuoQuoteJobdtDataGridViewTextBoxColumn.Name = "QuoQuoteJobdtDataGridViewTextBoxColumn"
        Me.QuoQuoteJobdtDataGridViewTextBoxColumn.ReadOnly = True
        Me.QuoQuoteJobdtDataGridViewTextBoxColumn.Width = 105
        '
        'QuoQuoteAddressDataGridViewTextBoxColumn
        '
        Me.QuoQuoteAddressDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.QuoQuoteAddressDataGridViewTextBoxColumn.DataPropertyName = "quoQuoteAddress"
        DataGridViewCellStyle13.Padding = New System.Windows.Forms.Padding(0, 3, 0, 0)
        DataGridViewCellStyle13.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.QuoQuoteAddressDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle13
        Me.QuoQuoteAddressDataGridViewTextBoxColumn.HeaderText = "Address"
        Me.QuoQuoteAddressDataGridViewTextBoxColumn.Name = "QuoQuoteAddressDataGridViewTextBoxColumn"
        Me.QuoQuoteAddressDataGridViewTextBoxColumn.ReadOnly = True
        '
        'QuoQuoteNotesDataGridViewTextBoxColumn
        '
        Me.QuoQuoteNotesDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.QuoQuoteNotesDataGridViewTextBoxColumn.DataPropertyName = "quoQuoteNotes"
        Me.QuoQuoteNotesDataGridViewTextBoxColumn.HeaderText = "Notes"
        Me.QuoQuoteNotesDataGridViewTextBoxColumn.Name = "QuoQuoteNotesDataGridViewTextBoxColumn"
        Me.QuoQuoteNotesDataGridViewTextBoxColumn.ReadOnly = True
        '
        'TblQuoteBindingSource
        '
        Me.TblQuoteBindingSource.DataMember = "tblQuote"
        Me.TblQuoteBindingSource.DataSource = Me.CleanersmateDataSet
        '
        'TblQuoteTableAdapter
        '
        Me.TblQuoteTableAdapter.ClearBeforeFill = True
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClose.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClose.Image = CType(resources.GetObject("btnClose.Image"), System.Drawing.Image)
        Me.btnClose.Location = New System.Drawing.Point(587, 299)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.btnClose.Size = New System.Drawing.Size(95, 27)
        Me.btnClose.TabIndex = 9
        Me.btnClose.Text = "   Close"
        Me.btnClose.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(12, 69)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(200, 14)
        Me.Label1.TabIndex = 10
        Me.Label1.Text = "Double Click a Quote to open it"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(12, 13)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(306, 14)
        Me.Label2.TabIndex = 11
        Me.Label2.Text = "Select a quote type and click 'Create New Quote'"
        '
        'btnDelete
        '
        Me.btnDelete.Location = New System.Drawing.Point(15, 299)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(101, 23)
        Me.btnDelete.TabIndex = 12
        Me.btnDelete.Text = "Delete"
        Me.btnDelete.UseVisualStyleBackColor = True
        '
        'frmNewQuote
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(696, 338)
        Me.Controls.Add(Me.btnDelete)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.GridQuotes)
        Me.Controls.Add(Me.btnCreate)
        Me.Controls.Add(Me.TblPackageTypeComboBox)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmNewQuote"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Quotes"
        CType(Me.CleanersmateDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblPackageTypeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridQuotes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblQuoteBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        ' Sorted once initialized: Mono's BindingSource refuses a sort while it is initializing.
        Me.TblQuoteBindingSource.Sort = "quoQuoteCreated_dt DESC"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents CleanersmateDataSet As CleanersMate.cleanersmateDataSet
    Friend WithEvents TblPackageTypeBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblPackageTypeTableAdapter As CleanersMate.cleanersmateDataSetTableAdapters.tblPackageTypeTableAdapter
    Friend WithEvents TblPackageTypeComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents btnCreate As System.Windows.Forms.Button
    Friend WithEvents GridQuotes As System.Windows.Forms.DataGridView
    Friend WithEvents TblQuoteBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblQuoteTableAdapter As CleanersMate.cleanersmateDataSetTableAdapters.tblQuoteTableAdapter
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents btnDelete As System.Windows.Forms.Button
    Friend WithEvents quoQuoteID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents quoQuoteNumber As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents QuoTypeIDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents QuoQuoteCreateddtDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents QuoQuoteJobdtDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents QuoQuoteAddressDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents QuoQuoteNotesDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
