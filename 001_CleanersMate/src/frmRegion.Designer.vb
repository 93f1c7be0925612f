<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmRegion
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmRegion))
        Dim TblSetRegionIDLabel As System.Windows.Forms.Label
        Dim TblSetTaxValueLabel As System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.CleanersmateDataSet = New CleanersMate.cleanersmateDataSet
        Me.TblSettingsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TblSettingsTableAdapter = New CleanersMate.cleanersmateDataSetTableAdapters.tblSettingsTableAdapter
        Me.TblSetRegionIDComboBox = New System.Windows.Forms.ComboBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.btnOK = New System.Windows.Forms.Button
        Me.Label3 = New System.Windows.Forms.Label
        Me.TblSetRegionIDSpinEdit = New DevExpress.XtraEditors.SpinEdit
        Me.TblSetTaxValueSpinEdit = New DevExpress.XtraEditors.SpinEdit
        TblSetRegionIDLabel = New System.Windows.Forms.Label
        TblSetTaxValueLabel = New System.Windows.Forms.Label
        CType(Me.CleanersmateDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblSettingsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblSetRegionIDSpinEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblSetTaxValueSpinEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TblSetRegionIDLabel
        '
        TblSetRegionIDLabel.AutoSize = True
        TblSetRegionIDLabel.Location = New System.Drawing.Point(34, 77)
        TblSetRegionIDLabel.Name = "TblSetRegionIDLabel"
        TblSetRegionIDLabel.Size = New System.Drawing.Size(44, 13)
        TblSetRegionIDLabel.TabIndex = 2
        TblSetRegionIDLabel.Text = "Region:"
        '
        'TblSetTaxValueLabel
        '
        TblSetTaxValueLabel.AutoSize = True
        TblSetTaxValueLabel.Location = New System.Drawing.Point(34, 130)
        TblSetTaxValueLabel.Name = "TblSetTaxValueLabel"
        TblSetTaxValueLabel.Size = New System.Drawing.Size(58, 13)
        TblSetTaxValueLabel.TabIndex = 9
        TblSetTaxValueLabel.Text = "Tax Value:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(34, 29)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(299, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Please select your region and enter the current tax rate below:"
        '
        'CleanersmateDataSet
        '
        Me.CleanersmateDataSet.DataSetName = "cleanersmateDataSet"
        Me.CleanersmateDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TblSettingsBindingSource
        '
        Me.TblSettingsBindingSource.DataMember = "tblSettings"
        Me.TblSettingsBindingSource.DataSource = Me.CleanersmateDataSet
        '
        'TblSettingsTableAdapter
        '
        Me.TblSettingsTableAdapter.ClearBeforeFill = True
        '
        'TblSetRegionIDComboBox
        '
        Me.TblSetRegionIDComboBox.FormattingEnabled = True
        Me.TblSetRegionIDComboBox.Location = New System.Drawing.Point(131, 74)
        Me.TblSetRegionIDComboBox.Name = "TblSetRegionIDComboBox"
        Me.TblSetRegionIDComboBox.Size = New System.Drawing.Size(121, 21)
        Me.TblSetRegionIDComboBox.TabIndex = 3
        '
        'Label2
        '
        Me.Label2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(12, 212)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(381, 67)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "You will only be asked to provide this information once." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "If you wi" & _
            "sh to change any of these values you can do so from the 'Settings' screen."
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.Location = New System.Drawing.Point(262, 282)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(131, 23)
        Me.btnOK.TabIndex = 6
        Me.btnOK.Text = "OK"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(193, 130)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(16, 13)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "%"
        '
        'TblSetRegionIDSpinEdit
        '
        Me.TblSetRegionIDSpinEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.TblSettingsBindingSource, "tblSetRegionID", True))
        Me.TblSetRegionIDSpinEdit.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TblSetRegionIDSpinEdit.Location = New System.Drawing.Point(199, 228)
        Me.TblSetRegionIDSpinEdit.Name = "TblSetRegionIDSpinEdit"
        Me.TblSetRegionIDSpinEdit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.TblSetRegionIDSpinEdit.Size = New System.Drawing.Size(10, 20)
        Me.TblSetRegionIDSpinEdit.TabIndex = 9
        Me.TblSetRegionIDSpinEdit.TabStop = False
        '
        'TblSetTaxValueSpinEdit
        '
        Me.TblSetTaxValueSpinEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.TblSettingsBindingSource, "tblSetTaxValue", True))
        Me.TblSetTaxValueSpinEdit.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TblSetTaxValueSpinEdit.Location = New System.Drawing.Point(131, 127)
        Me.TblSetTaxValueSpinEdit.Name = "TblSetTaxValueSpinEdit"
        Me.TblSetTaxValueSpinEdit.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.TblSetTaxValueSpinEdit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.TblSetTaxValueSpinEdit.Size = New System.Drawing.Size(56, 20)
        Me.TblSetTaxValueSpinEdit.TabIndex = 10
        '
        'frmRegion
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(405, 317)
        Me.ControlBox = False
        Me.Controls.Add(TblSetTaxValueLabel)
        Me.Controls.Add(Me.TblSetTaxValueSpinEdit)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(TblSetRegionIDLabel)
        Me.Controls.Add(Me.TblSetRegionIDComboBox)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TblSetRegionIDSpinEdit)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmRegion"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Regional Settings"
        Me.TopMost = True
        CType(Me.CleanersmateDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblSettingsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblSetRegionIDSpinEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblSetTaxValueSpinEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents CleanersmateDataSet As CleanersMate.cleanersmateDataSet
    Friend WithEvents TblSettingsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblSettingsTableAdapter As CleanersMate.cleanersmateDataSetTableAdapters.tblSettingsTableAdapter
    Friend WithEvents TblSetRegionIDComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TblSetRegionIDSpinEdit As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents TblSetTaxValueSpinEdit As DevExpress.XtraEditors.SpinEdit
End Class
