''' <summary>
''' A client's statement over the invoice rows that frmClientStatement selects: the company's block and
''' logo, the title, one line an invoice with its date, number, services, terms and total, then the total
''' and what is still outstanding (invoices whose payment terms are not paid). The title is the first
''' calculated field, whose expression frmClientStatement sets to the quoted title text.
''' </summary>
Public Class repClientStatement

    Public Sub New()
        ' This call is required by the Designer.
        InitializeComponent()
    End Sub

End Class
