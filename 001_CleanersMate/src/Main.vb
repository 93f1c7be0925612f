' Declares part of the main form: designer-generated controls, plus form-level fields for a
' DataTable, a Word application and document, a year value and a clsXMLSettings instance.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Main
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods of this class handle these controls' events through Handles clauses.
    ''' </summary>
    Friend WithEvents invClientID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents imgMarketMonthClear As System.Windows.Forms.PictureBox
    Friend WithEvents chkIncludeArchived As System.Windows.Forms.CheckBox
    Friend WithEvents lblReportVATTotal As System.Windows.Forms.Label
    Friend WithEvents grpSalesPaidOption As System.Windows.Forms.GroupBox
    Friend WithEvents rdoSalesShowPaid As System.Windows.Forms.RadioButton
    Friend WithEvents rdoSalesShowAll As System.Windows.Forms.RadioButton

#Region " Variables "

    Private MergeDT As DataTable

    ''' <summary>
    ''' Fields at form level give every member of this partial class the same Word instance.
    ''' </summary>
    Private wrdApp As Word.Application
    Private wrdDoc As Word._Document

    Private intThisYear As Integer

    Private myXMLSettings As clsXMLSettings

#End Region

End Class
