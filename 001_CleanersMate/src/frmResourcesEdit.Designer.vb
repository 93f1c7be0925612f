<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmResourcesEdit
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
        Me.components = New System.ComponentModel.Container
        Dim ResResourceIDLabel As System.Windows.Forms.Label
        Dim ResResourceNameLabel As System.Windows.Forms.Label
        Dim ResColourLabel As System.Windows.Forms.Label
        Dim ResColourLabel1 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmResourcesEdit))
        Me.CleanersmateDataSet = New CleanersMate.cleanersmateDataSet
        Me.PlResourcesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PlResourcesTableAdapter = New CleanersMate.cleanersmateDataSetTableAdapters.plResourcesTableAdapter
        Me.PlResourcesBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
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
        Me.PlResourcesBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton
        Me.ResResourceIDSpinEdit = New DevExpress.XtraEditors.SpinEdit
        Me.ResResourceNameTextBox = New System.Windows.Forms.TextBox
        Me.resColourEdit = New DevExpress.XtraEditors.ColorEdit
        Me.ResColourTextBox = New System.Windows.Forms.TextBox
        Me.pnlButtons = New System.Windows.Forms.Panel
        Me.btnCancel = New System.Windows.Forms.Button
        Me.btnSave = New System.Windows.Forms.Button
        ResResourceIDLabel = New System.Windows.Forms.Label
        ResResourceNameLabel = New System.Windows.Forms.Label
        ResColourLabel = New System.Windows.Forms.Label
        ResColourLabel1 = New System.Windows.Forms.Label
        CType(Me.CleanersmateDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PlResourcesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PlResourcesBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PlResourcesBindingNavigator.SuspendLayout()
        CType(Me.ResResourceIDSpinEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.resColourEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlButtons.SuspendLayout()
        Me.SuspendLayout()
        '
        'ResResourceIDLabel
        '
        ResResourceIDLabel.AutoSize = True
        ResResourceIDLabel.Location = New System.Drawing.Point(25, 46)
        ResResourceIDLabel.Name = "ResResourceIDLabel"
        ResResourceIDLabel.Size = New System.Drawing.Size(87, 13)
        ResResourceIDLabel.TabIndex = 1
        ResResourceIDLabel.Text = "res Resource ID:"
        ResResourceIDLabel.Visible = False
        '
        'ResResourceNameLabel
        '
        ResResourceNameLabel.AutoSize = True
        ResResourceNameLabel.Location = New System.Drawing.Point(34, 46)
        ResResourceNameLabel.Name = "ResResourceNameLabel"
        ResResourceNameLabel.Size = New System.Drawing.Size(63, 13)
        ResResourceNameLabel.TabIndex = 5
        ResResourceNameLabel.Text = "User Name:"
        '
        'ResColourLabel
        '
        ResColourLabel.AutoSize = True
        ResColourLabel.Location = New System.Drawing.Point(34, 72)
        ResColourLabel.Name = "ResColourLabel"
        ResColourLabel.Size = New System.Drawing.Size(40, 13)
        ResColourLabel.TabIndex = 7
        ResColourLabel.Text = "Colour:"
        '
        'ResColourLabel1
        '
        ResColourLabel1.AutoSize = True
        ResColourLabel1.Location = New System.Drawing.Point(81, 72)
        ResColourLabel1.Name = "ResColourLabel1"
        ResColourLabel1.Size = New System.Drawing.Size(57, 13)
        ResColourLabel1.TabIndex = 9
        ResColourLabel1.Text = "res Colour:"
        ResColourLabel1.Visible = False
        '
        'CleanersmateDataSet
        '
        Me.CleanersmateDataSet.DataSetName = "cleanersmateDataSet"
        Me.CleanersmateDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'PlResourcesBindingSource
        '
        Me.PlResourcesBindingSource.DataMember = "plResources"
        Me.PlResourcesBindingSource.DataSource = Me.CleanersmateDataSet
        '
        'PlResourcesTableAdapter
        '
        Me.PlResourcesTableAdapter.ClearBeforeFill = True
        '
        'PlResourcesBindingNavigator
        '
        Me.PlResourcesBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.PlResourcesBindingNavigator.BindingSource = Me.PlResourcesBindingSource
        Me.PlResourcesBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.PlResourcesBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.PlResourcesBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.PlResourcesBindingNavigatorSaveItem})
        Me.PlResourcesBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.PlResourcesBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.PlResourcesBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.PlResourcesBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.PlResourcesBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.PlResourcesBindingNavigator.Name = "PlResourcesBindingNavigator"
        Me.PlResourcesBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.PlResourcesBindingNavigator.Size = New System.Drawing.Size(297, 25)
        Me.PlResourcesBindingNavigator.TabIndex = 0
        Me.PlResourcesBindingNavigator.Text = "BindingNavigator1"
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
        'PlResourcesBindingNavigatorSaveItem
        '
        Me.PlResourcesBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.PlResourcesBindingNavigatorSaveItem.Image = CType(resources.GetObject("PlResourcesBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.PlResourcesBindingNavigatorSaveItem.Name = "PlResourcesBindingNavigatorSaveItem"
        Me.PlResourcesBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.PlResourcesBindingNavigatorSaveItem.Text = "Save Data"
        '
        'ResResourceIDSpinEdit
        '
        Me.ResResourceIDSpinEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.PlResourcesBindingSource, "resResourceID", True))
        Me.ResResourceIDSpinEdit.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.ResResourceIDSpinEdit.Location = New System.Drawing.Point(135, 43)
        Me.ResResourceIDSpinEdit.Name = "ResResourceIDSpinEdit"
        Me.ResResourceIDSpinEdit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.ResResourceIDSpinEdit.Size = New System.Drawing.Size(100, 20)
        Me.ResResourceIDSpinEdit.TabIndex = 2
        Me.ResResourceIDSpinEdit.Visible = False
        '
        'ResResourceNameTextBox
        '
        Me.ResResourceNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PlResourcesBindingSource, "resResourceName", True))
        Me.ResResourceNameTextBox.Location = New System.Drawing.Point(144, 43)
        Me.ResResourceNameTextBox.Name = "ResResourceNameTextBox"
        Me.ResResourceNameTextBox.Size = New System.Drawing.Size(100, 20)
        Me.ResResourceNameTextBox.TabIndex = 6
        '
        'resColourEdit
        '
        Me.resColourEdit.EditValue = System.Drawing.Color.Empty
        Me.resColourEdit.Location = New System.Drawing.Point(144, 69)
        Me.resColourEdit.Name = "resColourEdit"
        Me.resColourEdit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.resColourEdit.Properties.ShowSystemColors = False
        Me.resColourEdit.Properties.ShowWebColors = False
        Me.resColourEdit.Size = New System.Drawing.Size(100, 20)
        Me.resColourEdit.TabIndex = 9
        '
        'ResColourTextBox
        '
        Me.ResColourTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PlResourcesBindingSource, "resColour", True))
        Me.ResColourTextBox.Location = New System.Drawing.Point(144, 69)
        Me.ResColourTextBox.Name = "ResColourTextBox"
        Me.ResColourTextBox.Size = New System.Drawing.Size(19, 20)
        Me.ResColourTextBox.TabIndex = 10
        Me.ResColourTextBox.TabStop = False
        '
        'pnlButtons
        '
        Me.pnlButtons.BackColor = System.Drawing.SystemColors.Control
        Me.pnlButtons.Controls.Add(Me.btnCancel)
        Me.pnlButtons.Controls.Add(Me.btnSave)
        Me.pnlButtons.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlButtons.Location = New System.Drawing.Point(0, 122)
        Me.pnlButtons.Name = "pnlButtons"
        Me.pnlButtons.Size = New System.Drawing.Size(297, 40)
        Me.pnlButtons.TabIndex = 29
        '
        'btnCancel
        '
        Me.btnCancel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancel.Image = CType(resources.GetObject("btnCancel.Image"), System.Drawing.Image)
        Me.btnCancel.Location = New System.Drawing.Point(169, 3)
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
        Me.btnSave.Location = New System.Drawing.Point(72, 3)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.btnSave.Size = New System.Drawing.Size(91, 27)
        Me.btnSave.TabIndex = 0
        Me.btnSave.Text = "Save"
        Me.btnSave.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnSave.UseVisualStyleBackColor = True
        '
        'frmResourcesEdit
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(297, 162)
        Me.ControlBox = False
        Me.Controls.Add(Me.pnlButtons)
        Me.Controls.Add(Me.resColourEdit)
        Me.Controls.Add(ResResourceNameLabel)
        Me.Controls.Add(Me.ResResourceNameTextBox)
        Me.Controls.Add(ResColourLabel)
        Me.Controls.Add(Me.PlResourcesBindingNavigator)
        Me.Controls.Add(ResColourLabel1)
        Me.Controls.Add(Me.ResColourTextBox)
        Me.Controls.Add(ResResourceIDLabel)
        Me.Controls.Add(Me.ResResourceIDSpinEdit)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmResourcesEdit"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Users"
        CType(Me.CleanersmateDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PlResourcesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PlResourcesBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PlResourcesBindingNavigator.ResumeLayout(False)
        Me.PlResourcesBindingNavigator.PerformLayout()
        CType(Me.ResResourceIDSpinEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.resColourEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlButtons.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents CleanersmateDataSet As CleanersMate.cleanersmateDataSet
    Friend WithEvents PlResourcesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PlResourcesTableAdapter As CleanersMate.cleanersmateDataSetTableAdapters.plResourcesTableAdapter
    Friend WithEvents PlResourcesBindingNavigator As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents PlResourcesBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents ResResourceIDSpinEdit As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents ResResourceNameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents resColourEdit As DevExpress.XtraEditors.ColorEdit
    Friend WithEvents ResColourTextBox As System.Windows.Forms.TextBox
    Friend WithEvents pnlButtons As System.Windows.Forms.Panel
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnSave As System.Windows.Forms.Button
End Class
