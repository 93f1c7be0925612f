Imports System.IO
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors
Imports System.Web.Mail
Imports System
Imports System.Windows
Imports System.Windows.Forms


Imports System.Data
Imports ChilkatDotNet2

Partial Public Class frmSettings
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer

    Dim objDataset1 As New DataSet
    Dim myXMLSettings As New clsXMLSettings

    '-- get license file path
    Private _licenseFile As String = System.Environment.GetFolderPath(System.Environment.SpecialFolder.CommonApplicationData) & "\CleanersMate\" & "CleanersMate.lic"

    Public Sub New()
        InitializeComponent()
        ' Mono's Binding drops the designer's formattingEnabled, so an empty picture (DBNull) would
        ' throw instead of showing no picture, as it does on .NET.
        For Each pic As PictureBox In New PictureBox() {TblSetLogoPictureBox, TblSetInvLogoPictureBox, TblUsersSignaturePictureBox}
            pic.DataBindings("Image").FormattingEnabled = True
            AddHandler pic.DataBindings("Image").BindingComplete, Sub(s, e) If e.BindingCompleteContext = BindingCompleteContext.ControlUpdate AndAlso e.Exception IsNot Nothing Then CType(e.Binding.Control, PictureBox).Image = Nothing
        Next
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Release components only on an explicit Dispose, since during finalization other managed
        ' objects may already be gone; components stays Nothing when no designer components exist.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Always call the base, so the form's own resources are released in both cases.
        MyBase.Dispose(disposing)
    End Sub

End Class
