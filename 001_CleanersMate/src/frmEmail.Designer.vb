<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmEmail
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
        Dim EmlBodyLabel As System.Windows.Forms.Label
        Dim EmlCreated_dtLabel As System.Windows.Forms.Label
        Dim EmlSubjectLabel As System.Windows.Forms.Label
        Dim EmlNameLabel As System.Windows.Forms.Label
        Dim EmlAttachLocLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmEmail))
        Me.spltEmail = New System.Windows.Forms.SplitContainer
        Me.Label1 = New System.Windows.Forms.Label
        Me.btnGetFile = New System.Windows.Forms.Button
        Me.EmlAttachLocTextBox = New System.Windows.Forms.TextBox
        Me.TblEmailBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CleanersmateDataSet = New CleanersMate.cleanersmateDataSet
        Me.EmlCreated_dtNullDateTimePicker = New ProjectMentor.Windows.Controls.NullDateTimePicker
        Me.EmlBodyTextBox = New System.Windows.Forms.TextBox
        Me.EmlSubjectTextBox = New System.Windows.Forms.TextBox
        Me.EmlNameTextBox = New System.Windows.Forms.TextBox
        Me.Button9 = New System.Windows.Forms.Button
        Me.Button8 = New System.Windows.Forms.Button
        Me.Button7 = New System.Windows.Forms.Button
        Me.Button6 = New System.Windows.Forms.Button
        Me.Button5 = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.btnClientLast = New System.Windows.Forms.Button
        Me.btnClientFirst = New System.Windows.Forms.Button
        Me.btnClientInitial = New System.Windows.Forms.Button
        Me.btnClientTitle = New System.Windows.Forms.Button
        Me.lblDefaults = New System.Windows.Forms.Label
        Me.TblEmailBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.TblInvoiceBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton
        Me.stpsepConvert = New System.Windows.Forms.ToolStripSeparator
        Me.pnlButtons = New System.Windows.Forms.Panel
        Me.btnTestEmail = New System.Windows.Forms.Button
        Me.btnSelect = New System.Windows.Forms.Button
        Me.btnCancel = New System.Windows.Forms.Button
        Me.btnSave = New System.Windows.Forms.Button
        Me.opnFile = New System.Windows.Forms.OpenFileDialog
        Me.TblEmailTableAdapter = New CleanersMate.cleanersmateDataSetTableAdapters.tblEmailTableAdapter
        EmlNameLabel = New System.Windows.Forms.Label
        EmlCreated_dtLabel = New System.Windows.Forms.Label
        EmlSubjectLabel = New System.Windows.Forms.Label
        EmlBodyLabel = New System.Windows.Forms.Label
        EmlAttachLocLabel = New System.Windows.Forms.Label
        Me.spltEmail.Panel1.SuspendLayout()
        Me.spltEmail.Panel2.SuspendLayout()
        Me.spltEmail.SuspendLayout()
        CType(Me.TblEmailBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CleanersmateDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblEmailBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TblEmailBindingNavigator.SuspendLayout()
        Me.pnlButtons.SuspendLayout()
        Me.SuspendLayout()
        '
        'EmlNameLabel
        '
        EmlNameLabel.AutoSize = True
        EmlNameLabel.Location = New System.Drawing.Point(35, 12)
        EmlNameLabel.Name = "EmlNameLabel"
        EmlNameLabel.Size = New System.Drawing.Size(38, 13)
        EmlNameLabel.TabIndex = 0
        EmlNameLabel.Text = "Name:"
        '
        'EmlCreated_dtLabel
        '
        EmlCreated_dtLabel.AutoSize = True
        EmlCreated_dtLabel.Location = New System.Drawing.Point(355, 16)
        EmlCreated_dtLabel.Name = "EmlCreated_dtLabel"
        EmlCreated_dtLabel.Size = New System.Drawing.Size(47, 13)
        EmlCreated_dtLabel.TabIndex = 2
        EmlCreated_dtLabel.Text = "Created:"
        '
        'EmlSubjectLabel
        '
        EmlSubjectLabel.AutoSize = True
        EmlSubjectLabel.Location = New System.Drawing.Point(27, 38)
        EmlSubjectLabel.Name = "EmlSubjectLabel"
        EmlSubjectLabel.Size = New System.Drawing.Size(46, 13)
        EmlSubjectLabel.TabIndex = 4
        EmlSubjectLabel.Text = "Subject:"
        '
        'EmlBodyLabel
        '
        EmlBodyLabel.AutoSize = True
        EmlBodyLabel.Location = New System.Drawing.Point(39, 64)
        EmlBodyLabel.Name = "EmlBodyLabel"
        EmlBodyLabel.Size = New System.Drawing.Size(34, 13)
        EmlBodyLabel.TabIndex = 6
        EmlBodyLabel.Text = "Body:"
        '
        'EmlAttachLocLabel
        '
        EmlAttachLocLabel.AutoSize = True
        EmlAttachLocLabel.Location = New System.Drawing.Point(9, 363)
        EmlAttachLocLabel.Name = "EmlAttachLocLabel"
        EmlAttachLocLabel.Size = New System.Drawing.Size(64, 13)
        EmlAttachLocLabel.TabIndex = 8
        EmlAttachLocLabel.Text = "Attachment:"
        '
        'spltEmail
        '
        Me.spltEmail.Dock = System.Windows.Forms.DockStyle.Fill
        Me.spltEmail.Location = New System.Drawing.Point(0, 44)
        Me.spltEmail.Name = "spltEmail"
        '
        'spltEmail.Panel1
        '
        Me.spltEmail.Panel1.AutoScroll = True
        Me.spltEmail.Panel1.Controls.Add(Me.Label1)
        Me.spltEmail.Panel1.Controls.Add(Me.btnGetFile)
        Me.spltEmail.Panel1.Controls.Add(EmlAttachLocLabel)
        Me.spltEmail.Panel1.Controls.Add(Me.EmlAttachLocTextBox)
        Me.spltEmail.Panel1.Controls.Add(Me.EmlCreated_dtNullDateTimePicker)
        Me.spltEmail.Panel1.Controls.Add(EmlBodyLabel)
        Me.spltEmail.Panel1.Controls.Add(Me.EmlBodyTextBox)
        Me.spltEmail.Panel1.Controls.Add(EmlSubjectLabel)
        Me.spltEmail.Panel1.Controls.Add(Me.EmlSubjectTextBox)
        Me.spltEmail.Panel1.Controls.Add(EmlCreated_dtLabel)
        Me.spltEmail.Panel1.Controls.Add(EmlNameLabel)
        Me.spltEmail.Panel1.Controls.Add(Me.EmlNameTextBox)
        '
        'spltEmail.Panel2
        '
        Me.spltEmail.Panel2.Controls.Add(Me.Button9)
        Me.spltEmail.Panel2.Controls.Add(Me.Button8)
        Me.spltEmail.Panel2.Controls.Add(Me.Button7)
        Me.spltEmail.Panel2.Controls.Add(Me.Button6)
        Me.spltEmail.Panel2.Controls.Add(Me.Button5)
        Me.spltEmail.Panel2.Controls.Add(Me.Button4)
        Me.spltEmail.Panel2.Controls.Add(Me.btnClientLast)
        Me.spltEmail.Panel2.Controls.Add(Me.btnClientFirst)
        Me.spltEmail.Panel2.Controls.Add(Me.btnClientInitial)
        Me.spltEmail.Panel2.Controls.Add(Me.btnClientTitle)
        Me.spltEmail.Panel2.Controls.Add(Me.lblDefaults)
        Me.spltEmail.Size = New System.Drawing.Size(724, 430)
        Me.spltEmail.SplitterDistance = 563
        Me.spltEmail.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.ForeColor = System.Drawing.Color.Red
        Me.Label1.Location = New System.Drawing.Point(76, 386)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(457, 41)
        Me.Label1.TabIndex = 11
        Me.Label1.Text = "Sending Bulk Emails with attachments can significantly increase the sending time " & _
            "of each email." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "You should ensure any attachment has been optimised or resized" & _
            " to reduce sending time."
        '
        'btnGetFile
        '
        Me.btnGetFile.Image = CType(resources.GetObject("btnGetFile.Image"), System.Drawing.Image)
        Me.btnGetFile.Location = New System.Drawing.Point(504, 363)
        Me.btnGetFile.Name = "btnGetFile"
        Me.btnGetFile.Size = New System.Drawing.Size(29, 20)
        Me.btnGetFile.TabIndex = 10
        Me.btnGetFile.UseVisualStyleBackColor = True
        '
        'EmlAttachLocTextBox
        '
        Me.EmlAttachLocTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblEmailBindingSource, "emlAttachLoc", True))
        Me.EmlAttachLocTextBox.Location = New System.Drawing.Point(79, 363)
        Me.EmlAttachLocTextBox.Name = "EmlAttachLocTextBox"
        Me.EmlAttachLocTextBox.Size = New System.Drawing.Size(419, 20)
        Me.EmlAttachLocTextBox.TabIndex = 9
        '
        'TblEmailBindingSource
        '
        Me.TblEmailBindingSource.DataMember = "tblEmail"
        Me.TblEmailBindingSource.DataSource = Me.CleanersmateDataSet
        '
        'CleanersmateDataSet
        '
        Me.CleanersmateDataSet.DataSetName = "cleanersmateDataSet"
        Me.CleanersmateDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'EmlCreated_dtNullDateTimePicker
        '
        Me.EmlCreated_dtNullDateTimePicker.CustomFormat = "dd MMMM yyyy"
        Me.EmlCreated_dtNullDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TblEmailBindingSource, "emlCreated_dt", True))
        Me.EmlCreated_dtNullDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.EmlCreated_dtNullDateTimePicker.Location = New System.Drawing.Point(408, 12)
        Me.EmlCreated_dtNullDateTimePicker.Name = "EmlCreated_dtNullDateTimePicker"
        Me.EmlCreated_dtNullDateTimePicker.Size = New System.Drawing.Size(125, 20)
        Me.EmlCreated_dtNullDateTimePicker.TabIndex = 8
        Me.EmlCreated_dtNullDateTimePicker.Value = New Date(2008, 10, 21, 18, 48, 18, 156)
        '
        'EmlBodyTextBox
        '
        Me.EmlBodyTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblEmailBindingSource, "emlBody", True))
        Me.EmlBodyTextBox.Location = New System.Drawing.Point(79, 64)
        Me.EmlBodyTextBox.Multiline = True
        Me.EmlBodyTextBox.Name = "EmlBodyTextBox"
        Me.EmlBodyTextBox.Size = New System.Drawing.Size(457, 293)
        Me.EmlBodyTextBox.TabIndex = 7
        '
        'EmlSubjectTextBox
        '
        Me.EmlSubjectTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblEmailBindingSource, "emlSubject", True))
        Me.EmlSubjectTextBox.Location = New System.Drawing.Point(79, 38)
        Me.EmlSubjectTextBox.Name = "EmlSubjectTextBox"
        Me.EmlSubjectTextBox.Size = New System.Drawing.Size(457, 20)
        Me.EmlSubjectTextBox.TabIndex = 5
        '
        'EmlNameTextBox
        '
        Me.EmlNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblEmailBindingSource, "emlName", True))
        Me.EmlNameTextBox.Location = New System.Drawing.Point(79, 12)
        Me.EmlNameTextBox.Name = "EmlNameTextBox"
        Me.EmlNameTextBox.Size = New System.Drawing.Size(260, 20)
        Me.EmlNameTextBox.TabIndex = 1
        '
        'Button9
        '
        Me.Button9.Location = New System.Drawing.Point(14, 333)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(129, 23)
        Me.Button9.TabIndex = 10
        Me.Button9.Text = "Client Title"
        Me.Button9.UseVisualStyleBackColor = True
        Me.Button9.Visible = False
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(14, 304)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(129, 23)
        Me.Button8.TabIndex = 9
        Me.Button8.Text = "Client Title"
        Me.Button8.UseVisualStyleBackColor = True
        Me.Button8.Visible = False
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(14, 275)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(129, 23)
        Me.Button7.TabIndex = 8
        Me.Button7.Text = "Client Title"
        Me.Button7.UseVisualStyleBackColor = True
        Me.Button7.Visible = False
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(14, 246)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(129, 23)
        Me.Button6.TabIndex = 7
        Me.Button6.Text = "Client Title"
        Me.Button6.UseVisualStyleBackColor = True
        Me.Button6.Visible = False
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(14, 217)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(129, 23)
        Me.Button5.TabIndex = 6
        Me.Button5.Text = "Client Title"
        Me.Button5.UseVisualStyleBackColor = True
        Me.Button5.Visible = False
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(14, 188)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(129, 23)
        Me.Button4.TabIndex = 5
        Me.Button4.Text = "Client Title"
        Me.Button4.UseVisualStyleBackColor = True
        Me.Button4.Visible = False
        '
        'btnClientLast
        '
        Me.btnClientLast.Location = New System.Drawing.Point(14, 159)
        Me.btnClientLast.Name = "btnClientLast"
        Me.btnClientLast.Size = New System.Drawing.Size(129, 23)
        Me.btnClientLast.TabIndex = 4
        Me.btnClientLast.Tag = "<ClientLast>"
        Me.btnClientLast.Text = "Client Last Name"
        Me.btnClientLast.UseVisualStyleBackColor = True
        '
        'btnClientFirst
        '
        Me.btnClientFirst.Location = New System.Drawing.Point(14, 130)
        Me.btnClientFirst.Name = "btnClientFirst"
        Me.btnClientFirst.Size = New System.Drawing.Size(129, 23)
        Me.btnClientFirst.TabIndex = 3
        Me.btnClientFirst.Tag = "<ClientFirst>"
        Me.btnClientFirst.Text = "Client First Name"
        Me.btnClientFirst.UseVisualStyleBackColor = True
        '
        'btnClientInitial
        '
        Me.btnClientInitial.Location = New System.Drawing.Point(14, 101)
        Me.btnClientInitial.Name = "btnClientInitial"
        Me.btnClientInitial.Size = New System.Drawing.Size(129, 23)
        Me.btnClientInitial.TabIndex = 2
        Me.btnClientInitial.Tag = "<ClientInitial>"
        Me.btnClientInitial.Text = "Client Initial"
        Me.btnClientInitial.UseVisualStyleBackColor = True
        '
        'btnClientTitle
        '
        Me.btnClientTitle.Location = New System.Drawing.Point(14, 72)
        Me.btnClientTitle.Name = "btnClientTitle"
        Me.btnClientTitle.Size = New System.Drawing.Size(129, 23)
        Me.btnClientTitle.TabIndex = 1
        Me.btnClientTitle.Tag = "<ClientTitle>"
        Me.btnClientTitle.Text = "Client Title"
        Me.btnClientTitle.UseVisualStyleBackColor = True
        '
        'lblDefaults
        '
        Me.lblDefaults.Location = New System.Drawing.Point(11, 10)
        Me.lblDefaults.Name = "lblDefaults"
        Me.lblDefaults.Size = New System.Drawing.Size(132, 59)
        Me.lblDefaults.TabIndex = 0
        Me.lblDefaults.Text = "You can insert the following merge fields anywhere in your Email's Subject or Bod" & _
            "y"
        '
        'TblEmailBindingNavigator
        '
        Me.TblEmailBindingNavigator.AddNewItem = Nothing
        Me.TblEmailBindingNavigator.AutoSize = False
        Me.TblEmailBindingNavigator.BindingSource = Me.TblEmailBindingSource
        Me.TblEmailBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.TblEmailBindingNavigator.CountItemFormat = "of {0} "
        Me.TblEmailBindingNavigator.DeleteItem = Nothing
        Me.TblEmailBindingNavigator.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.TblEmailBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.ToolStripSeparator2, Me.TblInvoiceBindingNavigatorSaveItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.stpsepConvert})
        Me.TblEmailBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.TblEmailBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.TblEmailBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.TblEmailBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.TblEmailBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.TblEmailBindingNavigator.Name = "TblEmailBindingNavigator"
        Me.TblEmailBindingNavigator.Padding = New System.Windows.Forms.Padding(15, 0, 1, 0)
        Me.TblEmailBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.TblEmailBindingNavigator.Size = New System.Drawing.Size(724, 44)
        Me.TblEmailBindingNavigator.TabIndex = 29
        Me.TblEmailBindingNavigator.Text = "BindingNavigator1"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(45, 41)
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
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(45, 41)
        Me.BindingNavigatorAddNewItem.Text = "New"
        Me.BindingNavigatorAddNewItem.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.BindingNavigatorAddNewItem.ToolTipText = "Add New Email"
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.AutoSize = False
        Me.BindingNavigatorDeleteItem.Image = CType(resources.GetObject("BindingNavigatorDeleteItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(45, 41)
        Me.BindingNavigatorDeleteItem.Text = "Delete"
        Me.BindingNavigatorDeleteItem.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.BindingNavigatorDeleteItem.ToolTipText = "Delete this Email"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 44)
        '
        'TblInvoiceBindingNavigatorSaveItem
        '
        Me.TblInvoiceBindingNavigatorSaveItem.AutoSize = False
        Me.TblInvoiceBindingNavigatorSaveItem.Image = CType(resources.GetObject("TblInvoiceBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.TblInvoiceBindingNavigatorSaveItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.TblInvoiceBindingNavigatorSaveItem.Name = "TblInvoiceBindingNavigatorSaveItem"
        Me.TblInvoiceBindingNavigatorSaveItem.Size = New System.Drawing.Size(45, 41)
        Me.TblInvoiceBindingNavigatorSaveItem.Text = "Save"
        Me.TblInvoiceBindingNavigatorSaveItem.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.TblInvoiceBindingNavigatorSaveItem.ToolTipText = "Save this Email"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 44)
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.AutoSize = False
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(45, 41)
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
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(45, 41)
        Me.BindingNavigatorMovePreviousItem.Text = "Prev."
        Me.BindingNavigatorMovePreviousItem.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.BindingNavigatorMovePreviousItem.ToolTipText = "Move Previous"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 44)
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
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 44)
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.AutoSize = False
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(45, 41)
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
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(45, 41)
        Me.BindingNavigatorMoveLastItem.Text = "Last"
        Me.BindingNavigatorMoveLastItem.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'stpsepConvert
        '
        Me.stpsepConvert.Name = "stpsepConvert"
        Me.stpsepConvert.Size = New System.Drawing.Size(6, 44)
        Me.stpsepConvert.Visible = False
        '
        'pnlButtons
        '
        Me.pnlButtons.BackColor = System.Drawing.SystemColors.Control
        Me.pnlButtons.Controls.Add(Me.btnTestEmail)
        Me.pnlButtons.Controls.Add(Me.btnSelect)
        Me.pnlButtons.Controls.Add(Me.btnCancel)
        Me.pnlButtons.Controls.Add(Me.btnSave)
        Me.pnlButtons.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlButtons.Location = New System.Drawing.Point(0, 474)
        Me.pnlButtons.Name = "pnlButtons"
        Me.pnlButtons.Size = New System.Drawing.Size(724, 40)
        Me.pnlButtons.TabIndex = 31
        '
        'btnTestEmail
        '
        Me.btnTestEmail.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTestEmail.Image = CType(resources.GetObject("btnTestEmail.Image"), System.Drawing.Image)
        Me.btnTestEmail.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnTestEmail.Location = New System.Drawing.Point(13, 6)
        Me.btnTestEmail.Name = "btnTestEmail"
        Me.btnTestEmail.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.btnTestEmail.Size = New System.Drawing.Size(91, 27)
        Me.btnTestEmail.TabIndex = 3
        Me.btnTestEmail.Text = "Test"
        Me.btnTestEmail.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnTestEmail.UseVisualStyleBackColor = True
        '
        'btnSelect
        '
        Me.btnSelect.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSelect.Image = CType(resources.GetObject("btnSelect.Image"), System.Drawing.Image)
        Me.btnSelect.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnSelect.Location = New System.Drawing.Point(433, 6)
        Me.btnSelect.Name = "btnSelect"
        Me.btnSelect.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.btnSelect.Size = New System.Drawing.Size(91, 27)
        Me.btnSelect.TabIndex = 2
        Me.btnSelect.Text = "Select"
        Me.btnSelect.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnSelect.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancel.Image = CType(resources.GetObject("btnCancel.Image"), System.Drawing.Image)
        Me.btnCancel.Location = New System.Drawing.Point(627, 6)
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
        Me.btnSave.Location = New System.Drawing.Point(530, 6)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.btnSave.Size = New System.Drawing.Size(91, 27)
        Me.btnSave.TabIndex = 0
        Me.btnSave.Text = "Save"
        Me.btnSave.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnSave.UseVisualStyleBackColor = True
        '
        'TblEmailTableAdapter
        '
        Me.TblEmailTableAdapter.ClearBeforeFill = True
        '
        'frmEmail
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(724, 514)
        Me.Controls.Add(Me.spltEmail)
        Me.Controls.Add(Me.TblEmailBindingNavigator)
        Me.Controls.Add(Me.pnlButtons)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmEmail"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Email Templates"
        Me.spltEmail.Panel1.ResumeLayout(False)
        Me.spltEmail.Panel1.PerformLayout()
        Me.spltEmail.Panel2.ResumeLayout(False)
        Me.spltEmail.ResumeLayout(False)
        CType(Me.TblEmailBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CleanersmateDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblEmailBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TblEmailBindingNavigator.ResumeLayout(False)
        Me.TblEmailBindingNavigator.PerformLayout()
        Me.pnlButtons.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents CleanersmateDataSet As CleanersMate.cleanersmateDataSet
    Friend WithEvents TblEmailBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblEmailTableAdapter As CleanersMate.cleanersmateDataSetTableAdapters.tblEmailTableAdapter
    Friend WithEvents spltEmail As System.Windows.Forms.SplitContainer
    Friend WithEvents EmlBodyTextBox As System.Windows.Forms.TextBox
    Friend WithEvents EmlSubjectTextBox As System.Windows.Forms.TextBox
    Friend WithEvents EmlNameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents btnClientTitle As System.Windows.Forms.Button
    Friend WithEvents lblDefaults As System.Windows.Forms.Label
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents btnClientLast As System.Windows.Forms.Button
    Friend WithEvents btnClientFirst As System.Windows.Forms.Button
    Friend WithEvents btnClientInitial As System.Windows.Forms.Button
    Friend WithEvents TblEmailBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorAddNewItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorDeleteItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TblInvoiceBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents stpsepConvert As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents pnlButtons As System.Windows.Forms.Panel
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents btnSelect As System.Windows.Forms.Button
    Friend WithEvents EmlCreated_dtNullDateTimePicker As ProjectMentor.Windows.Controls.NullDateTimePicker
    Friend WithEvents btnTestEmail As System.Windows.Forms.Button
    Friend WithEvents opnFile As System.Windows.Forms.OpenFileDialog
    Friend WithEvents EmlAttachLocTextBox As System.Windows.Forms.TextBox
    Friend WithEvents btnGetFile As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
