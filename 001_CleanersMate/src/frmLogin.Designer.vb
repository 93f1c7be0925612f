<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmLogin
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
        Dim TblUsersIDLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmLogin))
        Dim lblPassword As System.Windows.Forms.Label
        Me.CleanersmateDataSet = New CleanersMate.cleanersmateDataSet
        Me.TblUsersBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TblUsersTableAdapter = New CleanersMate.cleanersmateDataSetTableAdapters.tblUsersTableAdapter
        Me.TblUsersIDComboBox = New System.Windows.Forms.ComboBox
        Me.TblUsersPasswordTextBox = New System.Windows.Forms.TextBox
        Me.txtPassword = New System.Windows.Forms.TextBox
        Me.btnOK = New System.Windows.Forms.Button
        Me.btnCancel = New System.Windows.Forms.Button
        TblUsersIDLabel = New System.Windows.Forms.Label
        lblPassword = New System.Windows.Forms.Label
        CType(Me.CleanersmateDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblUsersBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TblUsersIDLabel
        '
        TblUsersIDLabel.AutoSize = True
        TblUsersIDLabel.Location = New System.Drawing.Point(143, 25)
        TblUsersIDLabel.Name = "TblUsersIDLabel"
        TblUsersIDLabel.Size = New System.Drawing.Size(65, 13)
        TblUsersIDLabel.TabIndex = 1
        TblUsersIDLabel.Text = "Select User:"
        '
        'lblPassword
        '
        lblPassword.AutoSize = True
        lblPassword.Location = New System.Drawing.Point(124, 52)
        lblPassword.Name = "lblPassword"
        lblPassword.Size = New System.Drawing.Size(84, 13)
        lblPassword.TabIndex = 4
        lblPassword.Text = "Enter Password:"
        '
        'CleanersmateDataSet
        '
        Me.CleanersmateDataSet.DataSetName = "cleanersmateDataSet"
        Me.CleanersmateDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TblUsersBindingSource
        '
        Me.TblUsersBindingSource.DataMember = "tblUsers"
        Me.TblUsersBindingSource.DataSource = Me.CleanersmateDataSet
        '
        'TblUsersTableAdapter
        '
        Me.TblUsersTableAdapter.ClearBeforeFill = True
        '
        'TblUsersIDComboBox
        '
        Me.TblUsersIDComboBox.DataSource = Me.TblUsersBindingSource
        Me.TblUsersIDComboBox.DisplayMember = "tblUsersName"
        Me.TblUsersIDComboBox.FormattingEnabled = True
        Me.TblUsersIDComboBox.Location = New System.Drawing.Point(214, 22)
        Me.TblUsersIDComboBox.Name = "TblUsersIDComboBox"
        Me.TblUsersIDComboBox.Size = New System.Drawing.Size(121, 21)
        Me.TblUsersIDComboBox.TabIndex = 2
        Me.TblUsersIDComboBox.ValueMember = "tblUsersID"
        '
        'TblUsersPasswordTextBox
        '
        Me.TblUsersPasswordTextBox.Location = New System.Drawing.Point(234, 49)
        Me.TblUsersPasswordTextBox.Name = "TblUsersPasswordTextBox"
        Me.TblUsersPasswordTextBox.Size = New System.Drawing.Size(15, 20)
        Me.TblUsersPasswordTextBox.TabIndex = 3
        Me.TblUsersPasswordTextBox.TabStop = False
        '
        'txtPassword
        '
        Me.txtPassword.Location = New System.Drawing.Point(214, 49)
        Me.txtPassword.Name = "txtPassword"
        Me.txtPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtPassword.Size = New System.Drawing.Size(121, 20)
        Me.txtPassword.TabIndex = 5
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.Location = New System.Drawing.Point(214, 101)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(75, 23)
        Me.btnOK.TabIndex = 6
        Me.btnOK.Text = "Ok"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.Location = New System.Drawing.Point(295, 101)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 7
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'frmLogin
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(382, 136)
        Me.ControlBox = False
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(lblPassword)
        Me.Controls.Add(Me.txtPassword)
        Me.Controls.Add(Me.TblUsersPasswordTextBox)
        Me.Controls.Add(TblUsersIDLabel)
        Me.Controls.Add(Me.TblUsersIDComboBox)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmLogin"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Login"
        Me.TopMost = True
        CType(Me.CleanersmateDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblUsersBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents CleanersmateDataSet As CleanersMate.cleanersmateDataSet
    Friend WithEvents TblUsersBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblUsersTableAdapter As CleanersMate.cleanersmateDataSetTableAdapters.tblUsersTableAdapter
    Friend WithEvents TblUsersIDComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents TblUsersPasswordTextBox As System.Windows.Forms.TextBox
    Friend WithEvents txtPassword As System.Windows.Forms.TextBox
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
End Class
