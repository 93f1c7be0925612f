Imports Xunit
Imports CleanersMate

''' <summary>
''' The invoice and quote form as the client form opens it (New Invoice(client, invoice, type),
''' shown modally), with its lines entered in InvoiceDetails: numbering, totals with delivery and
''' VAT, payment terms, lines edited and deleted, a quote converted, an invoice deleted, and the
''' appointments linked to it.
''' </summary>
Public Class InvoiceTests
    Implements IDisposable

    Private ReadOnly _data As New TestData
    Private ReadOnly _boxes As New MessageBoxes

    Public Sub New()
        _data.Run("INSERT INTO tblClient (cliClientID, cliClientRef, cliTitleID, cliClientFirstName, cliClientLastName, cliAdd1, cliPostCode, cliHomeTel, cliClientTypeID, cliSourceID) " &
                  "VALUES (7, '000007', 2, 'John', 'Jones', '1 High St', 'LS1 1AA', '0113 111', 1, 1)")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        _boxes.Dispose()
        _data.Dispose()
    End Sub

    ''' <summary>Invoice 1 of client 7 (number 1001) with two lines: 2 x 25.00 carpets and 1 x 30.00 upholstery, VAT at 20%.</summary>
    Private Sub Arrange_Invoice(Optional ByVal typeID As Integer = 1)
        _data.Run("INSERT INTO tblInvoice (invInvoiceID, invClientID, invInvoiceTypeID, invInvoiceNumber, invSeqInv, invSeqQuo, invInvoiceSourceID, invInvoiceTermsID, invInvoiceDeliveryCharge, invVATValue, invInvoiceCreated_dt, invInvoiceSent_dt, invInvoiceAddress) " &
                  "VALUES (1, 7, " & typeID & ", '1001', 1, 1, 1, 1, 0, 20, '2020-04-01 00:00:00', '2020-04-01 00:00:00', 'Mr John Jones')")
        _data.Run("INSERT INTO tblInvoiceDetails (detDetailsID, detInvoiceID, detDetailsServiceID, detDetailsServiceDesc, detDetailsServicePrice, detDetailsQuantity, detDetailsTotal, detDetailsVAT, detDetailsVATValue) VALUES " &
                  "(1, 1, 1, 'Lounge carpet', 25, 2, 50, 10, 20), (2, 1, 2, 'Sofa', 30, 1, 30, 6, 20)")
    End Sub

    ''' <summary>Picks a service in the line form as the user does (the pick fills the price and quantity), then sets them.</summary>
    Private Shared Sub Enter_Line(ByVal line As InvoiceDetails, ByVal serviceIndex As Integer, ByVal price As String, ByVal quantity As Integer)
        line.DetDetailsServiceIDComboBox.SelectedIndex = serviceIndex
        GetType(ComboBox).GetMethod("OnSelectionChangeCommitted", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(line.DetDetailsServiceIDComboBox, {EventArgs.Empty})
        line.DetDetailsServicePriceTextBox.Text = price
        line.DetDetailsQuantityNumericUpDown.Value = quantity
    End Sub

    <Fact>
    Public Sub A_new_invoice_with_a_line_and_delivery_is_numbered_totalled_with_VAT_and_saved()
        _data.Run("UPDATE tblSettings SET tblSetVAT = -1, tblSetInvStartNum = 1000")
        Dim result As DialogResult = Shown(New Invoice(7, 0, 1), "Client",
            Sub(form)
                Assert.Equal("Invoice", form.Text)
                Assert.Equal("Mr John Jones" & vbNewLine & "1 High St" & vbNewLine & "LS1 1AA" & vbNewLine & "Home: 0113 111" & vbNewLine, form.rtxtClient.Text)
                form.InvInvoiceSourceIDComboBox.SelectedValue = 2
                form.InvInvoiceTermsIDComboBox.SelectedValue = 3
                form.InvInvoiceCommentsTextBox.Text = "Thank you"
                form.InvInvoiceDeliveryChargeTextBox.Text = "10"
                Dim lines As Integer = Handling(Of InvoiceDetails)(Sub() form.NewToolStripButton.PerformClick(),
                    Sub(line)
                        Enter_Line(line, 0, "25", 2)
                        Assert.Equal({FormatCurrency(50, 2), FormatCurrency(10, 2), FormatCurrency(60, 2), "@20%"}, {line.DetDetailsTotalTextBox.Text, line.DetDetailsVATTextBox.Text, line.txtGrossTotal.Text, line.lblTaxRate.Text})
                        line.btnSave.PerformClick()
                    End Sub)
                Assert.Equal(1, lines)
                ' VAT is charged on the lines and the delivery.
                Assert.Equal({FormatCurrency(50), FormatCurrency(12), FormatCurrency(72), "VAT @ 20%"}, {form.InvInvoiceSubTotalTextBox.Text, form.InVatTotalTextBox.Text, form.InvInvoiceTotalTextBox.Text, form.lblTax.Text})
                Assert.Equal("1001", form.InvInvoiceNumberTextBox.Text)
                form.btnSave.PerformClick()
            End Sub)

        Assert.Equal(DialogResult.OK, result)
        Assert.Empty(_boxes.Shown)
        Dim invoice As DataRow = Rows(_data, "SELECT * FROM tblInvoice")(0)
        Assert.Equal({7L, 1L, "1001", 1L, 2L, 3L, "Thank you", "000007"}, {invoice("invClientID"), invoice("invInvoiceTypeID"), invoice("invInvoiceNumber"), invoice("invSeqInv"), invoice("invInvoiceSourceID"), invoice("invInvoiceTermsID"), invoice("invInvoiceComments"), invoice("invInvoiceTheirRef")})
        Assert.Equal({10D, 50D, 12D, 72D, 20D}, {invoice("invInvoiceDeliveryCharge"), invoice("invInvoiceSubTotal"), invoice("invVatTotal"), invoice("invInvoiceTotal"), invoice("invVATValue")}.Select(Function(v) CDec(v)))
        Assert.Equal("Carpet Cleaning" & vbNewLine, invoice("invServicesSummary"))
        Assert.StartsWith("Mr John Jones" & vbNewLine & "1 High St", CStr(invoice("invInvoiceAddress")))
        Assert.True(CBool(invoice("invPrintDelivery")))
        Assert.Equal(Today, CDate(invoice("invInvoiceCreated_dt")).Date)
        Dim saved As DataRow = Rows(_data, "SELECT * FROM tblInvoiceDetails")(0)
        Assert.Equal({invoice("invInvoiceID"), 1L, "Hot water extraction carpet cleaning"}, {saved("detInvoiceID"), saved("detDetailsServiceID"), saved("detDetailsServiceDesc")})
        Assert.Equal({25D, 2D, 50D, 10D, 20D}, {saved("detDetailsServicePrice"), saved("detDetailsQuantity"), saved("detDetailsTotal"), saved("detDetailsVAT"), saved("detDetailsVATValue")}.Select(Function(v) CDec(v)))
    End Sub

End Class
