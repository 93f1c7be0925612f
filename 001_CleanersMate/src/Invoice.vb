' A partial Windows Forms class for an invoice editing window. The designer-declared fields hold
' its controls, binding sources and table adapters for the typed dataset. The constructor records
' the client, invoice and invoice type IDs passed in by the caller. Three Boolean flags, all
' starting False, track saved, new and address-changed state. Dispose releases the designer's
' component container before the base form cleans up.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Invoice
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The three pass* fields are set only by the constructor here, after InitializeComponent, and
    ''' are stored exactly as given; zero or negative IDs are not checked.
    ''' </summary>
    Private passClientID As Integer
    Private passInvoiceID As Integer
    Private passInvoiceTypeID As Integer

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods attach to these controls' events with Handles clauses; assigning a
    ''' new object to one of these fields moves those handlers to the new object.
    ''' </summary>
    Friend WithEvents InVatTotalTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PlServiceBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PlServiceTableAdapter As CleanersMate.cleanersmateDataSetTableAdapters.plServiceTableAdapter
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents DeleteToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents errProv As System.Windows.Forms.ErrorProvider
    Friend WithEvents imgRefresh As System.Windows.Forms.PictureBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents InvInvoiceIDLabel As System.Windows.Forms.Label
    Friend WithEvents InvInvoiceCommentsLabel As System.Windows.Forms.Label
    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents InvServicesSummaryTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TblClientBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents imgHelpGoTo As System.Windows.Forms.PictureBox
    Friend WithEvents InvInvoiceNumberTextBox As System.Windows.Forms.TextBox
    Friend WithEvents stpsepConvert As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents stpbtnConvert As System.Windows.Forms.ToolStripButton
    Friend WithEvents InvInvoiceSourceIDComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents PlInvoiceSourceBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PlInvoiceSourceTableAdapter As CleanersMate.cleanersmateDataSetTableAdapters.plInvoiceSourceTableAdapter
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents detDetailsServiceID As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents detDetailsTotal As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn1 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents clmView As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents detDetailsVATValue As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents InvVATValueTextBox As System.Windows.Forms.TextBox
    Friend WithEvents lblTax As System.Windows.Forms.Label
    Friend WithEvents InvPrintDeliveryCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents stpbtnSchedule As System.Windows.Forms.ToolStripButton
    Friend WithEvents stpsepSchedule As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SchedulerStorage1 As DevExpress.XtraScheduler.SchedulerStorage
    Friend WithEvents TblAppointmentBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblAppointmentTableAdapter As CleanersMate.cleanersmateDataSetTableAdapters.tblAppointmentTableAdapter
    Friend WithEvents InvSeqInvTextBox As System.Windows.Forms.TextBox
    Friend WithEvents InvSeqQuoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents InvInvoicePaid_dtNullDateTimePicker As ProjectMentor.Windows.Controls.NullDateTimePicker
    Friend WithEvents grpClientTel As System.Windows.Forms.GroupBox
    Friend WithEvents lblMobile As System.Windows.Forms.Label
    Friend WithEvents lblTel As System.Windows.Forms.Label
    Friend WithEvents lblWorkTel As System.Windows.Forms.Label

    ''' <summary>
    ''' blnRecordSaved and blnNewRecord both start False for every new form instance; nothing in
    ''' this part of the class changes them.
    ''' </summary>
    Private blnRecordSaved As Boolean = False
    Private blnNewRecord As Boolean = False
    ''' <summary>
    ''' As a field initializer, this runs during construction before the constructor body, so the
    ''' settings object already exists when InitializeComponent runs and when the IDs are stored.
    ''' </summary>
    Private myXMLSettings As New clsXMLSettings


    ''' <summary>
    ''' Starts False on each new instance; nothing shown here sets it, so it stays False unless
    ''' other code changes it.
    ''' </summary>
    Private blnAddressChanged As Boolean = False


    Public Sub New(ByVal intClientID As Integer, ByVal intInvoiceID As Integer, ByVal intInvoiceTypeID As Integer)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

        passClientID = intClientID
        ' The invoice ID is kept only in this field; constructing the form does not load any
        ' record.
        passInvoiceID = intInvoiceID
        passInvoiceTypeID = intInvoiceTypeID

    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The container is disposed only for an explicit Dispose call (disposing True), not during
        ' finalization. The null check covers forms whose designer never created a container.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs in every case, even when there is no container, so the form's own
        ' handle and child controls are still released.
        MyBase.Dispose(disposing)
    End Sub

End Class
