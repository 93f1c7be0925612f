Partial Class frmSettings
    Inherits System.Windows.Forms.Form

    Friend WithEvents pnlButtons As System.Windows.Forms.Panel
    Friend WithEvents tabSettings As System.Windows.Forms.TabControl
#Region "General Info"
    Friend WithEvents pgeGeneral As System.Windows.Forms.TabPage
#End Region
#Region "Invoice Info"
    Friend WithEvents pgeInvoices As System.Windows.Forms.TabPage
    Friend WithEvents grpInvoice1 As System.Windows.Forms.GroupBox
    Friend WithEvents lblInvNumb As System.Windows.Forms.Label
    Friend WithEvents CleanersmateDataSet As CleanersMate.cleanersmateDataSet
    Friend WithEvents TblSettingsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblSettingsTableAdapter As CleanersMate.cleanersmateDataSetTableAdapters.tblSettingsTableAdapter
    Friend WithEvents pgeDetails As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents TblSetCompNameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TblSetCompEmailTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TblSetCompFaxTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TblSetCompTelTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TblSetCompAdd1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents TblSetCompAdd2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents TblSetCompPostCodeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TblSetCompAdd3TextBox As System.Windows.Forms.TextBox
    Friend WithEvents TblSetCompCountyTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TblSetCompTownTextBox As System.Windows.Forms.TextBox
    Friend WithEvents lblInvPrefix As System.Windows.Forms.Label
    Friend WithEvents TblSetInvStartNumNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents TblSetInvPrefixTextBox As System.Windows.Forms.TextBox
    Friend WithEvents grpInvSettings As System.Windows.Forms.GroupBox
    Friend WithEvents lblFooterText As System.Windows.Forms.Label
    Friend WithEvents tblSetInvFooterText As System.Windows.Forms.TextBox
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents TblSetVATCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents TblSetCompNumTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TblSetCompVATNumTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TblSetAddSummaryTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents tblSetInvNotesText As System.Windows.Forms.TextBox
#End Region

#Region "Logo"
    Friend WithEvents pgeLogo As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents btnUpload As System.Windows.Forms.Button
    Friend WithEvents TblSetLogoPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents opnFile As System.Windows.Forms.OpenFileDialog
#End Region

#Region "Quotes"
    Friend WithEvents pgeQuotes As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents tblSetQuoNotesText As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents tblSetQuoFooterText As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents TblSetQuoPrefixTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TblSetQuoStartNumNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label6 As System.Windows.Forms.Label
#End Region

#Region "Email Settings"
    Friend WithEvents pgeInvoiceEmail As System.Windows.Forms.TabPage
    Friend WithEvents pgeQuoteEmail As System.Windows.Forms.TabPage
    Friend WithEvents TblSetInvEmailBodyTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TblSetInvEmailSubjectTextBox As System.Windows.Forms.TextBox
    Friend WithEvents lblInvEmail As System.Windows.Forms.Label
#End Region

    Friend WithEvents btnCompanyName As System.Windows.Forms.Button
    Friend WithEvents btnClientName As System.Windows.Forms.Button
    Friend WithEvents btnInvoiceNum As System.Windows.Forms.Button
    Friend WithEvents btnCurrentUser As System.Windows.Forms.Button
    Friend WithEvents pgeUsers As System.Windows.Forms.TabPage
    Friend WithEvents grpUsers As System.Windows.Forms.GroupBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TblUsersBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblUsersTableAdapter As CleanersMate.cleanersmateDataSetTableAdapters.tblUsersTableAdapter
    Friend WithEvents TblUsersNameTextBox As System.Windows.Forms.TextBox
End Class
