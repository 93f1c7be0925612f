''' <summary>
''' The invoice or quote printout over the qryInvoiceReport rows of one invoice (one row a line): the
''' company's block and logo from the settings columns, the client's address, the number and dates, one line
''' a service with its quantity, price and total, then the sub-total, delivery, total, the invoice's comments,
''' notes and footer.
''' Quotes (invInvoiceTypeID 2) print as QUOTE with the quote footer. It carries the evaluation watermark,
''' which the callers clear for licensed copies.
''' </summary>
Public Class repInvoice

    Public Sub New()
        ' This call is required by the Designer.
        InitializeComponent()
    End Sub

    Private Sub lblDelivery_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles lblDeliveryCaption.BeforePrint, lblDelivery.BeforePrint
        ' The invoice's Hide Delivery? leaves the delivery line off.
        e.Cancel = CBool(GetCurrentColumnValue("invPrintDelivery"))
    End Sub

End Class
