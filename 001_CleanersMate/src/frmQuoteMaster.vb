' Partial form class holding the designer-declared controls of a quote screen. A banded grid
' groups quote-line columns under bands for prices, location percentage, steps, stairs, a
' hide-print flag and subtraction length, width and type. Beside it sit a hide-dimensions
' checkbox, buttons for hiding rows and showing subtractions, check-box and combo-box repository
' editors, and a binding source with a table adapter for subtraction reasons. Private fields hold
' the quote type, client, quote ID, new-quote flag, features ID, bulk discount and amount to pay
' for the form's methods to share. Disposal releases the shared components container before the
' base form.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmQuoteMaster
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The disposing guard keeps finalizer-time calls from touching managed components, and
        ' components stays Nothing when the designer created nothing that needs it, so the null
        ' test avoids an exception.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' This runs on both paths, so the base Form frees its own resources even when components
        ' was never set.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' These are declared WithEvents so methods elsewhere in the partial class can attach to their
    ''' events with Handles clauses.
    ''' </summary>
    Friend WithEvents colItemPrice As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colPlacesPrice As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colBasesPrice As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colBacksPrice As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colLocationPcnt As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colqitSteps As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colStairs As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents grdQuotes As CleanersMate.MyXtraGrid.MyGridControl
    Friend WithEvents grdvwQuoteLines As CleanersMate.MyXtraBandedGrid.MyBandedGridView
    Friend WithEvents colqitHidePrint As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents chkHideDimensions As System.Windows.Forms.CheckBox
    Friend WithEvents btnHideRows As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents repChkHide As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents btnShowSubtractions As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents colqitSubLength As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colqitSubWidth As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colqitSubType As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents PlSubtractionReasonBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PlSubtractionReasonTableAdapter As CleanersMate.cleanersmateDataSetTableAdapters.plSubtractionReasonTableAdapter
    Friend WithEvents repCboSubReason As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    Friend WithEvents bndHide As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents bndData As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents bndRect As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents bndSubtract As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents bndCirc As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents bndSteps As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents bndFurniture As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents bndArea As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents bndPackages As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents bndTest As DevExpress.XtraGrid.Views.BandedGrid.GridBand

    ''' <summary>
    ''' Each of these starts at 0 or False until it is assigned.
    ''' </summary>
    Private passQuoteType As Integer
    Private passClientID As Integer
    Private passQuoteID As Integer
    Private newQuote As Boolean
    Private QuoteFeaturesID As Integer
    Private BulkDiscount As Decimal
    Private YouPay As Decimal
End Class
