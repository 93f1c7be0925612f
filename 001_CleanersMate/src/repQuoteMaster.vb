''' <summary>
''' The Quote Master printout of one quote: the quote's header, its tblQuote details (FilterString picks
''' the quote by quoQuoteID) and, below them, the quote grid that frmQuoteMaster hands to AddWinControl.
''' </summary>
Public Class repQuoteMaster

    Public Sub New()
        ' This call is required by the Designer.
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Puts a control of a form into the report's footer, at location and size within the band, where it
    ''' prints with the report.
    ''' </summary>
    Public Sub AddWinControl(ByVal control As System.Windows.Forms.Control, ByVal location As Point, ByVal size As Size)
        Dim container As New DevExpress.XtraReports.UI.WinControlContainer
        container.WinControl = control
        container.Location = location
        container.Size = size
        Me.ReportFooter.Controls.Add(container)
    End Sub

End Class
