<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class repQuoteMaster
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
        Me.lblHeader = New DevExpress.XtraReports.UI.XRLabel
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand
        Me.lblNumberCaption = New DevExpress.XtraReports.UI.XRLabel
        Me.lblNumber = New DevExpress.XtraReports.UI.XRLabel
        Me.lblCreatedCaption = New DevExpress.XtraReports.UI.XRLabel
        Me.lblCreated = New DevExpress.XtraReports.UI.XRLabel
        Me.lblJobCaption = New DevExpress.XtraReports.UI.XRLabel
        Me.lblJob = New DevExpress.XtraReports.UI.XRLabel
        Me.lblAddressCaption = New DevExpress.XtraReports.UI.XRLabel
        Me.lblAddress = New DevExpress.XtraReports.UI.XRLabel
        Me.lblNotesCaption = New DevExpress.XtraReports.UI.XRLabel
        Me.lblNotes = New DevExpress.XtraReports.UI.XRLabel
        Me.ReportFooter = New DevExpress.XtraReports.UI.ReportFooterBand
        Me.CleanersmateDataSet = New CleanersMate.cleanersmateDataSet
        Me.TblQuoteTableAdapter = New CleanersMate.cleanersmateDataSetTableAdapters.tblQuoteTableAdapter
        CType(Me.CleanersmateDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'CleanersmateDataSet
        '
        Me.CleanersmateDataSet.DataSetName = "cleanersmateDataSet"
        Me.CleanersmateDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TblQuoteTableAdapter
        '
        Me.TblQuoteTableAdapter.ClearBeforeFill = True
        '
        'ReportHeader
        '
        Me.ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblHeader})
        Me.ReportHeader.HeightF = 45.0!
        Me.ReportHeader.Name = "ReportHeader"
        Me.ReportHeader.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.ReportHeader.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'lblHeader
        '
        Me.lblHeader.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHeader.ForeColor = System.Drawing.Color.DarkBlue
        Me.lblHeader.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.lblHeader.Name = "lblHeader"
        Me.lblHeader.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblHeader.SizeF = New System.Drawing.SizeF(500.0!, 35.0!)
        Me.lblHeader.Text = "lblHeader"
        Me.lblHeader.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblNumberCaption, Me.lblNumber, Me.lblCreatedCaption, Me.lblCreated, Me.lblJobCaption, Me.lblJob, Me.lblAddressCaption, Me.lblAddress, Me.lblNotesCaption, Me.lblNotes})
        Me.Detail.HeightF = 95.0!
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'lblNumberCaption
        '
        Me.lblNumberCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNumberCaption.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 5.0!)
        Me.lblNumberCaption.Name = "lblNumberCaption"
        Me.lblNumberCaption.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblNumberCaption.SizeF = New System.Drawing.SizeF(100.0!, 18.0!)
        Me.lblNumberCaption.Text = "Quote No:"
        Me.lblNumberCaption.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'lblNumber
        '
        Me.lblNumber.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "tblQuote.quoQuoteNumber")})
        Me.lblNumber.LocationFloat = New DevExpress.Utils.PointFloat(100.0!, 5.0!)
        Me.lblNumber.Name = "lblNumber"
        Me.lblNumber.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblNumber.SizeF = New System.Drawing.SizeF(200.0!, 18.0!)
        Me.lblNumber.Text = "lblNumber"
        Me.lblNumber.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'lblCreatedCaption
        '
        Me.lblCreatedCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCreatedCaption.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 23.0!)
        Me.lblCreatedCaption.Name = "lblCreatedCaption"
        Me.lblCreatedCaption.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblCreatedCaption.SizeF = New System.Drawing.SizeF(100.0!, 18.0!)
        Me.lblCreatedCaption.Text = "Date:"
        Me.lblCreatedCaption.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'lblCreated
        '
        Me.lblCreated.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "tblQuote.quoQuoteCreated_dt", "{0:dd/MM/yyyy}")})
        Me.lblCreated.LocationFloat = New DevExpress.Utils.PointFloat(100.0!, 23.0!)
        Me.lblCreated.Name = "lblCreated"
        Me.lblCreated.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblCreated.SizeF = New System.Drawing.SizeF(200.0!, 18.0!)
        Me.lblCreated.Text = "lblCreated"
        Me.lblCreated.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'lblJobCaption
        '
        Me.lblJobCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblJobCaption.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 41.0!)
        Me.lblJobCaption.Name = "lblJobCaption"
        Me.lblJobCaption.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblJobCaption.SizeF = New System.Drawing.SizeF(100.0!, 18.0!)
        Me.lblJobCaption.Text = "Job Date:"
        Me.lblJobCaption.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'lblJob
        '
        Me.lblJob.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "tblQuote.quoQuoteJob_dt", "{0:dd/MM/yyyy}")})
        Me.lblJob.LocationFloat = New DevExpress.Utils.PointFloat(100.0!, 41.0!)
        Me.lblJob.Name = "lblJob"
        Me.lblJob.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblJob.SizeF = New System.Drawing.SizeF(200.0!, 18.0!)
        Me.lblJob.Text = "lblJob"
        Me.lblJob.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'lblAddressCaption
        '
        Me.lblAddressCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAddressCaption.LocationFloat = New DevExpress.Utils.PointFloat(400.0!, 5.0!)
        Me.lblAddressCaption.Name = "lblAddressCaption"
        Me.lblAddressCaption.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblAddressCaption.SizeF = New System.Drawing.SizeF(100.0!, 18.0!)
        Me.lblAddressCaption.Text = "Address:"
        Me.lblAddressCaption.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'lblAddress
        '
        Me.lblAddress.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "tblQuote.quoQuoteAddress")})
        Me.lblAddress.LocationFloat = New DevExpress.Utils.PointFloat(500.0!, 5.0!)
        Me.lblAddress.Multiline = True
        Me.lblAddress.Name = "lblAddress"
        Me.lblAddress.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblAddress.SizeF = New System.Drawing.SizeF(470.0!, 18.0!)
        Me.lblAddress.Text = "lblAddress"
        Me.lblAddress.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'lblNotesCaption
        '
        Me.lblNotesCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNotesCaption.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 65.0!)
        Me.lblNotesCaption.Name = "lblNotesCaption"
        Me.lblNotesCaption.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblNotesCaption.SizeF = New System.Drawing.SizeF(100.0!, 18.0!)
        Me.lblNotesCaption.Text = "Notes:"
        Me.lblNotesCaption.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'lblNotes
        '
        Me.lblNotes.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "tblQuote.quoQuoteNotes")})
        Me.lblNotes.CanShrink = True
        Me.lblNotes.LocationFloat = New DevExpress.Utils.PointFloat(100.0!, 65.0!)
        Me.lblNotes.Multiline = True
        Me.lblNotes.Name = "lblNotes"
        Me.lblNotes.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblNotes.SizeF = New System.Drawing.SizeF(870.0!, 18.0!)
        Me.lblNotes.Text = "lblNotes"
        Me.lblNotes.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'ReportFooter
        '
        Me.ReportFooter.HeightF = 210.0!
        Me.ReportFooter.Name = "ReportFooter"
        Me.ReportFooter.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.ReportFooter.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'repQuoteMaster
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.ReportHeader, Me.Detail, Me.ReportFooter})
        Me.DataAdapter = Me.TblQuoteTableAdapter
        Me.DataMember = "tblQuote"
        Me.DataSource = Me.CleanersmateDataSet
        Me.Landscape = True
        Me.Margins = New System.Drawing.Printing.Margins(100, 99, 50, 50)
        Me.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Version = "11.2"
        CType(Me.CleanersmateDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents ReportHeader As DevExpress.XtraReports.UI.ReportHeaderBand
    Friend WithEvents lblHeader As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents lblNumberCaption As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblNumber As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCreatedCaption As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCreated As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblJobCaption As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblJob As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblAddressCaption As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblAddress As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblNotesCaption As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblNotes As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents ReportFooter As DevExpress.XtraReports.UI.ReportFooterBand
    Friend WithEvents CleanersmateDataSet As CleanersMate.cleanersmateDataSet
    Friend WithEvents TblQuoteTableAdapter As CleanersMate.cleanersmateDataSetTableAdapters.tblQuoteTableAdapter
End Class
