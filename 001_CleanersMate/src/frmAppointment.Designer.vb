<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAppointment
    Inherits DevExpress.XtraScheduler.UI.AppointmentForm

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.btnClient = New DevExpress.XtraEditors.SimpleButton()
        Me.btnInvoice = New DevExpress.XtraEditors.SimpleButton()
        Me.lblClientSummary = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.lblInvoiceSummary = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        CType(Me.chkAllDay.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtStartDate.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtStartDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtEndDate.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtEndDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtStartTime.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtEndTime.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtLabel.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtShowTimeAs.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbSubject.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtResource.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtResources.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkReminder.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbDescription.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbReminder.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbLocation.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.panel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblLabel
        '
        Me.lblLabel.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.lblLabel.Location = New System.Drawing.Point(260, 85)
        '
        'lblStartTime
        '
        Me.lblStartTime.Location = New System.Drawing.Point(16, 90)
        '
        'lblEndTime
        '
        Me.lblEndTime.Location = New System.Drawing.Point(16, 115)
        '
        'lblShowTimeAs
        '
        Me.lblShowTimeAs.Location = New System.Drawing.Point(16, 152)
        '
        'chkAllDay
        '
        Me.chkAllDay.Location = New System.Drawing.Point(-2, 0)
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(16, 387)
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(104, 387)
        '
        'btnDelete
        '
        Me.btnDelete.Location = New System.Drawing.Point(192, 387)
        '
        'btnRecurrence
        '
        Me.btnRecurrence.Location = New System.Drawing.Point(280, 387)
        '
        'edtStartDate
        '
        Me.edtStartDate.EditValue = New Date(2005, 3, 31, 0, 0, 0, 0)
        Me.edtStartDate.Location = New System.Drawing.Point(96, 87)
        Me.edtStartDate.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(), New DevExpress.XtraEditors.Controls.EditorButton(), New DevExpress.XtraEditors.Controls.EditorButton(), New DevExpress.XtraEditors.Controls.EditorButton(), New DevExpress.XtraEditors.Controls.EditorButton(), New DevExpress.XtraEditors.Controls.EditorButton(), New DevExpress.XtraEditors.Controls.EditorButton(), New DevExpress.XtraEditors.Controls.EditorButton(), New DevExpress.XtraEditors.Controls.EditorButton(), New DevExpress.XtraEditors.Controls.EditorButton(), New DevExpress.XtraEditors.Controls.EditorButton(), New DevExpress.XtraEditors.Controls.EditorButton(), New DevExpress.XtraEditors.Controls.EditorButton(), New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edtStartDate.Size = New System.Drawing.Size(132, 20)
        '
        'edtEndDate
        '
        Me.edtEndDate.EditValue = New Date(2005, 3, 31, 0, 0, 0, 0)
        Me.edtEndDate.Location = New System.Drawing.Point(96, 112)
        Me.edtEndDate.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(), New DevExpress.XtraEditors.Controls.EditorButton(), New DevExpress.XtraEditors.Controls.EditorButton(), New DevExpress.XtraEditors.Controls.EditorButton(), New DevExpress.XtraEditors.Controls.EditorButton(), New DevExpress.XtraEditors.Controls.EditorButton(), New DevExpress.XtraEditors.Controls.EditorButton(), New DevExpress.XtraEditors.Controls.EditorButton(), New DevExpress.XtraEditors.Controls.EditorButton(), New DevExpress.XtraEditors.Controls.EditorButton(), New DevExpress.XtraEditors.Controls.EditorButton(), New DevExpress.XtraEditors.Controls.EditorButton(), New DevExpress.XtraEditors.Controls.EditorButton(), New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edtEndDate.Size = New System.Drawing.Size(132, 20)
        '
        'edtStartTime
        '
        Me.edtStartTime.EditValue = New Date(2005, 3, 31, 0, 0, 0, 0)
        Me.edtStartTime.Location = New System.Drawing.Point(236, 88)
        '
        'edtEndTime
        '
        Me.edtEndTime.EditValue = New Date(2005, 3, 31, 0, 0, 0, 0)
        Me.edtEndTime.Location = New System.Drawing.Point(236, 112)
        '
        'edtLabel
        '
        Me.edtLabel.Location = New System.Drawing.Point(316, 82)
        '
        'edtShowTimeAs
        '
        Me.edtShowTimeAs.Location = New System.Drawing.Point(96, 149)
        Me.edtShowTimeAs.Size = New System.Drawing.Size(228, 20)
        '
        'tbSubject
        '
        Me.tbSubject.Size = New System.Drawing.Size(428, 20)
        '
        'edtResource
        '
        Me.edtResource.Location = New System.Drawing.Point(316, 3)
        '
        'lblResource
        '
        Me.lblResource.Location = New System.Drawing.Point(260, 26)
        Me.lblResource.Size = New System.Drawing.Size(50, 13)
        Me.lblResource.Text = "Employee:"
        '
        'edtResources
        '
        Me.edtResources.Location = New System.Drawing.Point(316, 23)
        Me.edtResources.Visible = True
        '
        'chkReminder
        '
        Me.chkReminder.Location = New System.Drawing.Point(242, 50)
        '
        'tbDescription
        '
        Me.tbDescription.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tbDescription.Location = New System.Drawing.Point(16, 242)
        Me.tbDescription.Size = New System.Drawing.Size(508, 133)
        '
        'cbReminder
        '
        Me.cbReminder.Location = New System.Drawing.Point(316, 50)
        '
        'tbLocation
        '
        Me.tbLocation.Size = New System.Drawing.Size(428, 20)
        '
        'panel1
        '
        Me.panel1.Location = New System.Drawing.Point(96, 62)
        Me.panel1.Size = New System.Drawing.Size(433, 114)
        '
        'btnClient
        '
        Me.btnClient.Location = New System.Drawing.Point(390, 178)
        Me.btnClient.Name = "btnClient"
        Me.btnClient.Size = New System.Drawing.Size(122, 23)
        Me.btnClient.TabIndex = 38
        Me.btnClient.Text = "Select Client"
        '
        'btnInvoice
        '
        Me.btnInvoice.Location = New System.Drawing.Point(390, 207)
        Me.btnInvoice.Name = "btnInvoice"
        Me.btnInvoice.Size = New System.Drawing.Size(122, 23)
        Me.btnInvoice.TabIndex = 39
        Me.btnInvoice.Text = "Select Invoice/Quote"
        '
        'lblClientSummary
        '
        Me.lblClientSummary.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblClientSummary.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblClientSummary.Location = New System.Drawing.Point(96, 182)
        Me.lblClientSummary.Name = "lblClientSummary"
        Me.lblClientSummary.Size = New System.Drawing.Size(288, 19)
        Me.lblClientSummary.TabIndex = 40
        Me.lblClientSummary.Text = " "
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(16, 185)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(31, 13)
        Me.LabelControl1.TabIndex = 41
        Me.LabelControl1.Text = "Client:"
        '
        'lblInvoiceSummary
        '
        Me.lblInvoiceSummary.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInvoiceSummary.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblInvoiceSummary.Location = New System.Drawing.Point(96, 207)
        Me.lblInvoiceSummary.Name = "lblInvoiceSummary"
        Me.lblInvoiceSummary.Size = New System.Drawing.Size(288, 19)
        Me.lblInvoiceSummary.TabIndex = 43
        Me.lblInvoiceSummary.Text = " "
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(16, 210)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(39, 13)
        Me.LabelControl2.TabIndex = 44
        Me.LabelControl2.Text = "Invoice:"
        '
        'frmAppointment
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.ClientSize = New System.Drawing.Size(540, 421)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.lblInvoiceSummary)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.lblClientSummary)
        Me.Controls.Add(Me.btnInvoice)
        Me.Controls.Add(Me.btnClient)
        Me.Name = "frmAppointment"
        Me.Controls.SetChildIndex(Me.btnClient, 0)
        Me.Controls.SetChildIndex(Me.btnInvoice, 0)
        Me.Controls.SetChildIndex(Me.lblClientSummary, 0)
        Me.Controls.SetChildIndex(Me.LabelControl1, 0)
        Me.Controls.SetChildIndex(Me.lblInvoiceSummary, 0)
        Me.Controls.SetChildIndex(Me.LabelControl2, 0)
        Me.Controls.SetChildIndex(Me.panel1, 0)
        Me.Controls.SetChildIndex(Me.btnCancel, 0)
        Me.Controls.SetChildIndex(Me.btnOk, 0)
        Me.Controls.SetChildIndex(Me.btnDelete, 0)
        Me.Controls.SetChildIndex(Me.btnRecurrence, 0)
        Me.Controls.SetChildIndex(Me.tbDescription, 0)
        Me.Controls.SetChildIndex(Me.edtShowTimeAs, 0)
        Me.Controls.SetChildIndex(Me.edtEndTime, 0)
        Me.Controls.SetChildIndex(Me.edtEndDate, 0)
        Me.Controls.SetChildIndex(Me.lblShowTimeAs, 0)
        Me.Controls.SetChildIndex(Me.lblEndTime, 0)
        Me.Controls.SetChildIndex(Me.tbLocation, 0)
        Me.Controls.SetChildIndex(Me.lblSubject, 0)
        Me.Controls.SetChildIndex(Me.lblLocation, 0)
        Me.Controls.SetChildIndex(Me.tbSubject, 0)
        Me.Controls.SetChildIndex(Me.lblStartTime, 0)
        Me.Controls.SetChildIndex(Me.edtStartDate, 0)
        Me.Controls.SetChildIndex(Me.edtStartTime, 0)
        CType(Me.chkAllDay.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtStartDate.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtStartDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtEndDate.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtEndDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtStartTime.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtEndTime.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtLabel.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtShowTimeAs.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbSubject.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtResource.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtResources.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkReminder.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbDescription.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbReminder.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbLocation.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.panel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panel1.ResumeLayout(False)
        Me.panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub


    Friend WithEvents btnClient As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnInvoice As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblClientSummary As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblInvoiceSummary As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl

End Class
