<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class InvoiceDetails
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
        Dim DetInvoiceIDLabel As System.Windows.Forms.Label
        Dim DetDetailsServiceIDLabel As System.Windows.Forms.Label
        Dim DetDetailsServiceDescLabel As System.Windows.Forms.Label
        Dim DetDetailsServicePriceLabel As System.Windows.Forms.Label
        Dim DetDetailsQuantityLabel As System.Windows.Forms.Label
        Dim DetDetailsTotalLabel As System.Windows.Forms.Label
        Dim DetDetailsIDLabel As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(InvoiceDetails))
        Me.lblTax = New System.Windows.Forms.Label
        Me.CleanersmateDataSet = New CleanersMate.cleanersmateDataSet
        Me.TblInvoiceDetailsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TblInvoiceDetailsTableAdapter = New CleanersMate.cleanersmateDataSetTableAdapters.tblInvoiceDetailsTableAdapter
        Me.TblInvoiceDetailsBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.TblInvoiceDetailsBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton
        Me.DetInvoiceIDTextBox = New System.Windows.Forms.TextBox
        Me.DetDetailsServiceIDComboBox = New System.Windows.Forms.ComboBox
        Me.PlServiceBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DetDetailsServiceDescTextBox = New System.Windows.Forms.TextBox
        Me.DetDetailsServicePriceTextBox = New System.Windows.Forms.TextBox
        Me.PlServiceTableAdapter = New CleanersMate.cleanersmateDataSetTableAdapters.plServiceTableAdapter
        Me.DetDetailsQuantityNumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.pnlButtons = New System.Windows.Forms.Panel
        Me.btnCancel = New System.Windows.Forms.Button
        Me.btnSave = New System.Windows.Forms.Button
        Me.DetDetailsVATTextBox = New System.Windows.Forms.TextBox
        Me.DetDetailsTotalTextBox = New System.Windows.Forms.TextBox
        Me.errProv = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.btnServices = New System.Windows.Forms.Button
        Me.btnClear = New System.Windows.Forms.Button
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.DetDetailsIDTextBox = New System.Windows.Forms.TextBox
        Me.txtGrossTotal = New System.Windows.Forms.TextBox
        Me.lblTaxRate = New System.Windows.Forms.Label
        Me.DetDetailsVATValueTextBox = New System.Windows.Forms.TextBox
        DetInvoiceIDLabel = New System.Windows.Forms.Label
        DetDetailsServiceIDLabel = New System.Windows.Forms.Label
        DetDetailsServiceDescLabel = New System.Windows.Forms.Label
        DetDetailsServicePriceLabel = New System.Windows.Forms.Label
        DetDetailsQuantityLabel = New System.Windows.Forms.Label
        DetDetailsTotalLabel = New System.Windows.Forms.Label
        DetDetailsIDLabel = New System.Windows.Forms.Label
        Label2 = New System.Windows.Forms.Label
        CType(Me.CleanersmateDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblInvoiceDetailsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblInvoiceDetailsBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TblInvoiceDetailsBindingNavigator.SuspendLayout()
        CType(Me.PlServiceBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DetDetailsQuantityNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlButtons.SuspendLayout()
        CType(Me.errProv, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DetInvoiceIDLabel
        '
        DetInvoiceIDLabel.AutoSize = True
        DetInvoiceIDLabel.Location = New System.Drawing.Point(82, 188)
        DetInvoiceIDLabel.Name = "DetInvoiceIDLabel"
        DetInvoiceIDLabel.Size = New System.Drawing.Size(59, 13)
        DetInvoiceIDLabel.TabIndex = 1
        DetInvoiceIDLabel.Text = "Invoice ID:"
        DetInvoiceIDLabel.Visible = False
        '
        'DetDetailsServiceIDLabel
        '
        DetDetailsServiceIDLabel.AutoSize = True
        DetDetailsServiceIDLabel.Location = New System.Drawing.Point(81, 87)
        DetDetailsServiceIDLabel.Name = "DetDetailsServiceIDLabel"
        DetDetailsServiceIDLabel.Size = New System.Drawing.Size(46, 13)
        DetDetailsServiceIDLabel.TabIndex = 3
        DetDetailsServiceIDLabel.Text = "Service:"
        '
        'DetDetailsServiceDescLabel
        '
        DetDetailsServiceDescLabel.AutoSize = True
        DetDetailsServiceDescLabel.Location = New System.Drawing.Point(80, 114)
        DetDetailsServiceDescLabel.Name = "DetDetailsServiceDescLabel"
        DetDetailsServiceDescLabel.Size = New System.Drawing.Size(83, 39)
        DetDetailsServiceDescLabel.TabIndex = 5
        DetDetailsServiceDescLabel.Text = "Invoice Details:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(This will appear" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "on the in" & _
            "voice)"
        '
        'DetDetailsServicePriceLabel
        '
        DetDetailsServicePriceLabel.AutoSize = True
        DetDetailsServicePriceLabel.Location = New System.Drawing.Point(81, 228)
        DetDetailsServicePriceLabel.Name = "DetDetailsServicePriceLabel"
        DetDetailsServicePriceLabel.Size = New System.Drawing.Size(73, 13)
        DetDetailsServicePriceLabel.TabIndex = 7
        DetDetailsServicePriceLabel.Text = "Service Price:"
        '
        'DetDetailsQuantityLabel
        '
        DetDetailsQuantityLabel.AutoSize = True
        DetDetailsQuantityLabel.Location = New System.Drawing.Point(81, 253)
        DetDetailsQuantityLabel.Name = "DetDetailsQuantityLabel1"
        DetDetailsQuantityLabel.Size = New System.Drawing.Size(49, 13)
        DetDetailsQuantityLabel.TabIndex = 10
        DetDetailsQuantityLabel.Text = "Quantity:"
        '
        'DetDetailsTotalLabel
        '
        DetDetailsTotalLabel.AutoSize = True
        DetDetailsTotalLabel.Location = New System.Drawing.Point(81, 306)
        DetDetailsTotalLabel.Name = "DetDetailsTotalLabel"
        DetDetailsTotalLabel.Size = New System.Drawing.Size(34, 13)
        DetDetailsTotalLabel.TabIndex = 30
        DetDetailsTotalLabel.Text = "Total:"
        '
        'DetDetailsIDLabel
        '
        DetDetailsIDLabel.AutoSize = True
        DetDetailsIDLabel.Location = New System.Drawing.Point(308, 61)
        DetDetailsIDLabel.Name = "DetDetailsIDLabel"
        DetDetailsIDLabel.Size = New System.Drawing.Size(74, 13)
        DetDetailsIDLabel.TabIndex = 32
        DetDetailsIDLabel.Text = "det Details ID:"
        DetDetailsIDLabel.Visible = False
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.Location = New System.Drawing.Point(81, 332)
        Label2.Name = "Label1"
        Label2.Size = New System.Drawing.Size(64, 13)
        Label2.TabIndex = 35
        Label2.Text = "Gross Total:"
        '
        'lblTax
        '
        Me.lblTax.AutoSize = True
        Me.lblTax.Location = New System.Drawing.Point(81, 280)
        Me.lblTax.Name = "lblTax"
        Me.lblTax.Size = New System.Drawing.Size(31, 13)
        Me.lblTax.TabIndex = 29
        Me.lblTax.Text = "VAT:"
        '
        'CleanersmateDataSet
        '
        Me.CleanersmateDataSet.DataSetName = "cleanersmateDataSet"
        Me.CleanersmateDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TblInvoiceDetailsBindingSource
        '
        Me.TblInvoiceDetailsBindingSource.DataMember = "tblInvoiceDetails"
        Me.TblInvoiceDetailsBindingSource.DataSource = Me.CleanersmateDataSet
        '
        'TblInvoiceDetailsTableAdapter
        '
        Me.TblInvoiceDetailsTableAdapter.ClearBeforeFill = True
        '
        'TblInvoiceDetailsBindingNavigator
        '
        Me.TblInvoiceDetailsBindingNavigator.AddNewItem = Nothing
        Me.TblInvoiceDetailsBindingNavigator.AutoSize = False
        Me.TblInvoiceDetailsBindingNavigator.BindingSource = Me.TblInvoiceDetailsBindingSource
        Me.TblInvoiceDetailsBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.TblInvoiceDetailsBindingNavigator.CountItemFormat = "of {0} Services"
        Me.TblInvoiceDetailsBindingNavigator.DeleteItem = Nothing
        Me.TblInvoiceDetailsBindingNavigator.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.TblInvoiceDetailsBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.ToolStripSeparator1, Me.TblInvoiceDetailsBindingNavigatorSaveItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem})
        Me.TblInvoiceDetailsBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.TblInvoiceDetailsBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.TblInvoiceDetailsBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.TblInvoiceDetailsBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.TblInvoiceDetailsBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.TblInvoiceDetailsBindingNavigator.Name = "TblInvoiceDetailsBindingNavigator"
        Me.TblInvoiceDetailsBindingNavigator.Padding = New System.Windows.Forms.Padding(15, 0, 1, 0)
        Me.TblInvoiceDetailsBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.TblInvoiceDetailsBindingNavigator.Size = New System.Drawing.Size(649, 45)
        Me.TblInvoiceDetailsBindingNavigator.TabIndex = 0
        Me.TblInvoiceDetailsBindingNavigator.Text = "BindingNavigator1"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(93, 42)
        Me.BindingNavigatorCountItem.Text = "of {0} Services"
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
        Me.BindingNavigatorAddNewItem.ToolTipText = "Add New Services"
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
        Me.BindingNavigatorDeleteItem.ToolTipText = "Delete this Service"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 45)
        '
        'TblInvoiceDetailsBindingNavigatorSaveItem
        '
        Me.TblInvoiceDetailsBindingNavigatorSaveItem.AutoSize = False
        Me.TblInvoiceDetailsBindingNavigatorSaveItem.Image = CType(resources.GetObject("TblInvoiceDetailsBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.TblInvoiceDetailsBindingNavigatorSaveItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.TblInvoiceDetailsBindingNavigatorSaveItem.Name = "TblInvoiceDetailsBindingNavigatorSaveItem"
        Me.TblInvoiceDetailsBindingNavigatorSaveItem.Size = New System.Drawing.Size(45, 42)
        Me.TblInvoiceDetailsBindingNavigatorSaveItem.Text = "Save"
        Me.TblInvoiceDetailsBindingNavigatorSaveItem.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.TblInvoiceDetailsBindingNavigatorSaveItem.ToolTipText = "Save this Service"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 45)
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
        Me.BindingNavigatorMoveNextItem.ToolTipText = "Move Next"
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
        Me.BindingNavigatorMoveLastItem.ToolTipText = "Move Last"
        '
        'DetInvoiceIDTextBox
        '
        Me.DetInvoiceIDTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DetInvoiceIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblInvoiceDetailsBindingSource, "detInvoiceID", True))
        Me.DetInvoiceIDTextBox.Enabled = False
        Me.DetInvoiceIDTextBox.ForeColor = System.Drawing.SystemColors.Control
        Me.DetInvoiceIDTextBox.Location = New System.Drawing.Point(192, 185)
        Me.DetInvoiceIDTextBox.Name = "DetInvoiceIDTextBox"
        Me.DetInvoiceIDTextBox.ReadOnly = True
        Me.DetInvoiceIDTextBox.Size = New System.Drawing.Size(71, 13)
        Me.DetInvoiceIDTextBox.TabIndex = 0
        '
        'DetDetailsServiceIDComboBox
        '
        Me.DetDetailsServiceIDComboBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.DetDetailsServiceIDComboBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.DetDetailsServiceIDComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.TblInvoiceDetailsBindingSource, "detDetailsServiceID", True))
        Me.DetDetailsServiceIDComboBox.DataSource = Me.PlServiceBindingSource
        Me.DetDetailsServiceIDComboBox.DisplayMember = "plServiceValue"
        Me.DetDetailsServiceIDComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.DetDetailsServiceIDComboBox.FormattingEnabled = True
        Me.DetDetailsServiceIDComboBox.Location = New System.Drawing.Point(191, 84)
        Me.DetDetailsServiceIDComboBox.Name = "DetDetailsServiceIDComboBox"
        Me.DetDetailsServiceIDComboBox.Size = New System.Drawing.Size(148, 21)
        Me.DetDetailsServiceIDComboBox.TabIndex = 1
        Me.DetDetailsServiceIDComboBox.ValueMember = "plServiceID"
        '
        'PlServiceBindingSource
        '
        Me.PlServiceBindingSource.DataMember = "plService"
        Me.PlServiceBindingSource.DataSource = Me.CleanersmateDataSet
        '
        'DetDetailsServiceDescTextBox
        '
        Me.DetDetailsServiceDescTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblInvoiceDetailsBindingSource, "detDetailsServiceDesc", True))
        Me.DetDetailsServiceDescTextBox.Location = New System.Drawing.Point(191, 111)
        Me.DetDetailsServiceDescTextBox.Multiline = True
        Me.DetDetailsServiceDescTextBox.Name = "DetDetailsServiceDescTextBox"
        Me.DetDetailsServiceDescTextBox.Size = New System.Drawing.Size(296, 108)
        Me.DetDetailsServiceDescTextBox.TabIndex = 2
        '
        'DetDetailsServicePriceTextBox
        '
        Me.DetDetailsServicePriceTextBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.DetDetailsServicePriceTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblInvoiceDetailsBindingSource, "detDetailsServicePrice", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "C2"))
        Me.errProv.SetIconPadding(Me.DetDetailsServicePriceTextBox, 5)
        Me.DetDetailsServicePriceTextBox.Location = New System.Drawing.Point(191, 225)
        Me.DetDetailsServicePriceTextBox.Name = "DetDetailsServicePriceTextBox"
        Me.DetDetailsServicePriceTextBox.Size = New System.Drawing.Size(100, 20)
        Me.DetDetailsServicePriceTextBox.TabIndex = 3
        '
        'PlServiceTableAdapter
        '
        Me.PlServiceTableAdapter.ClearBeforeFill = True
        '
        'DetDetailsQuantityNumericUpDown
        '
        Me.DetDetailsQuantityNumericUpDown.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TblInvoiceDetailsBindingSource, "detDetailsQuantity", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, "0", "N0"))
        Me.DetDetailsQuantityNumericUpDown.DecimalPlaces = 2
        Me.DetDetailsQuantityNumericUpDown.Location = New System.Drawing.Point(192, 251)
        Me.DetDetailsQuantityNumericUpDown.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.DetDetailsQuantityNumericUpDown.Name = "DetDetailsQuantityNumericUpDown"
        Me.DetDetailsQuantityNumericUpDown.Size = New System.Drawing.Size(58, 20)
        Me.DetDetailsQuantityNumericUpDown.TabIndex = 4
        '
        'pnlButtons
        '
        Me.pnlButtons.Controls.Add(Me.btnCancel)
        Me.pnlButtons.Controls.Add(Me.btnSave)
        Me.pnlButtons.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlButtons.Location = New System.Drawing.Point(0, 369)
        Me.pnlButtons.Name = "pnlButtons"
        Me.pnlButtons.Size = New System.Drawing.Size(649, 40)
        Me.pnlButtons.TabIndex = 29
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancel.Image = CType(resources.GetObject("btnCancel.Image"), System.Drawing.Image)
        Me.btnCancel.Location = New System.Drawing.Point(554, 3)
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
        Me.btnSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSave.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSave.Image = CType(resources.GetObject("btnSave.Image"), System.Drawing.Image)
        Me.btnSave.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnSave.Location = New System.Drawing.Point(457, 3)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.btnSave.Size = New System.Drawing.Size(91, 27)
        Me.btnSave.TabIndex = 0
        Me.btnSave.Text = "Save"
        Me.btnSave.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnSave.UseVisualStyleBackColor = True
        '
        'DetDetailsVATTextBox
        '
        Me.DetDetailsVATTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblInvoiceDetailsBindingSource, "detDetailsVAT", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, "0.00", "C2"))
        Me.DetDetailsVATTextBox.Location = New System.Drawing.Point(192, 277)
        Me.DetDetailsVATTextBox.Name = "DetDetailsVATTextBox"
        Me.DetDetailsVATTextBox.Size = New System.Drawing.Size(100, 20)
        Me.DetDetailsVATTextBox.TabIndex = 5
        '
        'DetDetailsTotalTextBox
        '
        Me.DetDetailsTotalTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblInvoiceDetailsBindingSource, "detDetailsTotal", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, "0.00", "C2"))
        Me.DetDetailsTotalTextBox.Location = New System.Drawing.Point(192, 303)
        Me.DetDetailsTotalTextBox.Name = "DetDetailsTotalTextBox"
        Me.DetDetailsTotalTextBox.Size = New System.Drawing.Size(100, 20)
        Me.DetDetailsTotalTextBox.TabIndex = 6
        Me.DetDetailsTotalTextBox.TabStop = False
        '
        'errProv
        '
        Me.errProv.ContainerControl = Me
        '
        'btnServices
        '
        Me.btnServices.Location = New System.Drawing.Point(345, 84)
        Me.btnServices.Name = "btnServices"
        Me.btnServices.Size = New System.Drawing.Size(114, 21)
        Me.btnServices.TabIndex = 31
        Me.btnServices.Text = "Edit Services"
        Me.btnServices.UseVisualStyleBackColor = True
        '
        'btnClear
        '
        Me.btnClear.Location = New System.Drawing.Point(345, 225)
        Me.btnClear.Name = "btnClear"
        Me.btnClear.Size = New System.Drawing.Size(113, 20)
        Me.btnClear.TabIndex = 32
        Me.btnClear.Text = "Clear Service Details"
        Me.ToolTip1.SetToolTip(Me.btnClear, "Press to Clear the selected service." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Us" & _
                "e this button to change the default service values.")
        Me.btnClear.UseVisualStyleBackColor = True
        '
        'DetDetailsIDTextBox
        '
        Me.DetDetailsIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblInvoiceDetailsBindingSource, "detDetailsID", True))
        Me.DetDetailsIDTextBox.Location = New System.Drawing.Point(388, 58)
        Me.DetDetailsIDTextBox.Name = "DetDetailsIDTextBox"
        Me.DetDetailsIDTextBox.Size = New System.Drawing.Size(100, 20)
        Me.DetDetailsIDTextBox.TabIndex = 33
        Me.DetDetailsIDTextBox.Visible = False
        '
        'txtGrossTotal
        '
        Me.txtGrossTotal.Location = New System.Drawing.Point(192, 329)
        Me.txtGrossTotal.Name = "txtGrossTotal"
        Me.txtGrossTotal.Size = New System.Drawing.Size(100, 20)
        Me.txtGrossTotal.TabIndex = 34
        Me.txtGrossTotal.TabStop = False
        '
        'lblTaxRate
        '
        Me.lblTaxRate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTaxRate.Location = New System.Drawing.Point(298, 280)
        Me.lblTaxRate.Name = "lblTaxRate"
        Me.lblTaxRate.Size = New System.Drawing.Size(68, 14)
        Me.lblTaxRate.TabIndex = 36
        Me.lblTaxRate.Text = "TaxRate"
        '
        'DetDetailsVATValueTextBox
        '
        Me.DetDetailsVATValueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblInvoiceDetailsBindingSource, "detDetailsVATValue", True))
        Me.DetDetailsVATValueTextBox.Location = New System.Drawing.Point(395, 155)
        Me.DetDetailsVATValueTextBox.Name = "DetDetailsVATValueTextBox"
        Me.DetDetailsVATValueTextBox.Size = New System.Drawing.Size(91, 20)
        Me.DetDetailsVATValueTextBox.TabIndex = 0
        Me.DetDetailsVATValueTextBox.TabStop = False
        '
        'InvoiceDetails
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(649, 409)
        Me.Controls.Add(Me.lblTaxRate)
        Me.Controls.Add(Label2)
        Me.Controls.Add(Me.txtGrossTotal)
        Me.Controls.Add(DetDetailsIDLabel)
        Me.Controls.Add(Me.DetDetailsIDTextBox)
        Me.Controls.Add(Me.btnClear)
        Me.Controls.Add(Me.btnServices)
        Me.Controls.Add(DetDetailsTotalLabel)
        Me.Controls.Add(Me.DetDetailsTotalTextBox)
        Me.Controls.Add(Me.lblTax)
        Me.Controls.Add(Me.DetDetailsVATTextBox)
        Me.Controls.Add(Me.pnlButtons)
        Me.Controls.Add(DetDetailsQuantityLabel)
        Me.Controls.Add(Me.DetDetailsQuantityNumericUpDown)
        Me.Controls.Add(DetDetailsServicePriceLabel)
        Me.Controls.Add(Me.DetDetailsServicePriceTextBox)
        Me.Controls.Add(DetDetailsServiceDescLabel)
        Me.Controls.Add(Me.DetDetailsServiceDescTextBox)
        Me.Controls.Add(DetDetailsServiceIDLabel)
        Me.Controls.Add(Me.DetDetailsServiceIDComboBox)
        Me.Controls.Add(Me.TblInvoiceDetailsBindingNavigator)
        Me.Controls.Add(DetInvoiceIDLabel)
        Me.Controls.Add(Me.DetInvoiceIDTextBox)
        Me.Controls.Add(Me.DetDetailsVATValueTextBox)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "InvoiceDetails"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Add/Edit Services"
        CType(Me.CleanersmateDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblInvoiceDetailsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblInvoiceDetailsBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TblInvoiceDetailsBindingNavigator.ResumeLayout(False)
        Me.TblInvoiceDetailsBindingNavigator.PerformLayout()
        CType(Me.PlServiceBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DetDetailsQuantityNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlButtons.ResumeLayout(False)
        CType(Me.errProv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents CleanersmateDataSet As CleanersMate.cleanersmateDataSet
    Friend WithEvents TblInvoiceDetailsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblInvoiceDetailsTableAdapter As CleanersMate.cleanersmateDataSetTableAdapters.tblInvoiceDetailsTableAdapter
    Friend WithEvents TblInvoiceDetailsBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorDeleteItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents DetInvoiceIDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DetDetailsServiceIDComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents DetDetailsServiceDescTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DetDetailsServicePriceTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PlServiceBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PlServiceTableAdapter As CleanersMate.cleanersmateDataSetTableAdapters.plServiceTableAdapter
    Friend WithEvents DetDetailsQuantityNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents pnlButtons As System.Windows.Forms.Panel
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents DetDetailsVATTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DetDetailsTotalTextBox As System.Windows.Forms.TextBox
    Friend WithEvents errProv As System.Windows.Forms.ErrorProvider
    Friend WithEvents btnServices As System.Windows.Forms.Button
    Friend WithEvents btnClear As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents TblInvoiceDetailsBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents DetDetailsIDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents txtGrossTotal As System.Windows.Forms.TextBox
    Friend WithEvents lblTaxRate As System.Windows.Forms.Label
    Friend WithEvents DetDetailsVATValueTextBox As System.Windows.Forms.TextBox
    Friend WithEvents lblTax As System.Windows.Forms.Label
End Class
