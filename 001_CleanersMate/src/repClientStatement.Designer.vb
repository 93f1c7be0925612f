<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class repClientStatement
    Inherits DevExpress.XtraReports.UI.XtraReport

    'XtraReport overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Designer
    'It can be modified using the Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand
        Me.picLogo = New DevExpress.XtraReports.UI.XRPictureBox
        Me.lblCompName = New DevExpress.XtraReports.UI.XRLabel
        Me.lblCompAddress = New DevExpress.XtraReports.UI.XRLabel
        Me.lblCompTel = New DevExpress.XtraReports.UI.XRLabel
        Me.lblCompFax = New DevExpress.XtraReports.UI.XRLabel
        Me.lblCompEmail = New DevExpress.XtraReports.UI.XRLabel
        Me.lblTitle = New DevExpress.XtraReports.UI.XRLabel
        Me.tblLinesHeader = New DevExpress.XtraReports.UI.XRTable
        Me.rowLinesHeader = New DevExpress.XtraReports.UI.XRTableRow
        Me.celDateCaption = New DevExpress.XtraReports.UI.XRTableCell
        Me.celNumberCaption = New DevExpress.XtraReports.UI.XRTableCell
        Me.celServicesCaption = New DevExpress.XtraReports.UI.XRTableCell
        Me.celTermsCaption = New DevExpress.XtraReports.UI.XRTableCell
        Me.celTotalCaption = New DevExpress.XtraReports.UI.XRTableCell
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand
        Me.tblLine = New DevExpress.XtraReports.UI.XRTable
        Me.rowLine = New DevExpress.XtraReports.UI.XRTableRow
        Me.celDate = New DevExpress.XtraReports.UI.XRTableCell
        Me.celNumber = New DevExpress.XtraReports.UI.XRTableCell
        Me.celServices = New DevExpress.XtraReports.UI.XRTableCell
        Me.celTerms = New DevExpress.XtraReports.UI.XRTableCell
        Me.celTotal = New DevExpress.XtraReports.UI.XRTableCell
        Me.ReportFooter = New DevExpress.XtraReports.UI.ReportFooterBand
        Me.linTotals = New DevExpress.XtraReports.UI.XRLine
        Me.lblTotalCaption = New DevExpress.XtraReports.UI.XRLabel
        Me.lblTotal = New DevExpress.XtraReports.UI.XRLabel
        Me.lblOutstandingCaption = New DevExpress.XtraReports.UI.XRLabel
        Me.lblOutstanding = New DevExpress.XtraReports.UI.XRLabel
        Me.calcTitle = New DevExpress.XtraReports.UI.CalculatedField
        Me.calcCompTel = New DevExpress.XtraReports.UI.CalculatedField
        Me.calcCompFax = New DevExpress.XtraReports.UI.CalculatedField
        Me.calcOutstanding = New DevExpress.XtraReports.UI.CalculatedField
        CType(Me.tblLinesHeader, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tblLine, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'ReportHeader
        '
        Me.ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.picLogo, Me.lblCompName, Me.lblCompAddress, Me.lblCompTel, Me.lblCompFax, Me.lblCompEmail, Me.lblTitle, Me.tblLinesHeader})
        Me.ReportHeader.HeightF = 180.0!
        Me.ReportHeader.Name = "ReportHeader"
        Me.ReportHeader.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.ReportHeader.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'picLogo
        '
        Me.picLogo.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Image", Nothing, "qryInvoiceReport.tblSetInvlogo")})
        Me.picLogo.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.picLogo.Name = "picLogo"
        Me.picLogo.SizeF = New System.Drawing.SizeF(250.0!, 90.0!)
        Me.picLogo.Sizing = DevExpress.XtraPrinting.ImageSizeMode.ZoomImage
        '
        'lblCompName
        '
        Me.lblCompName.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "qryInvoiceReport.tblSetCompName")})
        Me.lblCompName.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCompName.LocationFloat = New DevExpress.Utils.PointFloat(427.0!, 0.0!)
        Me.lblCompName.Name = "lblCompName"
        Me.lblCompName.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblCompName.SizeF = New System.Drawing.SizeF(300.0!, 25.0!)
        Me.lblCompName.Text = "lblCompName"
        Me.lblCompName.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblCompAddress
        '
        Me.lblCompAddress.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "qryInvoiceReport.tblSetAddSummary")})
        Me.lblCompAddress.CanShrink = True
        Me.lblCompAddress.LocationFloat = New DevExpress.Utils.PointFloat(427.0!, 25.0!)
        Me.lblCompAddress.Multiline = True
        Me.lblCompAddress.Name = "lblCompAddress"
        Me.lblCompAddress.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblCompAddress.SizeF = New System.Drawing.SizeF(300.0!, 16.0!)
        Me.lblCompAddress.Text = "lblCompAddress"
        Me.lblCompAddress.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblCompTel
        '
        Me.lblCompTel.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "qryInvoiceReport.calcCompTel")})
        Me.lblCompTel.CanShrink = True
        Me.lblCompTel.LocationFloat = New DevExpress.Utils.PointFloat(427.0!, 45.0!)
        Me.lblCompTel.Name = "lblCompTel"
        Me.lblCompTel.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblCompTel.SizeF = New System.Drawing.SizeF(300.0!, 16.0!)
        Me.lblCompTel.Text = "lblCompTel"
        Me.lblCompTel.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblCompFax
        '
        Me.lblCompFax.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "qryInvoiceReport.calcCompFax")})
        Me.lblCompFax.CanShrink = True
        Me.lblCompFax.LocationFloat = New DevExpress.Utils.PointFloat(427.0!, 61.0!)
        Me.lblCompFax.Name = "lblCompFax"
        Me.lblCompFax.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblCompFax.SizeF = New System.Drawing.SizeF(300.0!, 16.0!)
        Me.lblCompFax.Text = "lblCompFax"
        Me.lblCompFax.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblCompEmail
        '
        Me.lblCompEmail.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "qryInvoiceReport.tblSetCompEmail")})
        Me.lblCompEmail.CanShrink = True
        Me.lblCompEmail.LocationFloat = New DevExpress.Utils.PointFloat(427.0!, 77.0!)
        Me.lblCompEmail.Name = "lblCompEmail"
        Me.lblCompEmail.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblCompEmail.SizeF = New System.Drawing.SizeF(300.0!, 16.0!)
        Me.lblCompEmail.Text = "lblCompEmail"
        Me.lblCompEmail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblTitle
        '
        Me.lblTitle.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "qryInvoiceReport.calcTitle")})
        Me.lblTitle.Font = New System.Drawing.Font("Tahoma", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitle.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 110.0!)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblTitle.SizeF = New System.Drawing.SizeF(727.0!, 30.0!)
        Me.lblTitle.Text = "Client Statement"
        Me.lblTitle.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'tblLinesHeader
        '
        Me.tblLinesHeader.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 150.0!)
        Me.tblLinesHeader.Name = "tblLinesHeader"
        Me.tblLinesHeader.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.rowLinesHeader})
        Me.tblLinesHeader.SizeF = New System.Drawing.SizeF(727.0!, 22.0!)
        '
        'rowLinesHeader
        '
        Me.rowLinesHeader.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.celDateCaption, Me.celNumberCaption, Me.celServicesCaption, Me.celTermsCaption, Me.celTotalCaption})
        Me.rowLinesHeader.BackColor = System.Drawing.Color.Gainsboro
        Me.rowLinesHeader.Borders = DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom
        Me.rowLinesHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rowLinesHeader.Name = "rowLinesHeader"
        Me.rowLinesHeader.SizeF = New System.Drawing.SizeF(727.0!, 22.0!)
        '
        'celDateCaption
        '
        Me.celDateCaption.Name = "celDateCaption"
        Me.celDateCaption.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.celDateCaption.SizeF = New System.Drawing.SizeF(100.0!, 22.0!)
        Me.celDateCaption.Text = "Date"
        Me.celDateCaption.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'celNumberCaption
        '
        Me.celNumberCaption.Name = "celNumberCaption"
        Me.celNumberCaption.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.celNumberCaption.SizeF = New System.Drawing.SizeF(120.0!, 22.0!)
        Me.celNumberCaption.Text = "Invoice"
        Me.celNumberCaption.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'celServicesCaption
        '
        Me.celServicesCaption.Name = "celServicesCaption"
        Me.celServicesCaption.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.celServicesCaption.SizeF = New System.Drawing.SizeF(277.0!, 22.0!)
        Me.celServicesCaption.Text = "Services"
        Me.celServicesCaption.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'celTermsCaption
        '
        Me.celTermsCaption.Name = "celTermsCaption"
        Me.celTermsCaption.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.celTermsCaption.SizeF = New System.Drawing.SizeF(120.0!, 22.0!)
        Me.celTermsCaption.Text = "Terms"
        Me.celTermsCaption.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'celTotalCaption
        '
        Me.celTotalCaption.Name = "celTotalCaption"
        Me.celTotalCaption.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.celTotalCaption.SizeF = New System.Drawing.SizeF(110.0!, 22.0!)
        Me.celTotalCaption.Text = "Total"
        Me.celTotalCaption.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.tblLine})
        Me.Detail.HeightF = 22.0!
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'tblLine
        '
        Me.tblLine.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 2.0!)
        Me.tblLine.Name = "tblLine"
        Me.tblLine.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.rowLine})
        Me.tblLine.SizeF = New System.Drawing.SizeF(727.0!, 18.0!)
        '
        'rowLine
        '
        Me.rowLine.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.celDate, Me.celNumber, Me.celServices, Me.celTerms, Me.celTotal})
        Me.rowLine.Name = "rowLine"
        Me.rowLine.SizeF = New System.Drawing.SizeF(727.0!, 18.0!)
        '
        'celDate
        '
        Me.celDate.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "qryInvoiceReport.invInvoiceCreated_dt", "{0:dd/MM/yyyy}")})
        Me.celDate.Name = "celDate"
        Me.celDate.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.celDate.SizeF = New System.Drawing.SizeF(100.0!, 18.0!)
        Me.celDate.Text = "celDate"
        Me.celDate.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'celNumber
        '
        Me.celNumber.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "qryInvoiceReport.invInvoiceNumber")})
        Me.celNumber.Name = "celNumber"
        Me.celNumber.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.celNumber.SizeF = New System.Drawing.SizeF(120.0!, 18.0!)
        Me.celNumber.Text = "celNumber"
        Me.celNumber.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'celServices
        '
        Me.celServices.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "qryInvoiceReport.invServicesSummary")})
        Me.celServices.Multiline = True
        Me.celServices.Name = "celServices"
        Me.celServices.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.celServices.SizeF = New System.Drawing.SizeF(277.0!, 18.0!)
        Me.celServices.Text = "celServices"
        Me.celServices.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'celTerms
        '
        Me.celTerms.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "qryInvoiceReport.plPaymentTermsValue")})
        Me.celTerms.Name = "celTerms"
        Me.celTerms.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.celTerms.SizeF = New System.Drawing.SizeF(120.0!, 18.0!)
        Me.celTerms.Text = "celTerms"
        Me.celTerms.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'celTotal
        '
        Me.celTotal.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "qryInvoiceReport.invInvoiceTotal", "{0:c2}")})
        Me.celTotal.Name = "celTotal"
        Me.celTotal.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.celTotal.SizeF = New System.Drawing.SizeF(110.0!, 18.0!)
        Me.celTotal.Text = "celTotal"
        Me.celTotal.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'ReportFooter
        '
        Me.ReportFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.linTotals, Me.lblTotalCaption, Me.lblTotal, Me.lblOutstandingCaption, Me.lblOutstanding})
        Me.ReportFooter.HeightF = 60.0!
        Me.ReportFooter.Name = "ReportFooter"
        Me.ReportFooter.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.ReportFooter.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'linTotals
        '
        Me.linTotals.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.linTotals.Name = "linTotals"
        Me.linTotals.SizeF = New System.Drawing.SizeF(727.0!, 6.0!)
        '
        'lblTotalCaption
        '
        Me.lblTotalCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotalCaption.LocationFloat = New DevExpress.Utils.PointFloat(467.0!, 10.0!)
        Me.lblTotalCaption.Name = "lblTotalCaption"
        Me.lblTotalCaption.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblTotalCaption.SizeF = New System.Drawing.SizeF(150.0!, 18.0!)
        Me.lblTotalCaption.Text = "Total:"
        Me.lblTotalCaption.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblTotal
        '
        Me.lblTotal.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "qryInvoiceReport.invInvoiceTotal", "{0:c2}")})
        Me.lblTotal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotal.LocationFloat = New DevExpress.Utils.PointFloat(617.0!, 10.0!)
        Me.lblTotal.Name = "lblTotal"
        Me.lblTotal.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblTotal.SizeF = New System.Drawing.SizeF(110.0!, 18.0!)
        Me.lblTotal.Summary.FormatString = "{0:c2}"
        Me.lblTotal.Summary.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.lblTotal.Text = "lblTotal"
        Me.lblTotal.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblOutstandingCaption
        '
        Me.lblOutstandingCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOutstandingCaption.LocationFloat = New DevExpress.Utils.PointFloat(467.0!, 30.0!)
        Me.lblOutstandingCaption.Name = "lblOutstandingCaption"
        Me.lblOutstandingCaption.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblOutstandingCaption.SizeF = New System.Drawing.SizeF(150.0!, 18.0!)
        Me.lblOutstandingCaption.Text = "Outstanding:"
        Me.lblOutstandingCaption.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblOutstanding
        '
        Me.lblOutstanding.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "qryInvoiceReport.calcOutstanding", "{0:c2}")})
        Me.lblOutstanding.LocationFloat = New DevExpress.Utils.PointFloat(617.0!, 30.0!)
        Me.lblOutstanding.Name = "lblOutstanding"
        Me.lblOutstanding.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblOutstanding.SizeF = New System.Drawing.SizeF(110.0!, 18.0!)
        Me.lblOutstanding.Summary.FormatString = "{0:c2}"
        Me.lblOutstanding.Summary.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.lblOutstanding.Text = "lblOutstanding"
        Me.lblOutstanding.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'calcTitle
        '
        Me.calcTitle.DataMember = "qryInvoiceReport"
        Me.calcTitle.Expression = "'Client Statement'"
        Me.calcTitle.FieldType = DevExpress.XtraReports.UI.FieldType.String
        Me.calcTitle.Name = "calcTitle"
        '
        'calcCompTel
        '
        Me.calcCompTel.DataMember = "qryInvoiceReport"
        Me.calcCompTel.Expression = "Iif(IsNull([tblSetCompTel], '') = '', '', 'Tel: ' + [tblSetCompTel])"
        Me.calcCompTel.FieldType = DevExpress.XtraReports.UI.FieldType.String
        Me.calcCompTel.Name = "calcCompTel"
        '
        'calcCompFax
        '
        Me.calcCompFax.DataMember = "qryInvoiceReport"
        Me.calcCompFax.Expression = "Iif(IsNull([tblSetCompFax], '') = '', '', 'Fax: ' + [tblSetCompFax])"
        Me.calcCompFax.FieldType = DevExpress.XtraReports.UI.FieldType.String
        Me.calcCompFax.Name = "calcCompFax"
        '
        'calcOutstanding
        '
        Me.calcOutstanding.DataMember = "qryInvoiceReport"
        Me.calcOutstanding.Expression = "Iif(Convert(IsNull([plPaymentTermsPaid], 0), 'System.Boolean'), 0, [invInvoiceTotal])"
        Me.calcOutstanding.FieldType = DevExpress.XtraReports.UI.FieldType.Decimal
        Me.calcOutstanding.Name = "calcOutstanding"
        '
        'repClientStatement
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.ReportHeader, Me.Detail, Me.ReportFooter})
        Me.CalculatedFields.AddRange(New DevExpress.XtraReports.UI.CalculatedField() {Me.calcTitle, Me.calcCompTel, Me.calcCompFax, Me.calcOutstanding})
        Me.DataMember = "qryInvoiceReport"
        Me.Margins = New System.Drawing.Printing.Margins(50, 50, 50, 50)
        Me.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Version = "11.2"
        CType(Me.tblLinesHeader, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tblLine, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents ReportHeader As DevExpress.XtraReports.UI.ReportHeaderBand
    Friend WithEvents picLogo As DevExpress.XtraReports.UI.XRPictureBox
    Friend WithEvents lblCompName As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCompAddress As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCompTel As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCompFax As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCompEmail As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblTitle As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents tblLinesHeader As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents rowLinesHeader As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents celDateCaption As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents celNumberCaption As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents celServicesCaption As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents celTermsCaption As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents celTotalCaption As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents tblLine As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents rowLine As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents celDate As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents celNumber As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents celServices As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents celTerms As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents celTotal As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents ReportFooter As DevExpress.XtraReports.UI.ReportFooterBand
    Friend WithEvents linTotals As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents lblTotalCaption As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblTotal As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblOutstandingCaption As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblOutstanding As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents calcTitle As DevExpress.XtraReports.UI.CalculatedField
    Friend WithEvents calcCompTel As DevExpress.XtraReports.UI.CalculatedField
    Friend WithEvents calcCompFax As DevExpress.XtraReports.UI.CalculatedField
    Friend WithEvents calcOutstanding As DevExpress.XtraReports.UI.CalculatedField
End Class
