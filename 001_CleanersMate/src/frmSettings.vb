' Declares part of a settings form, a Windows Forms Form whose fields hold its controls. These
' include tab pages for quote setup and texting, plus controls for calendar updates, client
' navigation, an SMTP port, SMS user, password, sender and URLs, and the client-files location. A
' BindingSource and a plResources table adapter are declared beside a resource-name combo box.
' Three setup fields at the end keep per-form state that the form's methods share.
Imports Microsoft.Office.Interop
Imports System.ComponentModel
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmSettings
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Label28 As System.Windows.Forms.Label
    ''' <summary>
    ''' Declared WithEvents like every control here, so handlers can attach through Handles clauses
    ''' and are detached automatically when the field is reassigned.
    ''' </summary>
    Friend WithEvents PlResourcesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PlResourcesTableAdapter As CleanersMate.cleanersmateDataSetTableAdapters.plResourcesTableAdapter
    Friend WithEvents ResResourceNameComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents datCalendarUpdate As System.Windows.Forms.DateTimePicker
    Friend WithEvents btnCalUpdate As System.Windows.Forms.Button
    Friend WithEvents chkCalShowUsers As System.Windows.Forms.CheckBox
    Friend WithEvents pgeQuoteMaster As System.Windows.Forms.TabPage
    Friend WithEvents btnQMSetup As System.Windows.Forms.Button
    Friend WithEvents btnClientLast As System.Windows.Forms.Button
    Friend WithEvents btnClientFirst As System.Windows.Forms.Button
    Friend WithEvents btnQClientLast As System.Windows.Forms.Button
    Friend WithEvents btnQClientFirst As System.Windows.Forms.Button
    ''' <summary>
    ''' A NumericUpDown clamps its value to its Minimum and Maximum, so the port cannot be typed
    ''' outside that range.
    ''' </summary>
    Friend WithEvents TblSetSMTPPortNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents pgeTexting As System.Windows.Forms.TabPage
    Friend WithEvents grpSMSOptions As System.Windows.Forms.GroupBox
    Friend WithEvents TblSettxtURLTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TblSettxtPassTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TblSettxtUserTextBox As System.Windows.Forms.TextBox
    Friend WithEvents lblSMSInfo As System.Windows.Forms.Label
    Friend WithEvents lnkTextLocal As System.Windows.Forms.LinkLabel
    Friend WithEvents lblSMSSettings As System.Windows.Forms.Label
    Friend WithEvents TblSettxtFromTextBox As System.Windows.Forms.TextBox
    Friend WithEvents lblsmsFromInfo As System.Windows.Forms.Label
    Friend WithEvents lblsmsURLInfo As System.Windows.Forms.Label
    Friend WithEvents btnSMSEditURL As System.Windows.Forms.Button
    Friend WithEvents btnSMSTest As System.Windows.Forms.Button
    Friend WithEvents lblSMSUserInfo As System.Windows.Forms.Label
    Friend WithEvents TblSettxtURLCreditTextBox As System.Windows.Forms.TextBox
    Friend WithEvents fldrbrwsrClientFiles As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents btnClientFilesBrowse As System.Windows.Forms.Button
    Friend WithEvents TblSetFilesLocTextBox As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Unlike the other controls, this is a DevExpress RadioGroup rather than a standard Windows
    ''' Forms control.
    ''' </summary>
    Friend WithEvents grpClientFilesLocation As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents pnlFilesLocation As System.Windows.Forms.Panel
    Friend WithEvents chkBackupFiles As System.Windows.Forms.CheckBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents TblSetCompMobTextBox As System.Windows.Forms.TextBox

#Region "Setup"

    ''' <summary>
    ''' With no As clause this field is typed Object, so any control or value fits and member calls
    ''' on it are late-bound.
    ''' </summary>
    Private emailPrevControl
    ''' <summary>
    ''' As a class-level Dim this is private and starts False until code sets it.
    ''' </summary>
    Dim blnSaveOK As Boolean
    ''' <summary>
    ''' Stays Nothing until assigned, so any use before assignment must check for that.
    ''' </summary>
    Dim _license As AuthenticatedLicense
#End Region

End Class
