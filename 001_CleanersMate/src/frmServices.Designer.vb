<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmServices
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
        Dim PlServiceValueLabel As System.Windows.Forms.Label
        Dim PlServiceDescriptionLabel As System.Windows.Forms.Label
        Dim PlServicePriceLabel As System.Windows.Forms.Label
        Dim PlServiceOrderLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmServices))
        Me.CleanersmateDataSet = New CleanersMate.cleanersmateDataSet
        Me.PlServiceBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PlServiceTableAdapter = New CleanersMate.cleanersmateDataSetTableAdapters.plServiceTableAdapter
        Me.PlServiceBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.PlServiceValueTextBox = New System.Windows.Forms.TextBox
        Me.PlServiceDescriptionTextBox = New System.Windows.Forms.TextBox
        Me.PlServicePriceTextBox = New System.Windows.Forms.TextBox
        Me.btnCancel = New System.Windows.Forms.Button
        Me.btnSave = New System.Windows.Forms.Button
        Me.pnlButtons = New System.Windows.Forms.Panel
        Me.imgHelpDesc = New System.Windows.Forms.PictureBox
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.imgHelpPrice = New System.Windows.Forms.PictureBox
        Me.imgHelpOrder = New System.Windows.Forms.PictureBox
        Me.PlServiceOrderNumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.Label1 = New System.Windows.Forms.Label
        PlServiceValueLabel = New System.Windows.Forms.Label
        PlServiceDescriptionLabel = New System.Windows.Forms.Label
        PlServicePriceLabel = New System.Windows.Forms.Label
        PlServiceOrderLabel = New System.Windows.Forms.Label
        CType(Me.CleanersmateDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PlServiceBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PlServiceBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PlServiceBindingNavigator.SuspendLayout()
        Me.pnlButtons.SuspendLayout()
        CType(Me.imgHelpDesc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgHelpPrice, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgHelpOrder, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PlServiceOrderNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PlServiceValueLabel
        '
        PlServiceValueLabel.AutoSize = True
        PlServiceValueLabel.Location = New System.Drawing.Point(27, 60)
        PlServiceValueLabel.Name = "PlServiceValueLabel"
        PlServiceValueLabel.Size = New System.Drawing.Size(46, 13)
        PlServiceValueLabel.TabIndex = 3
        PlServiceValueLabel.Text = "Service:"
        '
        'PlServiceDescriptionLabel
        '
        PlServiceDescriptionLabel.AutoSize = True
        PlServiceDescriptionLabel.Location = New System.Drawing.Point(27, 86)
        PlServiceDescriptionLabel.Name = "PlServiceDescriptionLabel"
        PlServiceDescriptionLabel.Size = New System.Drawing.Size(106, 39)
        PlServiceDescriptionLabel.TabIndex = 7
        PlServiceDescriptionLabel.Text = "Invoice Description:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(This text appears on" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "your invoice)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'PlServicePriceLabel
        '
        PlServicePriceLabel.AutoSize = True
        PlServicePriceLabel.Location = New System.Drawing.Point(27, 181)
        PlServicePriceLabel.Name = "PlServicePriceLabel"
        PlServicePriceLabel.Size = New System.Drawing.Size(61, 13)
        PlServicePriceLabel.TabIndex = 9
        PlServicePriceLabel.Text = "Base Price:"
        '
        'PlServiceOrderLabel
        '
        PlServiceOrderLabel.AutoSize = True
        PlServiceOrderLabel.Location = New System.Drawing.Point(27, 207)
        PlServiceOrderLabel.Name = "PlServiceOrderLabel"
        PlServiceOrderLabel.Size = New System.Drawing.Size(36, 13)
        PlServiceOrderLabel.TabIndex = 21
        PlServiceOrderLabel.Text = "Order:"
        '
        'CleanersmateDataSet
        '
        Me.CleanersmateDataSet.DataSetName = "cleanersmateDataSet"
        Me.CleanersmateDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        'PlServiceBindingNavigator
        '
        Me.PlServiceBindingNavigator.AddNewItem = Nothing
        Me.PlServiceBindingNavigator.BindingSource = Me.PlServiceBindingSource
        Me.PlServiceBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.PlServiceBindingNavigator.DeleteItem = Nothing
        Me.PlServiceBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem})
        Me.PlServiceBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.PlServiceBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.PlServiceBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.PlServiceBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.PlServiceBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.PlServiceBindingNavigator.Name = "PlServiceBindingNavigator"
        Me.PlServiceBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.PlServiceBindingNavigator.Size = New System.Drawing.Size(585, 25)
        Me.PlServiceBindingNavigator.TabIndex = 0
        Me.PlServiceBindingNavigator.Text = "BindingNavigator1"
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAddNewItem.Image = CType(resources.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorAddNewItem.Text = "Add new"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(36, 22)
        Me.BindingNavigatorCountItem.Text = "of {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Total number of items"
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorDeleteItem.Image = CType(resources.GetObject("BindingNavigatorDeleteItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorDeleteItem.Text = "Delete"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveFirstItem.Text = "Move first"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMovePreviousItem.Text = "Move previous"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "Position"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 21)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "Current position"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveNextItem.Text = "Move next"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveLastItem.Text = "Move last"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'PlServiceValueTextBox
        '
        Me.PlServiceValueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PlServiceBindingSource, "plServiceValue", True))
        Me.PlServiceValueTextBox.Location = New System.Drawing.Point(146, 57)
        Me.PlServiceValueTextBox.Name = "PlServiceValueTextBox"
        Me.PlServiceValueTextBox.Size = New System.Drawing.Size(147, 20)
        Me.PlServiceValueTextBox.TabIndex = 4
        '
        'PlServiceDescriptionTextBox
        '
        Me.PlServiceDescriptionTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PlServiceBindingSource, "plServiceDescription", True))
        Me.PlServiceDescriptionTextBox.Location = New System.Drawing.Point(146, 83)
        Me.PlServiceDescriptionTextBox.Multiline = True
        Me.PlServiceDescriptionTextBox.Name = "PlServiceDescriptionTextBox"
        Me.PlServiceDescriptionTextBox.Size = New System.Drawing.Size(262, 89)
        Me.PlServiceDescriptionTextBox.TabIndex = 8
        '
        'PlServicePriceTextBox
        '
        Me.PlServicePriceTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PlServiceBindingSource, "plServicePrice", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, "0.00", "C2"))
        Me.PlServicePriceTextBox.Location = New System.Drawing.Point(146, 178)
        Me.PlServicePriceTextBox.Name = "PlServicePriceTextBox"
        Me.PlServicePriceTextBox.Size = New System.Drawing.Size(100, 20)
        Me.PlServicePriceTextBox.TabIndex = 10
        '
        'btnCancel
        '
        Me.btnCancel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancel.Image = CType(resources.GetObject("btnCancel.Image"), System.Drawing.Image)
        Me.btnCancel.Location = New System.Drawing.Point(490, 3)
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
        Me.btnSave.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSave.Image = CType(resources.GetObject("btnSave.Image"), System.Drawing.Image)
        Me.btnSave.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnSave.Location = New System.Drawing.Point(393, 3)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.btnSave.Size = New System.Drawing.Size(91, 27)
        Me.btnSave.TabIndex = 2
        Me.btnSave.Text = "Save"
        Me.btnSave.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnSave.UseVisualStyleBackColor = True
        '
        'pnlButtons
        '
        Me.pnlButtons.Controls.Add(Me.btnCancel)
        Me.pnlButtons.Controls.Add(Me.btnSave)
        Me.pnlButtons.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlButtons.Location = New System.Drawing.Point(0, 254)
        Me.pnlButtons.Name = "pnlButtons"
        Me.pnlButtons.Size = New System.Drawing.Size(585, 39)
        Me.pnlButtons.TabIndex = 11
        '
        'imgHelpDesc
        '
        Me.imgHelpDesc.Image = CType(resources.GetObject("imgHelpDesc.Image"), System.Drawing.Image)
        Me.imgHelpDesc.Location = New System.Drawing.Point(113, 118)
        Me.imgHelpDesc.Name = "imgHelpDesc"
        Me.imgHelpDesc.Size = New System.Drawing.Size(20, 16)
        Me.imgHelpDesc.TabIndex = 20
        Me.imgHelpDesc.TabStop = False
        Me.imgHelpDesc.Tag = "Enter any combination of one or more of the search fields..."
        Me.ToolTip1.SetToolTip(Me.imgHelpDesc, "This description will be entered as the default" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "description when you add this service to your inv" & _
                "oices." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Each invoice description howeve" & _
                "r can be edited" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "on a per invoice basis.")
        '
        'imgHelpPrice
        '
        Me.imgHelpPrice.Image = CType(resources.GetObject("imgHelpPrice.Image"), System.Drawing.Image)
        Me.imgHelpPrice.Location = New System.Drawing.Point(113, 182)
        Me.imgHelpPrice.Name = "imgHelpPrice"
        Me.imgHelpPrice.Size = New System.Drawing.Size(20, 16)
        Me.imgHelpPrice.TabIndex = 21
        Me.imgHelpPrice.TabStop = False
        Me.imgHelpPrice.Tag = "Enter any combination of one or more of the search fields..."
        Me.ToolTip1.SetToolTip(Me.imgHelpPrice, "This price will be entered as the default" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "price when you add this service to your invoices." & _
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Each service price can be edited on a per" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "invoice basis.")
        '
        'imgHelpOrder
        '
        Me.imgHelpOrder.Image = CType(resources.GetObject("imgHelpOrder.Image"), System.Drawing.Image)
        Me.imgHelpOrder.Location = New System.Drawing.Point(113, 208)
        Me.imgHelpOrder.Name = "imgHelpOrder"
        Me.imgHelpOrder.Size = New System.Drawing.Size(20, 16)
        Me.imgHelpOrder.TabIndex = 23
        Me.imgHelpOrder.TabStop = False
        Me.imgHelpOrder.Tag = "Enter any combination of one or more of the search fields..."
        Me.ToolTip1.SetToolTip(Me.imgHelpOrder, "This is the order that this item will appear in the dropdown list.")
        '
        'PlServiceOrderNumericUpDown
        '
        Me.PlServiceOrderNumericUpDown.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PlServiceBindingSource, "plServiceOrder", True))
        Me.PlServiceOrderNumericUpDown.Location = New System.Drawing.Point(146, 204)
        Me.PlServiceOrderNumericUpDown.Name = "PlServiceOrderNumericUpDown"
        Me.PlServiceOrderNumericUpDown.Size = New System.Drawing.Size(60, 20)
        Me.PlServiceOrderNumericUpDown.TabIndex = 24
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(414, 57)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(159, 142)
        Me.Label1.TabIndex = 25
        Me.Label1.Text = "Deleting Services may cause errors if those Services have been assigned to existi" & _
            "ng Invoices." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Changing the name of a Servic" & _
            "e will change it for All Invoice records that it has been assigned to."
        '
        'frmServices
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(585, 293)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PlServiceOrderNumericUpDown)
        Me.Controls.Add(Me.imgHelpOrder)
        Me.Controls.Add(PlServiceOrderLabel)
        Me.Controls.Add(Me.imgHelpPrice)
        Me.Controls.Add(Me.imgHelpDesc)
        Me.Controls.Add(Me.pnlButtons)
        Me.Controls.Add(PlServiceValueLabel)
        Me.Controls.Add(Me.PlServiceValueTextBox)
        Me.Controls.Add(PlServiceDescriptionLabel)
        Me.Controls.Add(Me.PlServiceDescriptionTextBox)
        Me.Controls.Add(PlServicePriceLabel)
        Me.Controls.Add(Me.PlServicePriceTextBox)
        Me.Controls.Add(Me.PlServiceBindingNavigator)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmServices"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Services"
        CType(Me.CleanersmateDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PlServiceBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PlServiceBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PlServiceBindingNavigator.ResumeLayout(False)
        Me.PlServiceBindingNavigator.PerformLayout()
        Me.pnlButtons.ResumeLayout(False)
        CType(Me.imgHelpDesc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgHelpPrice, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgHelpOrder, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PlServiceOrderNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents CleanersmateDataSet As CleanersMate.cleanersmateDataSet
    Friend WithEvents PlServiceBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PlServiceTableAdapter As CleanersMate.cleanersmateDataSetTableAdapters.plServiceTableAdapter
    Friend WithEvents PlServiceBindingNavigator As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents PlServiceValueTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PlServiceDescriptionTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PlServicePriceTextBox As System.Windows.Forms.TextBox
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents pnlButtons As System.Windows.Forms.Panel
    Friend WithEvents imgHelpDesc As System.Windows.Forms.PictureBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents imgHelpPrice As System.Windows.Forms.PictureBox
    Friend WithEvents imgHelpOrder As System.Windows.Forms.PictureBox
    Friend WithEvents PlServiceOrderNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
