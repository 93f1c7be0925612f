<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSendEmail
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
        Dim EmlAttachLocLabel As System.Windows.Forms.Label
        Dim EmlBodyLabel As System.Windows.Forms.Label
        Dim EmlSubjectLabel As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSendEmail))
        Me.EmlAttachLocTextBox = New System.Windows.Forms.TextBox
        Me.EmlBodyTextBox = New System.Windows.Forms.TextBox
        Me.EmlSubjectTextBox = New System.Windows.Forms.TextBox
        Me.btnTestEmail = New System.Windows.Forms.Button
        Me.emlTo = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.btnCancel = New System.Windows.Forms.Button
        EmlAttachLocLabel = New System.Windows.Forms.Label
        EmlBodyLabel = New System.Windows.Forms.Label
        EmlSubjectLabel = New System.Windows.Forms.Label
        Label1 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'EmlAttachLocLabel
        '
        EmlAttachLocLabel.AutoSize = True
        EmlAttachLocLabel.Location = New System.Drawing.Point(8, 360)
        EmlAttachLocLabel.Name = "EmlAttachLocLabel"
        EmlAttachLocLabel.Size = New System.Drawing.Size(64, 13)
        EmlAttachLocLabel.TabIndex = 14
        EmlAttachLocLabel.Text = "Attachment:"
        '
        'EmlAttachLocTextBox
        '
        Me.EmlAttachLocTextBox.Location = New System.Drawing.Point(78, 360)
        Me.EmlAttachLocTextBox.Name = "EmlAttachLocTextBox"
        Me.EmlAttachLocTextBox.Size = New System.Drawing.Size(457, 20)
        Me.EmlAttachLocTextBox.TabIndex = 15
        '
        'EmlBodyLabel
        '
        EmlBodyLabel.AutoSize = True
        EmlBodyLabel.Location = New System.Drawing.Point(38, 61)
        EmlBodyLabel.Name = "EmlBodyLabel"
        EmlBodyLabel.Size = New System.Drawing.Size(34, 13)
        EmlBodyLabel.TabIndex = 12
        EmlBodyLabel.Text = "Body:"
        '
        'EmlBodyTextBox
        '
        Me.EmlBodyTextBox.Location = New System.Drawing.Point(78, 61)
        Me.EmlBodyTextBox.Multiline = True
        Me.EmlBodyTextBox.Name = "EmlBodyTextBox"
        Me.EmlBodyTextBox.Size = New System.Drawing.Size(457, 293)
        Me.EmlBodyTextBox.TabIndex = 13
        '
        'EmlSubjectLabel
        '
        EmlSubjectLabel.AutoSize = True
        EmlSubjectLabel.Location = New System.Drawing.Point(26, 35)
        EmlSubjectLabel.Name = "EmlSubjectLabel"
        EmlSubjectLabel.Size = New System.Drawing.Size(46, 13)
        EmlSubjectLabel.TabIndex = 10
        EmlSubjectLabel.Text = "Subject:"
        '
        'EmlSubjectTextBox
        '
        Me.EmlSubjectTextBox.Location = New System.Drawing.Point(78, 35)
        Me.EmlSubjectTextBox.Name = "EmlSubjectTextBox"
        Me.EmlSubjectTextBox.Size = New System.Drawing.Size(457, 20)
        Me.EmlSubjectTextBox.TabIndex = 11
        '
        'btnTestEmail
        '
        Me.btnTestEmail.Enabled = False
        Me.btnTestEmail.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTestEmail.Image = CType(resources.GetObject("btnTestEmail.Image"), System.Drawing.Image)
        Me.btnTestEmail.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnTestEmail.Location = New System.Drawing.Point(355, 386)
        Me.btnTestEmail.Name = "btnTestEmail"
        Me.btnTestEmail.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.btnTestEmail.Size = New System.Drawing.Size(91, 27)
        Me.btnTestEmail.TabIndex = 16
        Me.btnTestEmail.Text = "   Send"
        Me.btnTestEmail.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnTestEmail.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Location = New System.Drawing.Point(49, 9)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(23, 13)
        Label1.TabIndex = 17
        Label1.Text = "To:"
        '
        'emlTo
        '
        Me.emlTo.Location = New System.Drawing.Point(78, 9)
        Me.emlTo.Name = "emlTo"
        Me.emlTo.Size = New System.Drawing.Size(274, 20)
        Me.emlTo.TabIndex = 18
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(358, 9)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(177, 13)
        Me.Label2.TabIndex = 19
        Me.Label2.Text = "Enter a valid test email address here" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancel.Image = CType(resources.GetObject("btnCancel.Image"), System.Drawing.Image)
        Me.btnCancel.Location = New System.Drawing.Point(452, 386)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.btnCancel.Size = New System.Drawing.Size(83, 27)
        Me.btnCancel.TabIndex = 20
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'frmSendEmail
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(561, 425)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Label1)
        Me.Controls.Add(Me.emlTo)
        Me.Controls.Add(Me.btnTestEmail)
        Me.Controls.Add(EmlAttachLocLabel)
        Me.Controls.Add(Me.EmlAttachLocTextBox)
        Me.Controls.Add(EmlBodyLabel)
        Me.Controls.Add(Me.EmlBodyTextBox)
        Me.Controls.Add(EmlSubjectLabel)
        Me.Controls.Add(Me.EmlSubjectTextBox)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmSendEmail"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Send Test Email"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents EmlAttachLocTextBox As System.Windows.Forms.TextBox
    Friend WithEvents EmlBodyTextBox As System.Windows.Forms.TextBox
    Friend WithEvents EmlSubjectTextBox As System.Windows.Forms.TextBox
    Friend WithEvents btnTestEmail As System.Windows.Forms.Button
    Friend WithEvents emlTo As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents btnCancel As System.Windows.Forms.Button
End Class
