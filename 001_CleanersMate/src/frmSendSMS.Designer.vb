<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSendSMS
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSendSMS))
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.txtNumber = New System.Windows.Forms.TextBox()
        Me.txtTo = New System.Windows.Forms.TextBox()
        Me.lblTo = New System.Windows.Forms.Label()
        Me.lblNumber = New System.Windows.Forms.Label()
        Me.lblFrom = New System.Windows.Forms.Label()
        Me.txtFrom = New System.Windows.Forms.TextBox()
        Me.txtMessage = New System.Windows.Forms.TextBox()
        Me.lblMessage = New System.Windows.Forms.Label()
        Me.lblInfo = New System.Windows.Forms.Label()
        Me.imgHelp = New System.Windows.Forms.PictureBox()
        Me.lblChars = New System.Windows.Forms.Label()
        Me.lblFromValid = New System.Windows.Forms.Label()
        Me.pnlButtons = New System.Windows.Forms.Panel()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.btnSend = New System.Windows.Forms.Button()
        Me.richResults = New DevExpress.XtraRichEdit.RichEditControl()
        Me.lblResult = New System.Windows.Forms.Label()
        Me.lblBulkInfo = New System.Windows.Forms.Label()
        Me.richNumbers = New DevExpress.XtraRichEdit.RichEditControl()
        Me.lblNumberList = New System.Windows.Forms.Label()
        Me.CleanersmateDataSet = New CleanersMate.cleanersmateDataSet()
        Me.LnkClientMarketingBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LnkClientMarketingTableAdapter = New CleanersMate.cleanersmateDataSetTableAdapters.lnkClientMarketingTableAdapter()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lnkICO = New System.Windows.Forms.LinkLabel()
        Me.Label2 = New System.Windows.Forms.Label()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgHelp, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlButtons.SuspendLayout()
        CType(Me.CleanersmateDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LnkClientMarketingBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PictureBox1
        '
        Me.PictureBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(553, 12)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(48, 48)
        Me.PictureBox1.TabIndex = 53
        Me.PictureBox1.TabStop = False
        '
        'txtNumber
        '
        Me.txtNumber.Location = New System.Drawing.Point(81, 40)
        Me.txtNumber.Name = "txtNumber"
        Me.txtNumber.ReadOnly = True
        Me.txtNumber.Size = New System.Drawing.Size(154, 20)
        Me.txtNumber.TabIndex = 54
        Me.txtNumber.TabStop = False
        '
        'txtTo
        '
        Me.txtTo.Location = New System.Drawing.Point(81, 12)
        Me.txtTo.Name = "txtTo"
        Me.txtTo.ReadOnly = True
        Me.txtTo.Size = New System.Drawing.Size(154, 20)
        Me.txtTo.TabIndex = 55
        Me.txtTo.TabStop = False
        '
        'lblTo
        '
        Me.lblTo.AutoSize = True
        Me.lblTo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTo.Location = New System.Drawing.Point(16, 15)
        Me.lblTo.Name = "lblTo"
        Me.lblTo.Size = New System.Drawing.Size(26, 13)
        Me.lblTo.TabIndex = 56
        Me.lblTo.Text = "To:"
        '
        'lblNumber
        '
        Me.lblNumber.AutoSize = True
        Me.lblNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNumber.Location = New System.Drawing.Point(14, 43)
        Me.lblNumber.Name = "lblNumber"
        Me.lblNumber.Size = New System.Drawing.Size(54, 13)
        Me.lblNumber.TabIndex = 57
        Me.lblNumber.Text = "Number:"
        '
        'lblFrom
        '
        Me.lblFrom.AutoSize = True
        Me.lblFrom.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFrom.Location = New System.Drawing.Point(14, 69)
        Me.lblFrom.Name = "lblFrom"
        Me.lblFrom.Size = New System.Drawing.Size(38, 13)
        Me.lblFrom.TabIndex = 59
        Me.lblFrom.Text = "From:"
        '
        'txtFrom
        '
        Me.txtFrom.Location = New System.Drawing.Point(81, 66)
        Me.txtFrom.MaxLength = 11
        Me.txtFrom.Name = "txtFrom"
        Me.txtFrom.Size = New System.Drawing.Size(79, 20)
        Me.txtFrom.TabIndex = 58
        '
        'txtMessage
        '
        Me.txtMessage.Location = New System.Drawing.Point(81, 112)
        Me.txtMessage.MaxLength = 320
        Me.txtMessage.Multiline = True
        Me.txtMessage.Name = "txtMessage"
        Me.txtMessage.Size = New System.Drawing.Size(208, 142)
        Me.txtMessage.TabIndex = 60
        '
        'lblMessage
        '
        Me.lblMessage.AutoSize = True
        Me.lblMessage.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMessage.Location = New System.Drawing.Point(14, 96)
        Me.lblMessage.Name = "lblMessage"
        Me.lblMessage.Size = New System.Drawing.Size(61, 13)
        Me.lblMessage.TabIndex = 61
        Me.lblMessage.Text = "Message:"
        '
        'lblInfo
        '
        Me.lblInfo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInfo.Location = New System.Drawing.Point(56, 262)
        Me.lblInfo.Name = "lblInfo"
        Me.lblInfo.Size = New System.Drawing.Size(227, 27)
        Me.lblInfo.TabIndex = 62
        Me.lblInfo.Text = "Messages over 160 characters will be sent as two texts."
        '
        'imgHelp
        '
        Me.imgHelp.Image = CType(resources.GetObject("imgHelp.Image"), System.Drawing.Image)
        Me.imgHelp.Location = New System.Drawing.Point(15, 262)
        Me.imgHelp.Name = "imgHelp"
        Me.imgHelp.Size = New System.Drawing.Size(20, 16)
        Me.imgHelp.TabIndex = 63
        Me.imgHelp.TabStop = False
        Me.imgHelp.Tag = "Enter any combination of one or more of the search fields..."
        '
        'lblChars
        '
        Me.lblChars.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblChars.ForeColor = System.Drawing.Color.DarkBlue
        Me.lblChars.Location = New System.Drawing.Point(81, 96)
        Me.lblChars.Name = "lblChars"
        Me.lblChars.Size = New System.Drawing.Size(208, 13)
        Me.lblChars.TabIndex = 64
        Me.lblChars.Text = "You have used 0 Characters"
        '
        'lblFromValid
        '
        Me.lblFromValid.ForeColor = System.Drawing.Color.Red
        Me.lblFromValid.Location = New System.Drawing.Point(167, 69)
        Me.lblFromValid.Name = "lblFromValid"
        Me.lblFromValid.Size = New System.Drawing.Size(128, 17)
        Me.lblFromValid.TabIndex = 65
        '
        'pnlButtons
        '
        Me.pnlButtons.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlButtons.Controls.Add(Me.btnCancel)
        Me.pnlButtons.Controls.Add(Me.btnSend)
        Me.pnlButtons.Location = New System.Drawing.Point(307, 450)
        Me.pnlButtons.Name = "pnlButtons"
        Me.pnlButtons.Size = New System.Drawing.Size(307, 41)
        Me.pnlButtons.TabIndex = 66
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnCancel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancel.Image = CType(resources.GetObject("btnCancel.Image"), System.Drawing.Image)
        Me.btnCancel.Location = New System.Drawing.Point(179, 3)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.btnCancel.Size = New System.Drawing.Size(83, 27)
        Me.btnCancel.TabIndex = 3
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'btnSend
        '
        Me.btnSend.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnSend.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSend.Image = CType(resources.GetObject("btnSend.Image"), System.Drawing.Image)
        Me.btnSend.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnSend.Location = New System.Drawing.Point(82, 3)
        Me.btnSend.Name = "btnSend"
        Me.btnSend.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.btnSend.Size = New System.Drawing.Size(91, 27)
        Me.btnSend.TabIndex = 2
        Me.btnSend.Text = "Send"
        Me.btnSend.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnSend.UseVisualStyleBackColor = True
        '
        'richResults
        '
        Me.richResults.ActiveViewType = DevExpress.XtraRichEdit.RichEditViewType.Simple
        Me.richResults.Appearance.Text.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.richResults.Appearance.Text.Options.UseFont = True
        Me.richResults.Location = New System.Drawing.Point(307, 112)
        Me.richResults.LookAndFeel.UseDefaultLookAndFeel = False
        Me.richResults.LookAndFeel.UseWindowsXPTheme = True
        Me.richResults.Name = "richResults"
        Me.richResults.Options.Behavior.Zooming = DevExpress.XtraRichEdit.DocumentCapability.Disabled
        Me.richResults.Options.DocumentSaveOptions.CurrentFormat = DevExpress.XtraRichEdit.DocumentFormat.Html
        Me.richResults.Options.HorizontalRuler.Visibility = DevExpress.XtraRichEdit.RichEditRulerVisibility.Hidden
        Me.richResults.Options.HorizontalScrollbar.Visibility = DevExpress.XtraRichEdit.RichEditScrollbarVisibility.Hidden
        Me.richResults.Options.VerticalRuler.Visibility = DevExpress.XtraRichEdit.RichEditRulerVisibility.Hidden
        Me.richResults.Size = New System.Drawing.Size(294, 142)
        Me.richResults.TabIndex = 67
        '
        'lblResult
        '
        Me.lblResult.AutoSize = True
        Me.lblResult.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResult.Location = New System.Drawing.Point(304, 96)
        Me.lblResult.Name = "lblResult"
        Me.lblResult.Size = New System.Drawing.Size(47, 13)
        Me.lblResult.TabIndex = 68
        Me.lblResult.Text = "Result:"
        '
        'lblBulkInfo
        '
        Me.lblBulkInfo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBulkInfo.ForeColor = System.Drawing.Color.Red
        Me.lblBulkInfo.Location = New System.Drawing.Point(307, 262)
        Me.lblBulkInfo.Name = "lblBulkInfo"
        Me.lblBulkInfo.Size = New System.Drawing.Size(294, 36)
        Me.lblBulkInfo.TabIndex = 0
        Me.lblBulkInfo.Text = "Sending Bulk Texts can take several minutes to complete!"
        '
        'richNumbers
        '
        Me.richNumbers.ActiveViewType = DevExpress.XtraRichEdit.RichEditViewType.Simple
        Me.richNumbers.Appearance.Text.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.richNumbers.Appearance.Text.Options.UseFont = True
        Me.richNumbers.Location = New System.Drawing.Point(81, 12)
        Me.richNumbers.LookAndFeel.UseDefaultLookAndFeel = False
        Me.richNumbers.LookAndFeel.UseWindowsXPTheme = True
        Me.richNumbers.Name = "richNumbers"
        Me.richNumbers.Options.Behavior.Zooming = DevExpress.XtraRichEdit.DocumentCapability.Disabled
        Me.richNumbers.Options.DocumentSaveOptions.CurrentFormat = DevExpress.XtraRichEdit.DocumentFormat.Html
        Me.richNumbers.Options.HorizontalRuler.Visibility = DevExpress.XtraRichEdit.RichEditRulerVisibility.Hidden
        Me.richNumbers.Options.HorizontalScrollbar.Visibility = DevExpress.XtraRichEdit.RichEditScrollbarVisibility.Hidden
        Me.richNumbers.Options.VerticalRuler.Visibility = DevExpress.XtraRichEdit.RichEditRulerVisibility.Hidden
        Me.richNumbers.Size = New System.Drawing.Size(448, 48)
        Me.richNumbers.TabIndex = 69
        Me.richNumbers.Visible = False
        '
        'lblNumberList
        '
        Me.lblNumberList.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNumberList.ForeColor = System.Drawing.Color.Green
        Me.lblNumberList.Location = New System.Drawing.Point(307, 69)
        Me.lblNumberList.Name = "lblNumberList"
        Me.lblNumberList.Size = New System.Drawing.Size(294, 19)
        Me.lblNumberList.TabIndex = 70
        '
        'CleanersmateDataSet
        '
        Me.CleanersmateDataSet.DataSetName = "cleanersmateDataSet"
        Me.CleanersmateDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'LnkClientMarketingBindingSource
        '
        Me.LnkClientMarketingBindingSource.DataMember = "lnkClientMarketing"
        Me.LnkClientMarketingBindingSource.DataSource = Me.CleanersmateDataSet
        '
        'LnkClientMarketingTableAdapter
        '
        Me.LnkClientMarketingTableAdapter.ClearBeforeFill = True
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(56, 298)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(227, 74)
        Me.Label1.TabIndex = 71
        Me.Label1.Text = "Please ensure you have read and understand the implications of sending marketing " & _
            "text messages to your Clients by visiting the Information Commissioner's Office " & _
            "website:"
        '
        'lnkICO
        '
        Me.lnkICO.AutoSize = True
        Me.lnkICO.Location = New System.Drawing.Point(56, 372)
        Me.lnkICO.Name = "lnkICO"
        Me.lnkICO.Size = New System.Drawing.Size(110, 13)
        Me.lnkICO.TabIndex = 72
        Me.lnkICO.TabStop = True
        Me.lnkICO.Text = "ICO - Marketing Texts"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(56, 393)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(220, 49)
        Me.Label2.TabIndex = 73
        Me.Label2.Text = "(if this link changes visit http://www.ico.gov.uk for more information)"
        '
        'frmSendSMS
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(613, 491)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lnkICO)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblNumberList)
        Me.Controls.Add(Me.richNumbers)
        Me.Controls.Add(Me.lblBulkInfo)
        Me.Controls.Add(Me.lblResult)
        Me.Controls.Add(Me.richResults)
        Me.Controls.Add(Me.pnlButtons)
        Me.Controls.Add(Me.lblFromValid)
        Me.Controls.Add(Me.lblChars)
        Me.Controls.Add(Me.imgHelp)
        Me.Controls.Add(Me.lblInfo)
        Me.Controls.Add(Me.lblMessage)
        Me.Controls.Add(Me.txtMessage)
        Me.Controls.Add(Me.lblFrom)
        Me.Controls.Add(Me.txtFrom)
        Me.Controls.Add(Me.lblNumber)
        Me.Controls.Add(Me.lblTo)
        Me.Controls.Add(Me.txtTo)
        Me.Controls.Add(Me.txtNumber)
        Me.Controls.Add(Me.PictureBox1)
        Me.Name = "frmSendSMS"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Send SMS"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgHelp, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlButtons.ResumeLayout(False)
        CType(Me.CleanersmateDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LnkClientMarketingBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents txtNumber As System.Windows.Forms.TextBox
    Friend WithEvents txtTo As System.Windows.Forms.TextBox
    Friend WithEvents lblTo As System.Windows.Forms.Label
    Friend WithEvents lblNumber As System.Windows.Forms.Label
    Friend WithEvents lblFrom As System.Windows.Forms.Label
    Friend WithEvents txtFrom As System.Windows.Forms.TextBox
    Friend WithEvents txtMessage As System.Windows.Forms.TextBox
    Friend WithEvents lblMessage As System.Windows.Forms.Label
    Friend WithEvents lblInfo As System.Windows.Forms.Label
    Friend WithEvents imgHelp As System.Windows.Forms.PictureBox
    Friend WithEvents lblChars As System.Windows.Forms.Label
    Friend WithEvents lblFromValid As System.Windows.Forms.Label
    Friend WithEvents pnlButtons As System.Windows.Forms.Panel
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnSend As System.Windows.Forms.Button
    Friend WithEvents richResults As DevExpress.XtraRichEdit.RichEditControl
    Friend WithEvents lblResult As System.Windows.Forms.Label
    Friend WithEvents lblBulkInfo As System.Windows.Forms.Label
    Friend WithEvents richNumbers As DevExpress.XtraRichEdit.RichEditControl
    Friend WithEvents lblNumberList As System.Windows.Forms.Label
    Friend WithEvents CleanersmateDataSet As CleanersMate.cleanersmateDataSet
    Friend WithEvents LnkClientMarketingBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents LnkClientMarketingTableAdapter As CleanersMate.cleanersmateDataSetTableAdapters.lnkClientMarketingTableAdapter
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lnkICO As System.Windows.Forms.LinkLabel
    Friend WithEvents Label2 As System.Windows.Forms.Label
End Class
