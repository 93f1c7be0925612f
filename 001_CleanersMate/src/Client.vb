' Declares the fields of the Client Windows Form: two optional values the form can be given,
' controls for a files tab with a tree list and picture preview, controls for a duplicates tab
' with a grid, and form-level variables for an email, a client name and a grid row handle. Because
' the class is Partial, these fields join the rest of the Client class at compile time, and the
' DesignerGenerated attribute marks this part as belonging to the Forms Designer.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Client
    Inherits System.Windows.Forms.Form

    ' *************************************************
    '           Optional values passed to the form
    ' *************************************************
    Private passClientID As Integer
    ''' <summary>
    ''' A String field starts as Nothing, so calling string methods on it before it is assigned
    ''' throws a NullReferenceException.
    ''' </summary>
    Private passClientRef As String
    ' *************************************************

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend WithEvents makes each control visible to code in the same assembly and lets methods
    ''' of this class attach to its events with Handles clauses.
    ''' </summary>
    Friend WithEvents QuoQuoteAddressDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents QuoQuoteNotesDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents btnClientSMS As System.Windows.Forms.Button
    ''' <summary>
    ''' Controls come from both System.Windows.Forms and the DevExpress libraries, so the project
    ''' must reference the DevExpress assemblies to compile.
    ''' </summary>
    Friend WithEvents CliAccessComboBoxEdit As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents pgeFiles As System.Windows.Forms.TabPage
    Friend WithEvents toolFiles As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripLabel6 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents pictFilePreview As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents treeFiles As DevExpress.XtraTreeList.TreeList
    Friend WithEvents FileName As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents DateModified As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents Type As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents CliFilesLocTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Info As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents pnlCreateClientFolder As System.Windows.Forms.Panel
    Friend WithEvents lnkFileCreateFolder As System.Windows.Forms.LinkLabel
    Friend WithEvents lblNoFilesFolder As DevExpress.XtraEditors.LabelControl
    Friend WithEvents filesAddButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents fileOpenButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents filesDeleteButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents filesViewFolderButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents filesNewFolderButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents filedlgNewFile As System.Windows.Forms.OpenFileDialog
    Friend WithEvents FullName As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents pagesDuplicates As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents tabDuplicates As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents grdDuplicates As DevExpress.XtraGrid.GridControl
    Friend WithEvents lblDuplicates As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnDuplicateLoad As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnDuplicateKeep As DevExpress.XtraEditors.SimpleButton
    ''' <summary>
    ''' A BindingSource passes list and current-item changes between its data source and the
    ''' controls bound to it.
    ''' </summary>
    Friend WithEvents ClientDuplicatesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents vwDuplicates As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colcliClientID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colcliClientRef As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colcliBusinessName As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colcliClientFirstName As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colcliClientLastName As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colcliAdd1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colcliPostCode As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents lblDuplicateSelected As DevExpress.XtraEditors.LabelControl
    Friend WithEvents CliDeptTextBox As System.Windows.Forms.TextBox

    ' *************************************************
    '        Declare form level global variables
    ' *************************************************
    Dim emlSubject As String
    Dim emlMessage As String
    Dim emlAttLoc As String
    Dim strClientName As String
    ''' <summary>
    ''' In a DevExpress GridView, 0 is the handle of the first data row, so this field's default
    ''' value already points at a real row instead of meaning that no row is held.
    ''' </summary>
    Dim duplicateRowHandle As Integer
    ' *************************************************

End Class
