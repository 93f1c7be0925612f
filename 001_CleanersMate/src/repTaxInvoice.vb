''' <summary>
''' The invoice or quote printout of a VAT registered business (utils.Check_VAT): repInvoice's layout with
''' the tax rate and tax amount of each line, the tax total and the company's tax number, captioned with the
''' settings' tax label. It carries the evaluation watermark, which the callers clear for licensed copies.
''' </summary>
Public Class repTaxInvoice

    Public Sub New()
        ' This call is required by the Designer.
        InitializeComponent()
    End Sub

    Private Sub lblDelivery_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles lblDeliveryCaption.BeforePrint, lblDelivery.BeforePrint
        ' The invoice's Hide Delivery? leaves the delivery line off.
        e.Cancel = CBool(GetCurrentColumnValue("invPrintDelivery"))
    End Sub

End Class
