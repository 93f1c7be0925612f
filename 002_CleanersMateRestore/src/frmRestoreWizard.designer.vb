<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmRestoreWizard
    Inherits DevExpress.XtraEditors.XtraForm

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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmRestoreWizard))
        Me.WizardControl1 = New DevExpress.XtraWizard.WizardControl
        Me.WelcomeWizardPage1 = New DevExpress.XtraWizard.WelcomeWizardPage
        Me.CompletionWizardPage1 = New DevExpress.XtraWizard.CompletionWizardPage
        Me.wpSelectFile = New DevExpress.XtraWizard.WizardPage
        Me.lblError = New DevExpress.XtraEditors.LabelControl
        Me.Label1 = New System.Windows.Forms.Label
        Me.btnSelectFile = New DevExpress.XtraEditors.SimpleButton
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl
        Me.txtFileLoc = New DevExpress.XtraEditors.TextEdit
        Me.Label13 = New System.Windows.Forms.Label
        Me.lstBackups = New System.Windows.Forms.ListBox
        Me.wpSummary = New DevExpress.XtraWizard.WizardPage
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar
        Me.lblPathValue = New DevExpress.XtraEditors.LabelControl
        Me.lblDateValue = New DevExpress.XtraEditors.LabelControl
        Me.lblFileValue = New DevExpress.XtraEditors.LabelControl
        Me.lblOSValue = New DevExpress.XtraEditors.LabelControl
        Me.btnRestore = New DevExpress.XtraEditors.SimpleButton
        Me.lblPathHead = New DevExpress.XtraEditors.LabelControl
        Me.lblDateHead = New DevExpress.XtraEditors.LabelControl
        Me.lblRestoreHead = New DevExpress.XtraEditors.LabelControl
        Me.lblOSHead = New DevExpress.XtraEditors.LabelControl
        Me.pnlHideFileRestore = New System.Windows.Forms.Panel
        Me.lblzipValue = New DevExpress.XtraEditors.LabelControl
        Me.lblzipRestoreHead = New DevExpress.XtraEditors.LabelControl
        Me.lblRestoreClientInfo = New DevExpress.XtraEditors.LabelControl
        Me.ProgressBar2 = New System.Windows.Forms.ProgressBar
        Me.btnRestoreZip = New DevExpress.XtraEditors.SimpleButton
        Me.lblZipFound = New DevExpress.XtraEditors.LabelControl
        Me.wpBackup = New DevExpress.XtraWizard.WizardPage
        Me.btnSaveBackup = New DevExpress.XtraEditors.SimpleButton
        Me.rdogrpBackup = New DevExpress.XtraEditors.RadioGroup
        Me.opnFile = New System.Windows.Forms.OpenFileDialog
        Me.sveFile = New System.Windows.Forms.SaveFileDialog
        CType(Me.WizardControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.WizardControl1.SuspendLayout()
        Me.wpSelectFile.SuspendLayout()
        CType(Me.txtFileLoc.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.wpSummary.SuspendLayout()
        Me.pnlHideFileRestore.SuspendLayout()
        Me.wpBackup.SuspendLayout()
        CType(Me.rdogrpBackup.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'WizardControl1
        '
        Me.WizardControl1.Controls.Add(Me.WelcomeWizardPage1)
        Me.WizardControl1.Controls.Add(Me.CompletionWizardPage1)
        Me.WizardControl1.Controls.Add(Me.wpSelectFile)
        Me.WizardControl1.Controls.Add(Me.wpSummary)
        Me.WizardControl1.Controls.Add(Me.wpBackup)
        Me.WizardControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WizardControl1.HeaderImage = CType(resources.GetObject("WizardControl1.HeaderImage"), System.Drawing.Image)
        Me.WizardControl1.Location = New System.Drawing.Point(0, 0)
        Me.WizardControl1.Name = "WizardControl1"
        Me.WizardControl1.Pages.AddRange(New DevExpress.XtraWizard.BaseWizardPage() {Me.WelcomeWizardPage1, Me.wpSelectFile, Me.wpBackup, Me.wpSummary, Me.CompletionWizardPage1})
        Me.WizardControl1.Size = New System.Drawing.Size(730, 400)
        Me.WizardControl1.Text = "Restore Wizard"
        '
        'WelcomeWizardPage1
        '
        Me.WelcomeWizardPage1.IntroductionText = resources.GetString("WelcomeWizardPage1.IntroductionText")
        Me.WelcomeWizardPage1.Name = "WelcomeWizardPage1"
        Me.WelcomeWizardPage1.Size = New System.Drawing.Size(513, 267)
        Me.WelcomeWizardPage1.Text = "Cleaners Mate Restore Wizard"
        '
        'CompletionWizardPage1
        '
        Me.CompletionWizardPage1.Name = "CompletionWizardPage1"
        Me.CompletionWizardPage1.Size = New System.Drawing.Size(513, 244)
        Me.CompletionWizardPage1.Text = "Thank you for using the Cleaners Mate restore wizard."
        Me.CompletionWizardPage1.Visible = False
        '
        'wpSelectFile
        '
        Me.wpSelectFile.Controls.Add(Me.lblError)
        Me.wpSelectFile.Controls.Add(Me.Label1)
        Me.wpSelectFile.Controls.Add(Me.btnSelectFile)
        Me.wpSelectFile.Controls.Add(Me.LabelControl1)
        Me.wpSelectFile.Controls.Add(Me.txtFileLoc)
        Me.wpSelectFile.Controls.Add(Me.Label13)
        Me.wpSelectFile.Controls.Add(Me.lstBackups)
        Me.wpSelectFile.DescriptionText = "Select a Backup from the list, or choose your own backup location"
        Me.wpSelectFile.Name = "wpSelectFile"
        Me.wpSelectFile.Size = New System.Drawing.Size(698, 255)
        Me.wpSelectFile.Text = "Select the Backup file to Restore"
        '
        'lblError
        '
        Me.lblError.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblError.Appearance.ForeColor = System.Drawing.Color.Red
        Me.lblError.Location = New System.Drawing.Point(3, 220)
        Me.lblError.Name = "lblError"
        Me.lblError.Size = New System.Drawing.Size(3, 13)
        Me.lblError.TabIndex = 17
        Me.lblError.Text = " "
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(3, 177)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(108, 13)
        Me.Label1.TabIndex = 16
        Me.Label1.Text = "Selected Backup File:"
        '
        'btnSelectFile
        '
        Me.btnSelectFile.Image = CType(resources.GetObject("btnSelectFile.Image"), System.Drawing.Image)
        Me.btnSelectFile.Location = New System.Drawing.Point(568, 190)
        Me.btnSelectFile.Name = "btnSelectFile"
        Me.btnSelectFile.Size = New System.Drawing.Size(127, 26)
        Me.btnSelectFile.TabIndex = 15
        Me.btnSelectFile.Text = "Select a Backup"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl1.Location = New System.Drawing.Point(439, 25)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(253, 134)
        Me.LabelControl1.TabIndex = 14
        Me.LabelControl1.Text = "Select a backup from the list on the left..." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "or" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & ""& _ 
            "Click the button below to select your own backup."
        '
        'txtFileLoc
        '
        Me.txtFileLoc.Location = New System.Drawing.Point(3, 193)
        Me.txtFileLoc.Name = "txtFileLoc"
        Me.txtFileLoc.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFileLoc.Properties.Appearance.Options.UseFont = True
        Me.txtFileLoc.Size = New System.Drawing.Size(559, 21)
        Me.txtFileLoc.TabIndex = 13
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(3, 9)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(90, 13)
        Me.Label13.TabIndex = 12
        Me.Label13.Text = "Existing Backups:"
        '
        'lstBackups
        '
        Me.lstBackups.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lstBackups.ColumnWidth = 190
        Me.lstBackups.DisplayMember = "Name"
        Me.lstBackups.FormattingEnabled = True
        Me.lstBackups.Location = New System.Drawing.Point(3, 25)
        Me.lstBackups.MultiColumn = True
        Me.lstBackups.Name = "lstBackups"
        Me.lstBackups.Size = New System.Drawing.Size(430, 132)
        Me.lstBackups.TabIndex = 11
        '
        'wpSummary
        '
        Me.wpSummary.Controls.Add(Me.ProgressBar1)
        Me.wpSummary.Controls.Add(Me.lblPathValue)
        Me.wpSummary.Controls.Add(Me.lblDateValue)
        Me.wpSummary.Controls.Add(Me.lblFileValue)
        Me.wpSummary.Controls.Add(Me.lblOSValue)
        Me.wpSummary.Controls.Add(Me.btnRestore)
        Me.wpSummary.Controls.Add(Me.lblPathHead)
        Me.wpSummary.Controls.Add(Me.lblDateHead)
        Me.wpSummary.Controls.Add(Me.lblRestoreHead)
        Me.wpSummary.Controls.Add(Me.lblOSHead)
        Me.wpSummary.Controls.Add(Me.pnlHideFileRestore)
        Me.wpSummary.DescriptionText = "Check the details below before clicking the 'Restore' button"
        Me.wpSummary.Name = "wpSummary"
        Me.wpSummary.Size = New System.Drawing.Size(698, 255)
        Me.wpSummary.Text = "Restore Summary"
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(450, 53)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(227, 23)
        Me.ProgressBar1.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ProgressBar1.TabIndex = 10
        Me.ProgressBar1.Visible = False
        '
        'lblPathValue
        '
        Me.lblPathValue.Location = New System.Drawing.Point(140, 81)
        Me.lblPathValue.Name = "lblPathValue"
        Me.lblPathValue.Size = New System.Drawing.Size(3, 13)
        Me.lblPathValue.TabIndex = 8
        Me.lblPathValue.Text = " "
        '
        'lblDateValue
        '
        Me.lblDateValue.Location = New System.Drawing.Point(140, 62)
        Me.lblDateValue.Name = "lblDateValue"
        Me.lblDateValue.Size = New System.Drawing.Size(3, 13)
        Me.lblDateValue.TabIndex = 7
        Me.lblDateValue.Text = " "
        '
        'lblFileValue
        '
        Me.lblFileValue.Location = New System.Drawing.Point(140, 43)
        Me.lblFileValue.Name = "lblFileValue"
        Me.lblFileValue.Size = New System.Drawing.Size(3, 13)
        Me.lblFileValue.TabIndex = 6
        Me.lblFileValue.Text = " "
        '
        'lblOSValue
        '
        Me.lblOSValue.Location = New System.Drawing.Point(140, 24)
        Me.lblOSValue.Name = "lblOSValue"
        Me.lblOSValue.Size = New System.Drawing.Size(3, 13)
        Me.lblOSValue.TabIndex = 5
        Me.lblOSValue.Text = " "
        '
        'btnRestore
        '
        Me.btnRestore.Location = New System.Drawing.Point(450, 24)
        Me.btnRestore.Name = "btnRestore"
        Me.btnRestore.Size = New System.Drawing.Size(126, 23)
        Me.btnRestore.TabIndex = 4
        Me.btnRestore.Text = "Restore Database"
        '
        'lblPathHead
        '
        Me.lblPathHead.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPathHead.Location = New System.Drawing.Point(61, 81)
        Me.lblPathHead.Name = "lblPathHead"
        Me.lblPathHead.Size = New System.Drawing.Size(73, 13)
        Me.lblPathHead.TabIndex = 3
        Me.lblPathHead.Text = "File Location:"
        '
        'lblDateHead
        '
        Me.lblDateHead.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDateHead.Location = New System.Drawing.Point(64, 62)
        Me.lblDateHead.Name = "lblDateHead"
        Me.lblDateHead.Size = New System.Drawing.Size(70, 13)
        Me.lblDateHead.TabIndex = 2
        Me.lblDateHead.Text = "File Created:"
        '
        'lblRestoreHead
        '
        Me.lblRestoreHead.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRestoreHead.Location = New System.Drawing.Point(14, 43)
        Me.lblRestoreHead.Name = "lblRestoreHead"
        Me.lblRestoreHead.Size = New System.Drawing.Size(120, 13)
        Me.lblRestoreHead.TabIndex = 1
        Me.lblRestoreHead.Text = "Database to Restore:"
        '
        'lblOSHead
        '
        Me.lblOSHead.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOSHead.Location = New System.Drawing.Point(29, 24)
        Me.lblOSHead.Name = "lblOSHead"
        Me.lblOSHead.Size = New System.Drawing.Size(105, 13)
        Me.lblOSHead.TabIndex = 0
        Me.lblOSHead.Text = "Operating System:"
        '
        'pnlHideFileRestore
        '
        Me.pnlHideFileRestore.Controls.Add(Me.lblzipValue)
        Me.pnlHideFileRestore.Controls.Add(Me.lblzipRestoreHead)
        Me.pnlHideFileRestore.Controls.Add(Me.lblRestoreClientInfo)
        Me.pnlHideFileRestore.Controls.Add(Me.ProgressBar2)
        Me.pnlHideFileRestore.Controls.Add(Me.btnRestoreZip)
        Me.pnlHideFileRestore.Controls.Add(Me.lblZipFound)
        Me.pnlHideFileRestore.Location = New System.Drawing.Point(9, 100)
        Me.pnlHideFileRestore.Name = "pnlHideFileRestore"
        Me.pnlHideFileRestore.Size = New System.Drawing.Size(677, 138)
        Me.pnlHideFileRestore.TabIndex = 17
        '
        'lblzipValue
        '
        Me.lblzipValue.Location = New System.Drawing.Point(131, 62)
        Me.lblzipValue.Name = "lblzipValue"
        Me.lblzipValue.Size = New System.Drawing.Size(3, 13)
        Me.lblzipValue.TabIndex = 16
        Me.lblzipValue.Text = " "
        '
        'lblzipRestoreHead
        '
        Me.lblzipRestoreHead.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblzipRestoreHead.Location = New System.Drawing.Point(34, 62)
        Me.lblzipRestoreHead.Name = "lblzipRestoreHead"
        Me.lblzipRestoreHead.Size = New System.Drawing.Size(91, 13)
        Me.lblzipRestoreHead.TabIndex = 15
        Me.lblzipRestoreHead.Text = "Files to Restore:"
        '
        'lblRestoreClientInfo
        '
        Me.lblRestoreClientInfo.Location = New System.Drawing.Point(20, 90)
        Me.lblRestoreClientInfo.Name = "lblRestoreClientInfo"
        Me.lblRestoreClientInfo.Size = New System.Drawing.Size(301, 26)
        Me.lblRestoreClientInfo.TabIndex = 14
        Me.lblRestoreClientInfo.Text = "Restoring Client Files will overwrite the existing files/photos for" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "each client you hav"& _ 
            "e backed up."
        '
        'ProgressBar2
        '
        Me.ProgressBar2.Location = New System.Drawing.Point(441, 34)
        Me.ProgressBar2.Name = "ProgressBar2"
        Me.ProgressBar2.Size = New System.Drawing.Size(227, 23)
        Me.ProgressBar2.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ProgressBar2.TabIndex = 13
        Me.ProgressBar2.Visible = False
        '
        'btnRestoreZip
        '
        Me.btnRestoreZip.Location = New System.Drawing.Point(441, 5)
        Me.btnRestoreZip.Name = "btnRestoreZip"
        Me.btnRestoreZip.Size = New System.Drawing.Size(126, 23)
        Me.btnRestoreZip.TabIndex = 12
        Me.btnRestoreZip.Text = "Restore Client Files"
        '
        'lblZipFound
        '
        Me.lblZipFound.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblZipFound.Appearance.ForeColor = System.Drawing.Color.Red
        Me.lblZipFound.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblZipFound.Location = New System.Drawing.Point(20, 5)
        Me.lblZipFound.Name = "lblZipFound"
        Me.lblZipFound.Size = New System.Drawing.Size(329, 51)
        Me.lblZipFound.TabIndex = 11
        Me.lblZipFound.Text = "A Client Files backup exists." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Would you like to restore the Clients fil"& _ 
            "es as well" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "as the database?"
        '
        'wpBackup
        '
        Me.wpBackup.Controls.Add(Me.btnSaveBackup)
        Me.wpBackup.Controls.Add(Me.rdogrpBackup)
        Me.wpBackup.DescriptionText = "It is advisable to create a backup of your current data before overwriting it"
        Me.wpBackup.Name = "wpBackup"
        Me.wpBackup.Size = New System.Drawing.Size(698, 255)
        Me.wpBackup.Text = "Create Backup"
        '
        'btnSaveBackup
        '
        Me.btnSaveBackup.Enabled = False
        Me.btnSaveBackup.Location = New System.Drawing.Point(156, 41)
        Me.btnSaveBackup.Name = "btnSaveBackup"
        Me.btnSaveBackup.Size = New System.Drawing.Size(119, 23)
        Me.btnSaveBackup.TabIndex = 0
        Me.btnSaveBackup.Text = "Save Backup"
        '
        'rdogrpBackup
        '
        Me.rdogrpBackup.Location = New System.Drawing.Point(22, 25)
        Me.rdogrpBackup.Name = "rdogrpBackup"
        Me.rdogrpBackup.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.rdogrpBackup.Properties.Appearance.Options.UseBackColor = True
        Me.rdogrpBackup.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "Create Backup"), New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "Don't Create a Backup")})
        Me.rdogrpBackup.Size = New System.Drawing.Size(269, 96)
        Me.rdogrpBackup.TabIndex = 1
        '
        'opnFile
        '
        Me.opnFile.DefaultExt = "mdb"
        Me.opnFile.FileName = "CleanersMateDatabase"
        Me.opnFile.Filter = "Database Files (*.mdb)|*.mdb"
        '
        'sveFile
        '
        Me.sveFile.FileName = "CleanersMateBackup"
        '
        'frmRestoreWizard
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(730, 400)
        Me.Controls.Add(Me.WizardControl1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmRestoreWizard"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Restore Wizard"
        CType(Me.WizardControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.WizardControl1.ResumeLayout(False)
        Me.wpSelectFile.ResumeLayout(False)
        Me.wpSelectFile.PerformLayout()
        CType(Me.txtFileLoc.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.wpSummary.ResumeLayout(False)
        Me.wpSummary.PerformLayout()
        Me.pnlHideFileRestore.ResumeLayout(False)
        Me.pnlHideFileRestore.PerformLayout()
        Me.wpBackup.ResumeLayout(False)
        CType(Me.rdogrpBackup.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents WizardControl1 As DevExpress.XtraWizard.WizardControl
    Friend WithEvents WelcomeWizardPage1 As DevExpress.XtraWizard.WelcomeWizardPage
    Friend WithEvents CompletionWizardPage1 As DevExpress.XtraWizard.CompletionWizardPage
    Friend WithEvents wpSelectFile As DevExpress.XtraWizard.WizardPage
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents lstBackups As System.Windows.Forms.ListBox
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtFileLoc As DevExpress.XtraEditors.TextEdit
    Friend WithEvents opnFile As System.Windows.Forms.OpenFileDialog
    Friend WithEvents btnSelectFile As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents wpSummary As DevExpress.XtraWizard.WizardPage
    Friend WithEvents lblError As DevExpress.XtraEditors.LabelControl
    Friend WithEvents wpBackup As DevExpress.XtraWizard.WizardPage
    Friend WithEvents sveFile As System.Windows.Forms.SaveFileDialog
    Friend WithEvents btnSaveBackup As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents rdogrpBackup As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents lblOSHead As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblRestoreHead As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblOSValue As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnRestore As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblPathHead As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblDateHead As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblPathValue As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblDateValue As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblFileValue As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents pnlHideFileRestore As System.Windows.Forms.Panel
    Friend WithEvents lblzipValue As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblzipRestoreHead As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblRestoreClientInfo As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ProgressBar2 As System.Windows.Forms.ProgressBar
    Friend WithEvents btnRestoreZip As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblZipFound As DevExpress.XtraEditors.LabelControl
End Class
