' Builds a client form whose constructor stores the given client ID and optional reference in
' shared fields once the designer controls exist, while Dispose frees the designer components and
' then clears the stored reference.
Imports System.Data.OleDb
Imports System.Drawing.Printing
Imports DevExpress.XtraEditors
Imports DevExpress.XtraRichEdit

Partial Public Class Client
    Inherits System.Windows.Forms.Form

#Region "Fields"
    Private blnRecordSaved As Boolean = False
    Private myXMLSettings As New clsXMLSettings

    Private blnSaveInvoiceTotal As Boolean = False
    Private blnIsNew As Boolean = False
    Private blnDuplicateKeep As Boolean = False

    'Required by the Windows Form Designer

    Public Sub New(ByVal intClientID As Integer, Optional ByVal txtClientRef As String = "")
        InitializeComponent()
        ' When the reference argument is omitted, an empty string is stored.
        passClientID = intClientID
        passClientRef = txtClientRef
    End Sub
#End Region

#Region "Methods"

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Managed components are released only on an explicit dispose, not from the finalizer, and
        ' only if the designer created a container.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
        passClientRef = Nothing
    End Sub

#End Region

End Class
