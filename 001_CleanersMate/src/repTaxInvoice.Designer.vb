<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class repTaxInvoice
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
        Me.lblTitle = New DevExpress.XtraReports.UI.XRLabel
        Me.lblCompName = New DevExpress.XtraReports.UI.XRLabel
        Me.lblCompAdd1 = New DevExpress.XtraReports.UI.XRLabel
        Me.lblCompAdd2 = New DevExpress.XtraReports.UI.XRLabel
        Me.lblCompAdd3 = New DevExpress.XtraReports.UI.XRLabel
        Me.lblCompTown = New DevExpress.XtraReports.UI.XRLabel
        Me.lblCompCounty = New DevExpress.XtraReports.UI.XRLabel
        Me.lblCompPostCode = New DevExpress.XtraReports.UI.XRLabel
        Me.lblCompTel = New DevExpress.XtraReports.UI.XRLabel
        Me.lblCompFax = New DevExpress.XtraReports.UI.XRLabel
        Me.lblCompEmail = New DevExpress.XtraReports.UI.XRLabel
        Me.lblCompVATNum = New DevExpress.XtraReports.UI.XRLabel
        Me.lblAddressCaption = New DevExpress.XtraReports.UI.XRLabel
        Me.lblAddress = New DevExpress.XtraReports.UI.XRLabel
        Me.lblNumberCaption = New DevExpress.XtraReports.UI.XRLabel
        Me.lblNumber = New DevExpress.XtraReports.UI.XRLabel
        Me.lblDateCaption = New DevExpress.XtraReports.UI.XRLabel
        Me.lblDate = New DevExpress.XtraReports.UI.XRLabel
        Me.lblTheirRefCaption = New DevExpress.XtraReports.UI.XRLabel
        Me.lblTheirRef = New DevExpress.XtraReports.UI.XRLabel
        Me.lblTermsCaption = New DevExpress.XtraReports.UI.XRLabel
        Me.lblTerms = New DevExpress.XtraReports.UI.XRLabel
        Me.tblLinesHeader = New DevExpress.XtraReports.UI.XRTable
        Me.rowLinesHeader = New DevExpress.XtraReports.UI.XRTableRow
        Me.celDescriptionCaption = New DevExpress.XtraReports.UI.XRTableCell
        Me.celQuantityCaption = New DevExpress.XtraReports.UI.XRTableCell
        Me.celPriceCaption = New DevExpress.XtraReports.UI.XRTableCell
        Me.celVATRateCaption = New DevExpress.XtraReports.UI.XRTableCell
        Me.celVATCaption = New DevExpress.XtraReports.UI.XRTableCell
        Me.celTotalCaption = New DevExpress.XtraReports.UI.XRTableCell
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand
        Me.lblService = New DevExpress.XtraReports.UI.XRLabel
        Me.lblServiceDesc = New DevExpress.XtraReports.UI.XRLabel
        Me.tblLine = New DevExpress.XtraReports.UI.XRTable
        Me.rowLine = New DevExpress.XtraReports.UI.XRTableRow
        Me.celQuantity = New DevExpress.XtraReports.UI.XRTableCell
        Me.celPrice = New DevExpress.XtraReports.UI.XRTableCell
        Me.celVATRate = New DevExpress.XtraReports.UI.XRTableCell
        Me.celVAT = New DevExpress.XtraReports.UI.XRTableCell
        Me.celTotal = New DevExpress.XtraReports.UI.XRTableCell
        Me.ReportFooter = New DevExpress.XtraReports.UI.ReportFooterBand
        Me.linTotals = New DevExpress.XtraReports.UI.XRLine
        Me.lblSubTotalCaption = New DevExpress.XtraReports.UI.XRLabel
        Me.lblSubTotal = New DevExpress.XtraReports.UI.XRLabel
        Me.lblVATTotalCaption = New DevExpress.XtraReports.UI.XRLabel
        Me.lblVATTotal = New DevExpress.XtraReports.UI.XRLabel
        Me.lblDeliveryCaption = New DevExpress.XtraReports.UI.XRLabel
        Me.lblDelivery = New DevExpress.XtraReports.UI.XRLabel
        Me.lblTotalCaption = New DevExpress.XtraReports.UI.XRLabel
        Me.lblTotal = New DevExpress.XtraReports.UI.XRLabel
        Me.lblComments = New DevExpress.XtraReports.UI.XRLabel
        Me.lblNotesCaption = New DevExpress.XtraReports.UI.XRLabel
        Me.lblNotes = New DevExpress.XtraReports.UI.XRLabel
        Me.lblFooter = New DevExpress.XtraReports.UI.XRLabel
        Me.calcTitle = New DevExpress.XtraReports.UI.CalculatedField
        Me.calcNumberCaption = New DevExpress.XtraReports.UI.CalculatedField
        Me.calcFooter = New DevExpress.XtraReports.UI.CalculatedField
        Me.calcNumber = New DevExpress.XtraReports.UI.CalculatedField
        Me.calcNotes = New DevExpress.XtraReports.UI.CalculatedField
        Me.calcCompTel = New DevExpress.XtraReports.UI.CalculatedField
        Me.calcCompFax = New DevExpress.XtraReports.UI.CalculatedField
        Me.calcTaxCaption = New DevExpress.XtraReports.UI.CalculatedField
        Me.calcVATNumber = New DevExpress.XtraReports.UI.CalculatedField
        CType(Me.tblLinesHeader, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tblLine, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'ReportHeader
        '
        Me.ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.picLogo, Me.lblTitle, Me.lblCompName, Me.lblCompAdd1, Me.lblCompAdd2, Me.lblCompAdd3, Me.lblCompTown, Me.lblCompCounty, Me.lblCompPostCode, Me.lblCompTel, Me.lblCompFax, Me.lblCompEmail, Me.lblCompVATNum, Me.lblAddressCaption, Me.lblAddress, Me.lblNumberCaption, Me.lblNumber, Me.lblDateCaption, Me.lblDate, Me.lblTheirRefCaption, Me.lblTheirRef, Me.lblTermsCaption, Me.lblTerms, Me.tblLinesHeader})
        Me.ReportHeader.HeightF = 321.0!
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
        'lblTitle
        '
        Me.lblTitle.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "qryInvoiceReport.calcTitle")})
        Me.lblTitle.Font = New System.Drawing.Font("Tahoma", 20.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitle.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 100.0!)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblTitle.SizeF = New System.Drawing.SizeF(250.0!, 35.0!)
        Me.lblTitle.Text = "INVOICE"
        Me.lblTitle.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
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
        'lblCompAdd1
        '
        Me.lblCompAdd1.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "qryInvoiceReport.tblSetCompAdd1")})
        Me.lblCompAdd1.CanShrink = True
        Me.lblCompAdd1.LocationFloat = New DevExpress.Utils.PointFloat(427.0!, 25.0!)
        Me.lblCompAdd1.Name = "lblCompAdd1"
        Me.lblCompAdd1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblCompAdd1.SizeF = New System.Drawing.SizeF(300.0!, 16.0!)
        Me.lblCompAdd1.Text = "lblCompAdd1"
        Me.lblCompAdd1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblCompAdd2
        '
        Me.lblCompAdd2.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "qryInvoiceReport.tblSetCompAdd2")})
        Me.lblCompAdd2.CanShrink = True
        Me.lblCompAdd2.LocationFloat = New DevExpress.Utils.PointFloat(427.0!, 41.0!)
        Me.lblCompAdd2.Name = "lblCompAdd2"
        Me.lblCompAdd2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblCompAdd2.SizeF = New System.Drawing.SizeF(300.0!, 16.0!)
        Me.lblCompAdd2.Text = "lblCompAdd2"
        Me.lblCompAdd2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblCompAdd3
        '
        Me.lblCompAdd3.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "qryInvoiceReport.tblSetCompAdd3")})
        Me.lblCompAdd3.CanShrink = True
        Me.lblCompAdd3.LocationFloat = New DevExpress.Utils.PointFloat(427.0!, 57.0!)
        Me.lblCompAdd3.Name = "lblCompAdd3"
        Me.lblCompAdd3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblCompAdd3.SizeF = New System.Drawing.SizeF(300.0!, 16.0!)
        Me.lblCompAdd3.Text = "lblCompAdd3"
        Me.lblCompAdd3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblCompTown
        '
        Me.lblCompTown.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "qryInvoiceReport.tblSetCompTown")})
        Me.lblCompTown.CanShrink = True
        Me.lblCompTown.LocationFloat = New DevExpress.Utils.PointFloat(427.0!, 73.0!)
        Me.lblCompTown.Name = "lblCompTown"
        Me.lblCompTown.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblCompTown.SizeF = New System.Drawing.SizeF(300.0!, 16.0!)
        Me.lblCompTown.Text = "lblCompTown"
        Me.lblCompTown.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblCompCounty
        '
        Me.lblCompCounty.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "qryInvoiceReport.tblSetCompCounty")})
        Me.lblCompCounty.CanShrink = True
        Me.lblCompCounty.LocationFloat = New DevExpress.Utils.PointFloat(427.0!, 89.0!)
        Me.lblCompCounty.Name = "lblCompCounty"
        Me.lblCompCounty.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblCompCounty.SizeF = New System.Drawing.SizeF(300.0!, 16.0!)
        Me.lblCompCounty.Text = "lblCompCounty"
        Me.lblCompCounty.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblCompPostCode
        '
        Me.lblCompPostCode.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "qryInvoiceReport.tblSetCompPostCode")})
        Me.lblCompPostCode.CanShrink = True
        Me.lblCompPostCode.LocationFloat = New DevExpress.Utils.PointFloat(427.0!, 105.0!)
        Me.lblCompPostCode.Name = "lblCompPostCode"
        Me.lblCompPostCode.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblCompPostCode.SizeF = New System.Drawing.SizeF(300.0!, 16.0!)
        Me.lblCompPostCode.Text = "lblCompPostCode"
        Me.lblCompPostCode.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblCompTel
        '
        Me.lblCompTel.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "qryInvoiceReport.calcCompTel")})
        Me.lblCompTel.CanShrink = True
        Me.lblCompTel.LocationFloat = New DevExpress.Utils.PointFloat(427.0!, 125.0!)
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
        Me.lblCompFax.LocationFloat = New DevExpress.Utils.PointFloat(427.0!, 141.0!)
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
        Me.lblCompEmail.LocationFloat = New DevExpress.Utils.PointFloat(427.0!, 157.0!)
        Me.lblCompEmail.Name = "lblCompEmail"
        Me.lblCompEmail.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblCompEmail.SizeF = New System.Drawing.SizeF(300.0!, 16.0!)
        Me.lblCompEmail.Text = "lblCompEmail"
        Me.lblCompEmail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblCompVATNum
        '
        Me.lblCompVATNum.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "qryInvoiceReport.calcVATNumber")})
        Me.lblCompVATNum.CanShrink = True
        Me.lblCompVATNum.LocationFloat = New DevExpress.Utils.PointFloat(427.0!, 173.0!)
        Me.lblCompVATNum.Name = "lblCompVATNum"
        Me.lblCompVATNum.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblCompVATNum.SizeF = New System.Drawing.SizeF(300.0!, 16.0!)
        Me.lblCompVATNum.Text = "lblCompVATNum"
        Me.lblCompVATNum.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblAddressCaption
        '
        Me.lblAddressCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAddressCaption.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 201.0!)
        Me.lblAddressCaption.Name = "lblAddressCaption"
        Me.lblAddressCaption.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblAddressCaption.SizeF = New System.Drawing.SizeF(250.0!, 18.0!)
        Me.lblAddressCaption.Text = "To:"
        Me.lblAddressCaption.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'lblAddress
        '
        Me.lblAddress.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "qryInvoiceReport.invInvoiceAddress")})
        Me.lblAddress.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 219.0!)
        Me.lblAddress.Multiline = True
        Me.lblAddress.Name = "lblAddress"
        Me.lblAddress.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblAddress.SizeF = New System.Drawing.SizeF(250.0!, 18.0!)
        Me.lblAddress.Text = "lblAddress"
        Me.lblAddress.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'lblNumberCaption
        '
        Me.lblNumberCaption.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "qryInvoiceReport.calcNumberCaption")})
        Me.lblNumberCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNumberCaption.LocationFloat = New DevExpress.Utils.PointFloat(467.0!, 201.0!)
        Me.lblNumberCaption.Name = "lblNumberCaption"
        Me.lblNumberCaption.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblNumberCaption.SizeF = New System.Drawing.SizeF(130.0!, 18.0!)
        Me.lblNumberCaption.Text = "Invoice No:"
        Me.lblNumberCaption.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblNumber
        '
        Me.lblNumber.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "qryInvoiceReport.calcNumber")})
        Me.lblNumber.LocationFloat = New DevExpress.Utils.PointFloat(597.0!, 201.0!)
        Me.lblNumber.Name = "lblNumber"
        Me.lblNumber.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblNumber.SizeF = New System.Drawing.SizeF(130.0!, 18.0!)
        Me.lblNumber.Text = "lblNumber"
        Me.lblNumber.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblDateCaption
        '
        Me.lblDateCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDateCaption.LocationFloat = New DevExpress.Utils.PointFloat(467.0!, 219.0!)
        Me.lblDateCaption.Name = "lblDateCaption"
        Me.lblDateCaption.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblDateCaption.SizeF = New System.Drawing.SizeF(130.0!, 18.0!)
        Me.lblDateCaption.Text = "Date:"
        Me.lblDateCaption.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblDate
        '
        Me.lblDate.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "qryInvoiceReport.invInvoiceCreated_dt", "{0:dd/MM/yyyy}")})
        Me.lblDate.LocationFloat = New DevExpress.Utils.PointFloat(597.0!, 219.0!)
        Me.lblDate.Name = "lblDate"
        Me.lblDate.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblDate.SizeF = New System.Drawing.SizeF(130.0!, 18.0!)
        Me.lblDate.Text = "lblDate"
        Me.lblDate.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblTheirRefCaption
        '
        Me.lblTheirRefCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTheirRefCaption.LocationFloat = New DevExpress.Utils.PointFloat(467.0!, 237.0!)
        Me.lblTheirRefCaption.Name = "lblTheirRefCaption"
        Me.lblTheirRefCaption.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblTheirRefCaption.SizeF = New System.Drawing.SizeF(130.0!, 18.0!)
        Me.lblTheirRefCaption.Text = "Your Ref:"
        Me.lblTheirRefCaption.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblTheirRef
        '
        Me.lblTheirRef.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "qryInvoiceReport.invInvoiceTheirRef")})
        Me.lblTheirRef.LocationFloat = New DevExpress.Utils.PointFloat(597.0!, 237.0!)
        Me.lblTheirRef.Name = "lblTheirRef"
        Me.lblTheirRef.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblTheirRef.SizeF = New System.Drawing.SizeF(130.0!, 18.0!)
        Me.lblTheirRef.Text = "lblTheirRef"
        Me.lblTheirRef.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblTermsCaption
        '
        Me.lblTermsCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTermsCaption.LocationFloat = New DevExpress.Utils.PointFloat(467.0!, 255.0!)
        Me.lblTermsCaption.Name = "lblTermsCaption"
        Me.lblTermsCaption.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblTermsCaption.SizeF = New System.Drawing.SizeF(130.0!, 18.0!)
        Me.lblTermsCaption.Text = "Terms:"
        Me.lblTermsCaption.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblTerms
        '
        Me.lblTerms.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "qryInvoiceReport.plPaymentTermsValue")})
        Me.lblTerms.LocationFloat = New DevExpress.Utils.PointFloat(597.0!, 255.0!)
        Me.lblTerms.Name = "lblTerms"
        Me.lblTerms.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblTerms.SizeF = New System.Drawing.SizeF(130.0!, 18.0!)
        Me.lblTerms.Text = "lblTerms"
        Me.lblTerms.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'tblLinesHeader
        '
        Me.tblLinesHeader.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 291.0!)
        Me.tblLinesHeader.Name = "tblLinesHeader"
        Me.tblLinesHeader.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.rowLinesHeader})
        Me.tblLinesHeader.SizeF = New System.Drawing.SizeF(727.0!, 22.0!)
        '
        'rowLinesHeader
        '
        Me.rowLinesHeader.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.celDescriptionCaption, Me.celQuantityCaption, Me.celPriceCaption, Me.celVATRateCaption, Me.celVATCaption, Me.celTotalCaption})
        Me.rowLinesHeader.BackColor = System.Drawing.Color.Gainsboro
        Me.rowLinesHeader.Borders = DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom
        Me.rowLinesHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rowLinesHeader.Name = "rowLinesHeader"
        Me.rowLinesHeader.SizeF = New System.Drawing.SizeF(727.0!, 22.0!)
        '
        'celDescriptionCaption
        '
        Me.celDescriptionCaption.Name = "celDescriptionCaption"
        Me.celDescriptionCaption.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.celDescriptionCaption.SizeF = New System.Drawing.SizeF(327.0!, 22.0!)
        Me.celDescriptionCaption.Text = "Description"
        Me.celDescriptionCaption.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'celQuantityCaption
        '
        Me.celQuantityCaption.Name = "celQuantityCaption"
        Me.celQuantityCaption.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.celQuantityCaption.SizeF = New System.Drawing.SizeF(60.0!, 22.0!)
        Me.celQuantityCaption.Text = "Qty"
        Me.celQuantityCaption.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'celPriceCaption
        '
        Me.celPriceCaption.Name = "celPriceCaption"
        Me.celPriceCaption.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.celPriceCaption.SizeF = New System.Drawing.SizeF(100.0!, 22.0!)
        Me.celPriceCaption.Text = "Price"
        Me.celPriceCaption.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'celVATRateCaption
        '
        Me.celVATRateCaption.Name = "celVATRateCaption"
        Me.celVATRateCaption.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.celVATRateCaption.SizeF = New System.Drawing.SizeF(60.0!, 22.0!)
        Me.celVATRateCaption.Text = "Rate"
        Me.celVATRateCaption.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'celVATCaption
        '
        Me.celVATCaption.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "qryInvoiceReport.tblSetTaxLabel")})
        Me.celVATCaption.Name = "celVATCaption"
        Me.celVATCaption.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.celVATCaption.SizeF = New System.Drawing.SizeF(80.0!, 22.0!)
        Me.celVATCaption.Text = "VAT"
        Me.celVATCaption.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'celTotalCaption
        '
        Me.celTotalCaption.Name = "celTotalCaption"
        Me.celTotalCaption.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.celTotalCaption.SizeF = New System.Drawing.SizeF(100.0!, 22.0!)
        Me.celTotalCaption.Text = "Total"
        Me.celTotalCaption.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblService, Me.lblServiceDesc, Me.tblLine})
        Me.Detail.HeightF = 40.0!
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'lblService
        '
        Me.lblService.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "qryInvoiceReport.plServiceValue")})
        Me.lblService.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblService.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 2.0!)
        Me.lblService.Name = "lblService"
        Me.lblService.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblService.SizeF = New System.Drawing.SizeF(327.0!, 18.0!)
        Me.lblService.Text = "lblService"
        Me.lblService.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'lblServiceDesc
        '
        Me.lblServiceDesc.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "qryInvoiceReport.detDetailsServiceDesc")})
        Me.lblServiceDesc.CanShrink = True
        Me.lblServiceDesc.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 20.0!)
        Me.lblServiceDesc.Multiline = True
        Me.lblServiceDesc.Name = "lblServiceDesc"
        Me.lblServiceDesc.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblServiceDesc.SizeF = New System.Drawing.SizeF(327.0!, 16.0!)
        Me.lblServiceDesc.Text = "lblServiceDesc"
        Me.lblServiceDesc.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'tblLine
        '
        Me.tblLine.LocationFloat = New DevExpress.Utils.PointFloat(327.0!, 2.0!)
        Me.tblLine.Name = "tblLine"
        Me.tblLine.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.rowLine})
        Me.tblLine.SizeF = New System.Drawing.SizeF(400.0!, 18.0!)
        '
        'rowLine
        '
        Me.rowLine.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.celQuantity, Me.celPrice, Me.celVATRate, Me.celVAT, Me.celTotal})
        Me.rowLine.Name = "rowLine"
        Me.rowLine.SizeF = New System.Drawing.SizeF(400.0!, 18.0!)
        '
        'celQuantity
        '
        Me.celQuantity.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "qryInvoiceReport.detDetailsQuantity")})
        Me.celQuantity.Name = "celQuantity"
        Me.celQuantity.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.celQuantity.SizeF = New System.Drawing.SizeF(60.0!, 18.0!)
        Me.celQuantity.Text = "celQuantity"
        Me.celQuantity.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'celPrice
        '
        Me.celPrice.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "qryInvoiceReport.detDetailsServicePrice", "{0:c2}")})
        Me.celPrice.Name = "celPrice"
        Me.celPrice.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.celPrice.SizeF = New System.Drawing.SizeF(100.0!, 18.0!)
        Me.celPrice.Text = "celPrice"
        Me.celPrice.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'celVATRate
        '
        Me.celVATRate.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "qryInvoiceReport.detDetailsVATValue", "{0:0.##}%")})
        Me.celVATRate.Name = "celVATRate"
        Me.celVATRate.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.celVATRate.SizeF = New System.Drawing.SizeF(60.0!, 18.0!)
        Me.celVATRate.Text = "celVATRate"
        Me.celVATRate.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'celVAT
        '
        Me.celVAT.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "qryInvoiceReport.detDetailsVAT", "{0:c2}")})
        Me.celVAT.Name = "celVAT"
        Me.celVAT.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.celVAT.SizeF = New System.Drawing.SizeF(80.0!, 18.0!)
        Me.celVAT.Text = "celVAT"
        Me.celVAT.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'celTotal
        '
        Me.celTotal.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "qryInvoiceReport.detDetailsTotal", "{0:c2}")})
        Me.celTotal.Name = "celTotal"
        Me.celTotal.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.celTotal.SizeF = New System.Drawing.SizeF(100.0!, 18.0!)
        Me.celTotal.Text = "celTotal"
        Me.celTotal.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'ReportFooter
        '
        Me.ReportFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.linTotals, Me.lblSubTotalCaption, Me.lblSubTotal, Me.lblVATTotalCaption, Me.lblVATTotal, Me.lblDeliveryCaption, Me.lblDelivery, Me.lblTotalCaption, Me.lblTotal, Me.lblComments, Me.lblNotesCaption, Me.lblNotes, Me.lblFooter})
        Me.ReportFooter.HeightF = 140.0!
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
        'lblSubTotalCaption
        '
        Me.lblSubTotalCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSubTotalCaption.LocationFloat = New DevExpress.Utils.PointFloat(467.0!, 10.0!)
        Me.lblSubTotalCaption.Name = "lblSubTotalCaption"
        Me.lblSubTotalCaption.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblSubTotalCaption.SizeF = New System.Drawing.SizeF(150.0!, 18.0!)
        Me.lblSubTotalCaption.Text = "Sub Total:"
        Me.lblSubTotalCaption.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblSubTotal
        '
        Me.lblSubTotal.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "qryInvoiceReport.invInvoiceSubTotal", "{0:c2}")})
        Me.lblSubTotal.LocationFloat = New DevExpress.Utils.PointFloat(617.0!, 10.0!)
        Me.lblSubTotal.Name = "lblSubTotal"
        Me.lblSubTotal.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblSubTotal.SizeF = New System.Drawing.SizeF(110.0!, 18.0!)
        Me.lblSubTotal.Text = "lblSubTotal"
        Me.lblSubTotal.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblVATTotalCaption
        '
        Me.lblVATTotalCaption.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "qryInvoiceReport.calcTaxCaption")})
        Me.lblVATTotalCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVATTotalCaption.LocationFloat = New DevExpress.Utils.PointFloat(467.0!, 30.0!)
        Me.lblVATTotalCaption.Name = "lblVATTotalCaption"
        Me.lblVATTotalCaption.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblVATTotalCaption.SizeF = New System.Drawing.SizeF(150.0!, 18.0!)
        Me.lblVATTotalCaption.Text = "VAT:"
        Me.lblVATTotalCaption.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblVATTotal
        '
        Me.lblVATTotal.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "qryInvoiceReport.invVatTotal", "{0:c2}")})
        Me.lblVATTotal.LocationFloat = New DevExpress.Utils.PointFloat(617.0!, 30.0!)
        Me.lblVATTotal.Name = "lblVATTotal"
        Me.lblVATTotal.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblVATTotal.SizeF = New System.Drawing.SizeF(110.0!, 18.0!)
        Me.lblVATTotal.Text = "lblVATTotal"
        Me.lblVATTotal.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblDeliveryCaption
        '
        Me.lblDeliveryCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDeliveryCaption.LocationFloat = New DevExpress.Utils.PointFloat(467.0!, 50.0!)
        Me.lblDeliveryCaption.Name = "lblDeliveryCaption"
        Me.lblDeliveryCaption.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblDeliveryCaption.SizeF = New System.Drawing.SizeF(150.0!, 18.0!)
        Me.lblDeliveryCaption.Text = "Delivery:"
        Me.lblDeliveryCaption.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblDelivery
        '
        Me.lblDelivery.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "qryInvoiceReport.invInvoiceDeliveryCharge", "{0:c2}")})
        Me.lblDelivery.LocationFloat = New DevExpress.Utils.PointFloat(617.0!, 50.0!)
        Me.lblDelivery.Name = "lblDelivery"
        Me.lblDelivery.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblDelivery.SizeF = New System.Drawing.SizeF(110.0!, 18.0!)
        Me.lblDelivery.Text = "lblDelivery"
        Me.lblDelivery.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblTotalCaption
        '
        Me.lblTotalCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotalCaption.LocationFloat = New DevExpress.Utils.PointFloat(467.0!, 70.0!)
        Me.lblTotalCaption.Name = "lblTotalCaption"
        Me.lblTotalCaption.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblTotalCaption.SizeF = New System.Drawing.SizeF(150.0!, 18.0!)
        Me.lblTotalCaption.Text = "Total:"
        Me.lblTotalCaption.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblTotal
        '
        Me.lblTotal.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "qryInvoiceReport.invInvoiceTotal", "{0:c2}")})
        Me.lblTotal.Borders = DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom
        Me.lblTotal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotal.LocationFloat = New DevExpress.Utils.PointFloat(617.0!, 70.0!)
        Me.lblTotal.Name = "lblTotal"
        Me.lblTotal.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblTotal.SizeF = New System.Drawing.SizeF(110.0!, 18.0!)
        Me.lblTotal.Text = "lblTotal"
        Me.lblTotal.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblComments
        '
        Me.lblComments.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "qryInvoiceReport.invInvoiceComments")})
        Me.lblComments.CanShrink = True
        Me.lblComments.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 10.0!)
        Me.lblComments.Multiline = True
        Me.lblComments.Name = "lblComments"
        Me.lblComments.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblComments.SizeF = New System.Drawing.SizeF(400.0!, 18.0!)
        Me.lblComments.Text = "lblComments"
        Me.lblComments.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'lblNotesCaption
        '
        Me.lblNotesCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNotesCaption.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 30.0!)
        Me.lblNotesCaption.Name = "lblNotesCaption"
        Me.lblNotesCaption.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblNotesCaption.SizeF = New System.Drawing.SizeF(400.0!, 18.0!)
        Me.lblNotesCaption.Text = "Notes:"
        Me.lblNotesCaption.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'lblNotes
        '
        Me.lblNotes.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "qryInvoiceReport.calcNotes")})
        Me.lblNotes.CanShrink = True
        Me.lblNotes.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 48.0!)
        Me.lblNotes.Multiline = True
        Me.lblNotes.Name = "lblNotes"
        Me.lblNotes.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblNotes.SizeF = New System.Drawing.SizeF(400.0!, 18.0!)
        Me.lblNotes.Text = "lblNotes"
        Me.lblNotes.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'lblFooter
        '
        Me.lblFooter.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "qryInvoiceReport.calcFooter")})
        Me.lblFooter.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 110.0!)
        Me.lblFooter.Multiline = True
        Me.lblFooter.Name = "lblFooter"
        Me.lblFooter.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblFooter.SizeF = New System.Drawing.SizeF(727.0!, 18.0!)
        Me.lblFooter.Text = "lblFooter"
        Me.lblFooter.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'calcTitle
        '
        Me.calcTitle.DataMember = "qryInvoiceReport"
        Me.calcTitle.Expression = "Iif([invInvoiceTypeID] = 2, 'QUOTE', 'INVOICE')"
        Me.calcTitle.FieldType = DevExpress.XtraReports.UI.FieldType.String
        Me.calcTitle.Name = "calcTitle"
        '
        'calcNumberCaption
        '
        Me.calcNumberCaption.DataMember = "qryInvoiceReport"
        Me.calcNumberCaption.Expression = "Iif([invInvoiceTypeID] = 2, 'Quote No:', 'Invoice No:')"
        Me.calcNumberCaption.FieldType = DevExpress.XtraReports.UI.FieldType.String
        Me.calcNumberCaption.Name = "calcNumberCaption"
        '
        'calcFooter
        '
        Me.calcFooter.DataMember = "qryInvoiceReport"
        Me.calcFooter.Expression = "Iif([invInvoiceTypeID] = 2, [tblSetQuoFooter], [tblSetInvFooter])"
        Me.calcFooter.FieldType = DevExpress.XtraReports.UI.FieldType.String
        Me.calcFooter.Name = "calcFooter"
        '
        'calcNumber
        '
        Me.calcNumber.DataMember = "qryInvoiceReport"
        Me.calcNumber.Expression = "IsNull(Iif([invInvoiceTypeID] = 2, [tblSetQuoPrefix], [tblSetInvPrefix]), '') + [invInvoiceNumber]"
        Me.calcNumber.FieldType = DevExpress.XtraReports.UI.FieldType.String
        Me.calcNumber.Name = "calcNumber"
        '
        'calcNotes
        '
        Me.calcNotes.DataMember = "qryInvoiceReport"
        Me.calcNotes.Expression = "Iif([invInvoiceTypeID] = 2, [tblSetQuoNotes], [tblInvNotes])"
        Me.calcNotes.FieldType = DevExpress.XtraReports.UI.FieldType.String
        Me.calcNotes.Name = "calcNotes"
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
        'calcTaxCaption
        '
        Me.calcTaxCaption.DataMember = "qryInvoiceReport"
        Me.calcTaxCaption.Expression = "IsNull([tblSetTaxLabel], 'VAT') + ':'"
        Me.calcTaxCaption.FieldType = DevExpress.XtraReports.UI.FieldType.String
        Me.calcTaxCaption.Name = "calcTaxCaption"
        '
        'calcVATNumber
        '
        Me.calcVATNumber.DataMember = "qryInvoiceReport"
        Me.calcVATNumber.Expression = "Iif(IsNull([tblSetCompVATNum], '') = '', '', IsNull([tblSetTaxLabel], 'VAT') + ' No: ' + [tblSetCompVATNum])"
        Me.calcVATNumber.FieldType = DevExpress.XtraReports.UI.FieldType.String
        Me.calcVATNumber.Name = "calcVATNumber"
        '
        'repTaxInvoice
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.ReportHeader, Me.Detail, Me.ReportFooter})
        Me.CalculatedFields.AddRange(New DevExpress.XtraReports.UI.CalculatedField() {Me.calcTitle, Me.calcNumberCaption, Me.calcFooter, Me.calcNumber, Me.calcNotes, Me.calcCompTel, Me.calcCompFax, Me.calcTaxCaption, Me.calcVATNumber})
        Me.DataMember = "qryInvoiceReport"
        Me.Margins = New System.Drawing.Printing.Margins(50, 50, 50, 50)
        Me.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Version = "11.2"
        Me.Watermark.Font = New System.Drawing.Font("Verdana", 60.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Watermark.ForeColor = System.Drawing.Color.Red
        Me.Watermark.Text = "EVALUATION COPY"
        Me.Watermark.TextTransparency = 190
        CType(Me.tblLinesHeader, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tblLine, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents ReportHeader As DevExpress.XtraReports.UI.ReportHeaderBand
    Friend WithEvents picLogo As DevExpress.XtraReports.UI.XRPictureBox
    Friend WithEvents lblTitle As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCompName As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCompAdd1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCompAdd2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCompAdd3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCompTown As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCompCounty As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCompPostCode As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCompTel As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCompFax As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCompEmail As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCompVATNum As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblAddressCaption As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblAddress As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblNumberCaption As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblNumber As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblDateCaption As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblDate As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblTheirRefCaption As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblTheirRef As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblTermsCaption As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblTerms As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents tblLinesHeader As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents rowLinesHeader As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents celDescriptionCaption As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents celQuantityCaption As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents celPriceCaption As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents celVATRateCaption As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents celVATCaption As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents celTotalCaption As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents lblService As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblServiceDesc As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents tblLine As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents rowLine As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents celQuantity As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents celPrice As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents celVATRate As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents celVAT As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents celTotal As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents ReportFooter As DevExpress.XtraReports.UI.ReportFooterBand
    Friend WithEvents linTotals As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents lblSubTotalCaption As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblSubTotal As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblVATTotalCaption As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblVATTotal As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblDeliveryCaption As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblDelivery As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblTotalCaption As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblTotal As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblComments As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblNotesCaption As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblNotes As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblFooter As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents calcTitle As DevExpress.XtraReports.UI.CalculatedField
    Friend WithEvents calcNumberCaption As DevExpress.XtraReports.UI.CalculatedField
    Friend WithEvents calcFooter As DevExpress.XtraReports.UI.CalculatedField
    Friend WithEvents calcNumber As DevExpress.XtraReports.UI.CalculatedField
    Friend WithEvents calcNotes As DevExpress.XtraReports.UI.CalculatedField
    Friend WithEvents calcCompTel As DevExpress.XtraReports.UI.CalculatedField
    Friend WithEvents calcCompFax As DevExpress.XtraReports.UI.CalculatedField
    Friend WithEvents calcTaxCaption As DevExpress.XtraReports.UI.CalculatedField
    Friend WithEvents calcVATNumber As DevExpress.XtraReports.UI.CalculatedField
End Class
