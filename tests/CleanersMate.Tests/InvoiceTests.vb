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

    ''' <summary>
    ''' Drives the invoice and quote form the way a user would, then checks both what the form shows
    ''' and what ends up in the tables. Each test seeds its own rows through _data: client 7 in the
    ''' constructor, and an invoice or quote from Arrange_Invoice. It then opens the form through
    ''' Shown with the name of its owning window, acts inside the callback, and reads the rows back
    ''' once the form has closed. Child windows such as the line form, the calendar, the pickers and
    ''' the print preview are driven through Handling, whose result the tests compare with the
    ''' number of windows expected. Message boxes end up in _boxes, so the tests can assert on their
    ''' order and wording.
    ''' </summary>
    Private ReadOnly _data As New TestData
    ''' <summary>
    ''' _boxes.Shown lists the message boxes the code raised as "caption: text" strings, in the
    ''' order they came up; an empty list means none was raised.
    ''' </summary>
    Private ReadOnly _boxes As New MessageBoxes

    Public Sub New()
        ' Client 7 has a title, both names, an address line, a post code and a home phone, so the
        ' address block and the appointment subjects have every part to show; title ID 2 comes out
        ' as "Mr" in the asserts.
        _data.Run("INSERT INTO tblClient (cliClientID, cliClientRef, cliTitleID, cliClientFirstName, cliClientLastName, cliAdd1, cliPostCode, cliHomeTel, cliClientTypeID, cliSourceID) " &
                  "VALUES (7, '000007', 2, 'John', 'Jones', '1 High St', 'LS1 1AA', '0113 111', 1, 1)")
        ' With these start numbers, every number asserted below is the start plus the stored
        ' sequence: invoice 1000 + 1 = 1001, the next invoice 1000 + 2 = 1002, and quote 500 + 2 =
        ' 502.
        _data.Run("UPDATE tblSettings SET tblSetInvStartNum = 1000, tblSetQuoStartNum = 500")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        _boxes.Dispose()
        _data.Dispose()
    End Sub

    ''' <summary>Invoice 1001 (or quote 501), ID 1, of client 7 with two lines, 2 x 25.00 carpets and 1 x 30.00 upholstery, and VAT at 20%: 96.00.</summary>
    Private Sub Arrange_Invoice(Optional ByVal typeID As Integer = 1)
        ' The If picks which sequence column is filled: an invoice gets number '1001' with
        ' invSeqInv 1, a quote gets '501' with invSeqQuo 1, and the other column stays NULL. The
        ' stored totals match the two lines: 50 + 30 = 80, 20% of 80 = 16, and 80 + 16 = 96, with
        ' no delivery charge.
        _data.Run("INSERT INTO tblInvoice (invInvoiceID, invClientID, invInvoiceTypeID, invInvoiceNumber, invSeqInv, invSeqQuo, invInvoiceSourceID, invInvoiceTermsID, invInvoiceDeliveryCharge, invVATValue, invInvoiceSubTotal, invVatTotal, invInvoiceTotal, invInvoiceCreated_dt, invInvoiceSent_dt, invInvoiceAddress) " &
                  "VALUES (1, 7, " & typeID & If(typeID = 1, ", '1001', 1, NULL", ", '501', NULL, 1") & ", 1, 1, 0, 20, 80, 16, 96, '2020-04-01 00:00:00', '2020-04-01 00:00:00', 'Mr John Jones')")
        ' Each line's VAT is 20% of its total (50 gives 10, 30 gives 6), and service IDs 1 and 2
        ' show in the grid as Carpet Cleaning and Upholstery Cleaning.
        _data.Run("INSERT INTO tblInvoiceDetails (detDetailsID, detInvoiceID, detDetailsServiceID, detDetailsServiceDesc, detDetailsServicePrice, detDetailsQuantity, detDetailsTotal, detDetailsVAT, detDetailsVATValue) VALUES " &
                  "(1, 1, 1, 'Lounge carpet', 25, 2, 50, 10, 20), (2, 1, 2, 'Sofa', 30, 1, 30, 6, 20)")
    End Sub

    ''' <summary>The invoice of Arrange_Invoice as invoice 2, after another client's invoice 1: Mono's list begins its edit on that one.</summary>
    Private Sub Arrange_Invoice_After_Another()
        Arrange_Invoice()
        ' The invoice and its lines are renumbered to 2 before the bare invoice 1 of client 8 is
        ' added, so the IDs stay unique and the invoice under test is not the table's first row.
        _data.Run("UPDATE tblInvoice SET invInvoiceID = 2; UPDATE tblInvoiceDetails SET detInvoiceID = 2; INSERT INTO tblInvoice (invInvoiceID, invClientID, invInvoiceTypeID) VALUES (1, 8, 1)")
    End Sub

    ''' <summary>Picks a service in the line form as the user does (the pick fills the price and quantity), then sets them.</summary>
    Private Shared Sub Enter_Line(ByVal line As InvoiceDetails, ByVal serviceIndex As Integer, ByVal price As String, ByVal quantity As Integer)
        line.DetDetailsServiceIDComboBox.SelectedIndex = serviceIndex
        ' Setting SelectedIndex from code does not raise SelectionChangeCommitted, so the
        ' protected OnSelectionChangeCommitted is invoked through reflection to run the handler
        ' that a user's pick would run.
        GetType(ComboBox).GetMethod("OnSelectionChangeCommitted", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(line.DetDetailsServiceIDComboBox, {EventArgs.Empty})
        ' The price and quantity are set only after the pick, because the pick fills both from the
        ' chosen service and would overwrite any values typed before it.
        line.DetDetailsServicePriceTextBox.Text = price
        line.DetDetailsQuantityNumericUpDown.Value = quantity
    End Sub

    <Fact>
    Public Sub A_new_invoice_with_a_line_and_delivery_is_numbered_totalled_with_VAT_and_saved()
        ' Tests that set tblSetVAT to -1 expect VAT to be charged; tests that leave it alone
        ' expect a VAT total of 0.
        _data.Run("UPDATE tblSettings SET tblSetVAT = -1")
        ' Another client's invoice, whose line is not this one's.
        _data.Run("INSERT INTO tblClient (cliClientID, cliClientLastName) VALUES (8, 'Adams')")
        ' Client 8's invoice already holds invoice sequence 1, so the new invoice for client 7
        ' becomes 1000 + 2 = 1002: the sequence is counted across all clients.
        _data.Run("INSERT INTO tblInvoice (invInvoiceID, invClientID, invInvoiceTypeID, invSeqInv) VALUES (5, 8, 1, 1)")
        ' This 10.00 line belongs to invoice 5 and must stay out of the new invoice's grid and
        ' totals, which is why the subtotal below is 50 and not 60.
        _data.Run("INSERT INTO tblInvoiceDetails (detInvoiceID, detDetailsServiceID, detDetailsTotal) VALUES (5, 3, 10)")
        ' ID 0 opens a blank record for client 7, and type 1 makes it an invoice rather than a
        ' quote.
        Dim result As DialogResult = Shown(New Invoice(7, 0, 1), "Client",
            Sub(form)
                Assert.Equal("Invoice", form.Text)
                ' The address block holds the title and names, each address line, the post code
                ' and "Home: " with the phone number, each followed by a new line.
                Assert.Equal("Mr John Jones" & vbNewLine & "1 High St" & vbNewLine & "LS1 1AA" & vbNewLine & "Home: 0113 111" & vbNewLine, form.rtxtClient.Text)
                form.InvInvoiceSourceIDComboBox.SelectedValue = 2
                form.InvInvoiceTermsIDComboBox.SelectedValue = 3
                form.InvInvoiceCommentsTextBox.Text = "Thank you"
                form.InvInvoiceDeliveryChargeTextBox.Text = "10"
                ' New opens the line form, which is filled in and saved inside this callback; one
                ' line form is expected.
                Dim lines As Integer = Handling(Of InvoiceDetails)(Sub() form.NewToolStripButton.PerformClick(),
                    Sub(line)
                        Enter_Line(line, 0, "25", 2)
                        ' 25 × 2 = 50, VAT is 20% of 50 = 10, and the gross is 50 + 10 = 60; the
                        ' line form shows the rate as "@20%".
                        Assert.Equal({FormatCurrency(50, 2), FormatCurrency(10, 2), FormatCurrency(60, 2), "@20%"}, {line.DetDetailsTotalTextBox.Text, line.DetDetailsVATTextBox.Text, line.txtGrossTotal.Text, line.lblTaxRate.Text})
                        line.btnSave.PerformClick()
                    End Sub)
                Assert.Equal(1, lines)
                Assert.Equal({"Carpet Cleaning"}, form.TblInvoiceDetailsDataGridView.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells("detDetailsServiceID").FormattedValue))
                ' VAT is charged on the lines and the delivery.
                Assert.Equal({FormatCurrency(50), FormatCurrency(12), FormatCurrency(72), "VAT @ 20%"}, {form.InvInvoiceSubTotalTextBox.Text, form.InVatTotalTextBox.Text, form.InvInvoiceTotalTextBox.Text, form.lblTax.Text})
                ' The number is already on screen before the save, worked out from sequence 2.
                Assert.Equal("1002", form.InvInvoiceNumberTextBox.Text)
                form.btnSave.PerformClick()
            End Sub)

        Assert.Equal(DialogResult.OK, result)
        Assert.Empty(_boxes.Shown)
        Dim invoice As DataRow = Rows(_data, "SELECT * FROM tblInvoice WHERE invClientID = 7")(0)
        ' invInvoiceTheirRef is filled from the client's reference '000007', and invSeqInv stores
        ' the 2 that produced 1002.
        Assert.Equal({7L, 1L, "1002", 2L, 2L, 3L, "Thank you", "000007"}, {invoice("invClientID"), invoice("invInvoiceTypeID"), invoice("invInvoiceNumber"), invoice("invSeqInv"), invoice("invInvoiceSourceID"), invoice("invInvoiceTermsID"), invoice("invInvoiceComments"), invoice("invInvoiceTheirRef")})
        ' A delivery charge of 10 and a subtotal of 50 give VAT of 20% × 60 = 12 and a total of 50
        ' + 10 + 12 = 72; the rate of 20 is stored alongside.
        Assert.Equal({10D, 50D, 12D, 72D, 20D}, {invoice("invInvoiceDeliveryCharge"), invoice("invInvoiceSubTotal"), invoice("invVatTotal"), invoice("invInvoiceTotal"), invoice("invVATValue")}.Select(Function(v) CDec(v)))
        ' The summary holds each line's service name, each followed by a new line.
        Assert.Equal("Carpet Cleaning" & vbNewLine, invoice("invServicesSummary"))
        Assert.StartsWith("Mr John Jones" & vbNewLine & "1 High St", CStr(invoice("invInvoiceAddress")))
        ' Nothing in the test ticks the print-delivery box, yet the test expects it set once a
        ' delivery charge has been entered.
        Assert.True(CBool(invoice("invPrintDelivery")))
        Assert.Equal(Today, CDate(invoice("invInvoiceCreated_dt")).Date)
        ' Client 8's line (detInvoiceID 5) is left out so that the only row returned is the line
        ' just saved.
        Dim saved As DataRow = Rows(_data, "SELECT * FROM tblInvoiceDetails WHERE detInvoiceID <> 5")(0)
        ' The description comes from the picked service (index 0, ID 1), not from anything typed
        ' into the form.
        Assert.Equal({invoice("invInvoiceID"), 1L, "Hot water extraction carpet cleaning"}, {saved("detInvoiceID"), saved("detDetailsServiceID"), saved("detDetailsServiceDesc")})
        Assert.Equal({25D, 2D, 50D, 10D, 20D}, {saved("detDetailsServicePrice"), saved("detDetailsQuantity"), saved("detDetailsTotal"), saved("detDetailsVAT"), saved("detDetailsVATValue")}.Select(Function(v) CDec(v)))
    End Sub

    <Fact>
    Public Sub A_quote_is_numbered_in_its_own_sequence_and_without_VAT_charges_none()
        ' The arranged quote already holds quote sequence 1, so the new quote should become 500 +
        ' 2 = 502.
        Arrange_Invoice(2)
        Shown(New Invoice(7, 0, 2), "Client",
            Sub(form)
                ' For type 2 the caption and the number label both read as a quote, and the
                ' Convert button is visible.
                Assert.Equal({"Quote", "Quote Num:"}, {form.Text, form.InvInvoiceIDLabel.Text})
                Assert.True(form.stpbtnConvert.Visible)
                form.InvInvoiceSourceIDComboBox.SelectedValue = 1
                form.InvInvoiceTermsIDComboBox.SelectedValue = 1
                Handling(Of InvoiceDetails)(Sub() form.NewToolStripButton.PerformClick(),
                    Sub(line)
                        Enter_Line(line, 1, "40", 1)
                        line.btnSave.PerformClick()
                    End Sub)
                ' No VAT setting here, so a single line of 40 × 1 leaves the VAT at 0 and the
                ' total at 40.
                Assert.Equal({FormatCurrency(40), FormatCurrency(0), FormatCurrency(40)}, {form.InvInvoiceSubTotalTextBox.Text, form.InVatTotalTextBox.Text, form.InvInvoiceTotalTextBox.Text})
                form.btnSave.PerformClick()
            End Sub)

        ' The arranged quote, ID 1, is left out so that the row returned is the new quote.
        Dim quote As DataRow = Rows(_data, "SELECT * FROM tblInvoice WHERE invInvoiceID <> 1")(0)
        Assert.Equal({2L, "502", 2L}, {quote("invInvoiceTypeID"), quote("invInvoiceNumber"), quote("invSeqQuo")})
        Assert.Equal({40D, 0D, 40D}, {quote("invInvoiceSubTotal"), quote("invVatTotal"), quote("invInvoiceTotal")}.Select(Function(v) CDec(v)))
        ' The line itself is also saved with VAT 0, not only the quote's totals.
        Assert.Equal(0D, CDec(Rows(_data, "SELECT detDetailsVAT FROM tblInvoiceDetails WHERE detInvoiceID = " & quote("invInvoiceID").ToString())(0)(0)))
    End Sub

    <Fact>
    Public Sub An_invoice_without_a_source_or_terms_is_not_saved()
        Shown(New Invoice(7, 0, 1), "Client",
            Sub(form)
                ' The first save lacks both fields and reports the missing source. The second has
                ' a source and reports the missing terms, so the checks come one at a time, source
                ' first.
                form.btnSave.PerformClick()
                form.InvInvoiceSourceIDComboBox.SelectedValue = 1
                form.btnSave.PerformClick()
                ' A refused save keeps the form open, and after Cancel nothing at all is written
                ' to tblInvoice.
                Assert.True(form.Visible)
                form.btnCancel.PerformClick()
            End Sub)

        Assert.Equal({"Required Field: Please Select a Source", "Required Field: Please Select Terms"}, _boxes.Shown)
        Assert.Empty(Rows(_data, "SELECT * FROM tblInvoice"))
    End Sub

    <Fact>
    Public Sub Paid_terms_date_the_invoice_paid()
        Arrange_Invoice()
        Shown(New Invoice(7, 1, 1), "Client",
            Sub(form)
                ' The arranged invoice starts with no paid date.
                Assert.Null(form.InvInvoicePaid_dtNullDateTimePicker.Value)
                ' Choosing terms 5 stamps today's date as the paid date when the invoice is saved.
                form.InvInvoiceTermsIDComboBox.SelectedValue = 5
                form.btnSave.PerformClick()
            End Sub)

        Dim invoice As DataRow = Rows(_data, "SELECT * FROM tblInvoice")(0)
        Assert.Equal(5L, invoice("invInvoiceTermsID"))
        Assert.Equal(Today, CDate(invoice("invInvoicePaid_dt")).Date)
    End Sub

    <Fact>
    Public Sub A_line_edited_from_the_invoice_changes_its_totals()
        _data.Run("UPDATE tblSettings SET tblSetVAT = -1")
        Arrange_Invoice()
        Shown(New Invoice(7, 1, 1), "Client",
            Sub(form)
                ' The rows follow the arranged lines, so row 1 is the Sofa line.
                Assert.Equal({"Carpet Cleaning", "Upholstery Cleaning"}, form.TblInvoiceDetailsDataGridView.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells("detDetailsServiceID").FormattedValue))
                form.TblInvoiceDetailsDataGridView.CurrentCell = form.TblInvoiceDetailsDataGridView.Rows(1).Cells(1)
                Handling(Of InvoiceDetails)(Sub() form.OpenToolStripButton.PerformClick(),
                    Sub(line)
                        Assert.Equal("Sofa", line.DetDetailsServiceDescTextBox.Text)
                        line.DetDetailsQuantityNumericUpDown.Value = 3
                        line.btnSave.PerformClick()
                    End Sub)
                ' The subtotal is recounted as 50 + 90 = 140, the VAT as 10 + 18 = 28, and the
                ' total as 140 + 28 = 168.
                Assert.Equal({FormatCurrency(140), FormatCurrency(28), FormatCurrency(168)}, {form.InvInvoiceSubTotalTextBox.Text, form.InVatTotalTextBox.Text, form.InvInvoiceTotalTextBox.Text})
                form.btnSave.PerformClick()
            End Sub)

        ' The edited line's quantity, total and VAT are all stored from the line form.
        Assert.Equal({3D, 90D, 18D}, Rows(_data, "SELECT detDetailsQuantity, detDetailsTotal, detDetailsVAT FROM tblInvoiceDetails WHERE detDetailsID = 2")(0).ItemArray.Select(Function(v) CDec(v)))
        Assert.Equal(168D, CDec(Rows(_data, "SELECT invInvoiceTotal FROM tblInvoice")(0)(0)))
    End Sub

    <Fact>
    Public Sub Deleting_the_lines_of_an_invoice_recounts_it_and_empties_its_summary()
        Arrange_Invoice()
        Shown(New Invoice(7, 1, 1), "Client",
            Sub(form)
                ' The Sofa row (row 1) is deleted first and then the carpet row (row 0); each
                ' delete raises a confirmation box.
                For Each row As Integer In {1, 0}
                    form.TblInvoiceDetailsDataGridView.CurrentCell = form.TblInvoiceDetailsDataGridView.Rows(row).Cells(1)
                    form.DeleteToolStripButton.PerformClick()
                    ' After the first delete the subtotal is recounted from the one remaining
                    ' 50.00 line.
                    If row = 1 Then Assert.Equal(FormatCurrency(50), form.InvInvoiceSubTotalTextBox.Text)
                Next
                ' Cancel does not bring the lines back, because each delete already reached the
                ' table on its own.
                form.btnCancel.PerformClick()
            End Sub)

        Assert.Equal(2, _boxes.Shown.Count)
        Assert.All(_boxes.Shown, Sub(box) Assert.Equal("Delete Service?: Are you sure you want to delete the selected service?", box))
        Assert.Empty(Rows(_data, "SELECT * FROM tblInvoiceDetails"))
        ' With no lines left, the summary is stored as a single space and the total as 0.
        Assert.Equal({" ", 0D}, Rows(_data, "SELECT invServicesSummary, invInvoiceTotal FROM tblInvoice")(0).ItemArray.Select(Function(v, i) If(i = 0, v, CDec(v))))
    End Sub

    <Fact>
    Public Sub What_is_typed_and_ticked_in_an_invoice_is_saved_from_its_navigator()
        ' The form is opened from the main window on invoice ID 2, the second row of the table.
        Arrange_Invoice_After_Another()
        Shown(New Invoice(7, 2, 1), "Main",
            Sub(form)
                form.InvPrintDeliveryCheckBox.Checked = True
                ' Focus is in the box while its text changes, as when typing, and the navigator's
                ' Save is then clicked without leaving the box.
                form.InvInvoiceOurRefTextBox.Focus()
                form.InvInvoiceOurRefTextBox.Text = "NAVREF"
                Click(form.TblInvoiceBindingNavigatorSaveItem)
                ' The typed text is still in the box after the save.
                Assert.Equal("NAVREF", form.InvInvoiceOurRefTextBox.Text)
                form.btnCancel.PerformClick()
            End Sub)

        Dim invoice As DataRow = Rows(_data, "SELECT invInvoiceOurRef, invPrintDelivery FROM tblInvoice WHERE invInvoiceID = 2")(0)
        ' Both the reference and the tick reach the table, even though the form is cancelled
        ' afterwards.
        Assert.Equal({"NAVREF", True}, {invoice(0), CBool(invoice(1))})
    End Sub

    <Fact>
    Public Sub A_changed_delivery_charge_is_saved_with_the_totals_shown()
        Arrange_Invoice_After_Another()
        Shown(New Invoice(7, 2, 1), "Main",
            Sub(form)
                form.InvInvoiceDeliveryChargeTextBox.Focus()
                ' A delivery charge of 6 with no VAT setting gives a total of 80 + 6 = 86 and VAT
                ' of 0.
                form.InvInvoiceDeliveryChargeTextBox.Text = "6"
                ' Focus leaves the delivery box before the totals are read.
                form.InvPrintDeliveryCheckBox.Focus()
                form.InvPrintDeliveryCheckBox.Checked = True
                Assert.Equal({FormatCurrency(0), FormatCurrency(86)}, {form.InVatTotalTextBox.Text, form.InvInvoiceTotalTextBox.Text})
                form.btnSave.Focus()
                form.btnSave.PerformClick()
            End Sub)

        ' invVATValue, stored as 20 by the arrangement, is saved as 0 along with a VAT total of 0.
        Assert.Equal({6D, 80D, 0D, 0D, 86D}, Rows(_data, "SELECT invInvoiceDeliveryCharge, invInvoiceSubTotal, invVATValue, invVatTotal, invInvoiceTotal FROM tblInvoice WHERE invInvoiceID = 2")(0).ItemArray.Select(Function(v) CDec(v)))
    End Sub

    <Fact>
    Public Sub A_delivery_charge_typed_into_the_emptied_box_is_counted_and_saved()
        _data.Run("UPDATE tblSettings SET tblSetVAT = -1")
        Arrange_Invoice()
        ' The stored delivery charge of 10 is what the form has to fall back on while the box is
        ' empty.
        _data.Run("UPDATE tblInvoice SET invInvoiceDeliveryCharge = 10")
        Shown(New Invoice(7, 1, 1), "Client",
            Sub(form)
                form.InvInvoiceDeliveryChargeTextBox.Focus()
                form.InvInvoiceDeliveryChargeTextBox.Text = ""
                ' 5 is typed: KeyPress comes before the key reaches the emptied box, which counts the invoice's 10.00 meanwhile.
                GetType(Control).GetMethod("OnKeyPress", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(form.InvInvoiceDeliveryChargeTextBox, {New KeyPressEventArgs("5"c)})
                ' 108 = 80 + 10 + 20% × 90: while the box is empty, the stored 10.00 is still
                ' counted.
                Assert.Equal(FormatCurrency(108), form.InvInvoiceTotalTextBox.Text)
                ' Once 5 is in the box and focus leaves it, the totals become 80 + 5 = 85, VAT 17,
                ' total 102.
                form.InvInvoiceDeliveryChargeTextBox.Text = "5"
                form.btnSave.Focus()
                Assert.Equal(FormatCurrency(102), form.InvInvoiceTotalTextBox.Text)
                form.btnSave.PerformClick()
            End Sub)

        Assert.Equal({5D, 80D, 17D, 102D}, Rows(_data, "SELECT invInvoiceDeliveryCharge, invInvoiceSubTotal, invVatTotal, invInvoiceTotal FROM tblInvoice")(0).ItemArray.Select(Function(v) CDec(v)))
    End Sub

    <Fact>
    Public Sub A_delivery_charge_typed_then_printed_from_the_toolbar_is_printed_and_saved_with_its_VAT()
        _data.Run("UPDATE tblSettings SET tblSetVAT = -1")
        Arrange_Invoice()
        ' Holds the text of every preview page so it can be checked after the form has closed.
        Dim printed As String = ""
        Shown(New Invoice(7, 1, 1), "Client",
            Sub(form)
                form.InvInvoiceDeliveryChargeTextBox.Focus()
                ' Print is clicked while focus is still in the delivery box.
                form.InvInvoiceDeliveryChargeTextBox.Text = "30"
                ' The toolbar's Print takes no focus; the preview over the form then takes it from the box.
                Handling(Of DevExpress.XtraPrinting.Preview.PrintPreviewFormEx)(Sub() Click(form.stpbtnPrint),
                    Sub(preview)
                        ' The text of all pages is joined, so the total is found on whichever page
                        ' it falls.
                        printed = String.Join(" ", preview.PrintingSystem.Pages.Select(Function(p) p.Text))
                        preview.Close()
                    End Sub)
                form.btnSave.Focus()
                form.btnSave.PerformClick()
            End Sub)

        ' 80 + 30 = 110, VAT 22, total 132: the preview already used the typed delivery charge,
        ' and the same figures are saved.
        Assert.Contains(FormatCurrency(132), printed)
        Assert.Equal({30D, 20D, 22D, 132D}, Rows(_data, "SELECT invInvoiceDeliveryCharge, invVATValue, invVatTotal, invInvoiceTotal FROM tblInvoice")(0).ItemArray.Select(Function(v) CDec(v)))
    End Sub

    <Fact>
    Public Sub Another_invoice_added_from_the_navigator_is_saved_with_the_clients_address_and_the_first_keeps_its_changes()
        Arrange_Invoice()
        Shown(New Invoice(7, 1, 1), "Client",
            Sub(form)
                ' The navigator counts one invoice before another is added.
                Assert.Equal("of 1 Invoices", form.BindingNavigatorCountItem.Text)
                form.InvInvoiceCommentsTextBox.Text = "Paid by card"
                ' The comment on the first record is left unsaved when Add New moves to a blank
                ' record.
                Click(form.BindingNavigatorAddNewItem)
                ' The new record has no number until it is saved, keeps client 7, and shows no
                ' lines.
                Assert.Equal({"", "7", "0"}, {form.InvInvoiceNumberTextBox.Text, form.InvClientIDTextBox.Text, form.TblInvoiceDetailsDataGridView.RowCount.ToString()})
                Assert.StartsWith("Mr John Jones" & vbNewLine & "1 High St", form.rtxtClient.Text)
                Assert.False(form.BindingNavigatorMoveFirstItem.Enabled)
                form.InvInvoiceSourceIDComboBox.SelectedValue = 2
                form.InvInvoiceTermsIDComboBox.SelectedValue = 2
                Click(form.TblInvoiceBindingNavigatorSaveItem)
                ' Saving numbers the new record 1000 + 2 = 1002 and raises the count to 2.
                Assert.Equal({"1002", "of 2 Invoices"}, {form.InvInvoiceNumberTextBox.Text, form.BindingNavigatorCountItem.Text})
                Click(form.BindingNavigatorMoveFirstItem)
                ' Back on the first record, both its comment and its two lines are still there.
                Assert.Equal({"1001", "Paid by card", "2"}, {form.InvInvoiceNumberTextBox.Text, form.InvInvoiceCommentsTextBox.Text, form.TblInvoiceDetailsDataGridView.RowCount.ToString()})
                form.btnCancel.PerformClick()
            End Sub)

        ' The first record's comment is in the table after Cancel, so it was stored by the
        ' navigator save as well.
        Assert.Equal({"Paid by card", "1001"}, Rows(_data, "SELECT invInvoiceComments, invInvoiceNumber FROM tblInvoice WHERE invInvoiceID = 1")(0).ItemArray)
        Dim added As DataRow = Rows(_data, "SELECT invClientID, invInvoiceNumber, invInvoiceSourceID, invSeqInv, invInvoiceAddress FROM tblInvoice WHERE invInvoiceID <> 1")(0)
        Assert.Equal({7L, "1002", 2L, 2L}, added.ItemArray.Take(4))
        Assert.StartsWith("Mr John Jones" & vbNewLine & "1 High St", CStr(added("invInvoiceAddress")))
    End Sub

    <Fact>
    Public Sub A_quote_converted_becomes_a_numbered_invoice_with_its_lines()
        Arrange_Invoice(2)
        Shown(New Invoice(7, 1, 2), "Client",
            Sub(form)
                ' Converting writes a new invoice, and the Cancel afterwards does not undo it.
                form.stpbtnConvert.PerformClick()
                form.btnCancel.PerformClick()
            End Sub)

        Assert.Equal({"Conversion Complete: Conversion completed, please check your invoices for this Client"}, _boxes.Shown)
        Dim invoice As DataRow = Rows(_data, "SELECT * FROM tblInvoice WHERE invInvoiceTypeID = 1")(0)
        ' With no invoice before it, the new invoice takes sequence 1 and number 1001, and copies
        ' the quote's address.
        Assert.Equal({7L, "1001", 1L, "Mr John Jones"}, {invoice("invClientID"), invoice("invInvoiceNumber"), invoice("invSeqInv"), invoice("invInvoiceAddress")})
        ' Both lines are copied under the new invoice ID, in the quote's order.
        Assert.Equal({"Lounge carpet", "Sofa"}, Rows(_data, "SELECT detDetailsServiceDesc FROM tblInvoiceDetails WHERE detInvoiceID = " & invoice("invInvoiceID").ToString() & " ORDER BY detDetailsID").Cast(Of DataRow).Select(Function(r) r(0)))
        ' The quote keeps its own two lines.
        Assert.Equal(2, Rows(_data, "SELECT * FROM tblInvoiceDetails WHERE detInvoiceID = 1").Count)
    End Sub

    <Fact>
    Public Sub A_new_quote_converted_keeps_its_source_and_is_saved_again()
        Shown(New Invoice(7, 0, 2), "Client",
            Sub(form)
                ' Source 3 shows as "Website" in the box.
                form.InvInvoiceSourceIDComboBox.SelectedValue = 3
                form.InvInvoiceTermsIDComboBox.SelectedValue = 2
                ' Convert is clicked on a quote that has not been saved yet.
                form.stpbtnConvert.PerformClick()
                Assert.Equal("Website", form.InvInvoiceSourceIDComboBox.Text)
                form.btnSave.PerformClick()
            End Sub)

        Assert.Equal({"Conversion Complete: Conversion completed, please check your invoices for this Client"}, _boxes.Shown)
        ' In ID order, the quote (type 2) comes before the invoice (type 1), both with source 3,
        ' and the later Save adds no third row.
        Assert.Equal({"2:3", "1:3"}, Rows(_data, "SELECT invInvoiceTypeID || ':' || invInvoiceSourceID FROM tblInvoice ORDER BY invInvoiceID").Cast(Of DataRow).Select(Function(r) r(0)))
    End Sub

    <Fact>
    Public Sub A_deleted_invoice_goes_with_its_lines_and_its_appointments_are_unlinked()
        Arrange_Invoice()
        ' The appointment points at invoice 1 through appInvoiceID.
        _data.Run("INSERT INTO tblAppointment (appAppointmentID, appInvoiceID, appSubject, appDescription, appStartDate, appEndDate) VALUES (1, 1, 'Carpets', 'Lounge', '2030-05-06 09:00:00', '2030-05-06 10:00:00')")
        ' Delete asks once, and the form then closes with OK.
        Dim result As DialogResult = Shown(New Invoice(7, 1, 1), "Client", Sub(form) Click(form.BindingNavigatorDeleteItem))

        Assert.Equal(DialogResult.OK, result)
        Assert.Equal({"Delete Invoice: Are you sure you want to delete this Invoice"}, _boxes.Shown)
        Assert.Empty(Rows(_data, "SELECT * FROM tblInvoice"))
        Assert.Empty(Rows(_data, "SELECT * FROM tblInvoiceDetails"))
        ' The appointment itself is kept: its link is set to 0 and its description is prefixed
        ' with "INVOICE DELETED!".
        Assert.Equal({0L, "INVOICE DELETED!Lounge"}, Rows(_data, "SELECT appInvoiceID, appDescription FROM tblAppointment")(0).ItemArray)
    End Sub

    <Fact>
    Public Sub A_changed_address_is_copied_to_the_invoices_coming_appointments_when_asked()
        Arrange_Invoice()
        ' Appointment 1 lies in the future and appointment 2 in the past; only the future one is
        ' meant to change.
        _data.Run("INSERT INTO tblAppointment (appAppointmentID, appInvoiceID, appSubject, appLocation, appDescription, appStartDate, appEndDate) VALUES " &
                  "(1, 1, 'Old', 'Old', 'Old', '2030-05-06 09:00:00', '2030-05-06 10:00:00'), (2, 1, 'Done', 'Done', 'Done', '2020-05-06 09:00:00', '2020-05-06 10:00:00')")
        Shown(New Invoice(7, 1, 1), "Client",
            Sub(form)
                ' The address lines are separated by vbLf here.
                form.rtxtClient.Text = "Mr John Jones" & vbLf & "9 New Rd"
                form.btnSave.PerformClick()
            End Sub)

        ' The prompt counts only the future appointment: 1, not 2.
        Assert.Equal({"Invoice Details Changed: There is 1 Appointment linked to this Invoice." & vbLf & "Do you wish to update this Appointment with the details you have changed?" & vbLf & "This WILL overwrite the existing data in the Appointment!"}, _boxes.Shown)
        Dim appointments As DataRowCollection = Rows(_data, "SELECT appSubject, appLocation, appDescription FROM tblAppointment ORDER BY appAppointmentID")
        ' The subject joins the number, each address line and the home phone with " - "; the
        ' location joins the address lines with ", ".
        Assert.Equal({"1001 - Mr John Jones - 9 New Rd - Home: 0113 111", "Mr John Jones, 9 New Rd"}, {appointments(0)(0), appointments(0)(1)})
        ' The description is rebuilt from the invoice total, then each line written as service
        ' name - description.
        Assert.Equal("Invoice Total: " & FormatCurrency(96) & vbCrLf & vbCrLf & "Carpet Cleaning - Lounge carpet" & vbNewLine & "Upholstery Cleaning - Sofa", appointments(0)(2))
        ' The past appointment keeps its text unchanged.
        Assert.Equal({"Done", "Done", "Done"}, appointments(1).ItemArray)
    End Sub

    <Fact>
    Public Sub A_job_scheduled_from_an_invoice_is_booked_in_the_calendar_with_the_invoice()
        Arrange_Invoice()
        ' The evaluation flag is set for this test only and reset in Finally whatever happens, so
        ' the tests after it run without it.
        gblIsEval = True
        Try
            Shown(New Invoice(7, 1, 1), "Client",
                Sub(form)
                    ' Schedule opens the calendar; a new appointment is made there and its OK
                    ' clicked, and one calendar is expected.
                    Dim booked As Integer = Handling(Of frmCalendar)(Sub() form.stpbtnSchedule.PerformClick(),
                        Sub(calendar)
                            Handling(Of frmAppointment)(Sub() calendar.calCalendar.ShowNewAppointmentForm(), Sub(frmApp) CType(frmApp.Controls.Find("btnOk", True)(0), Button).PerformClick())
                            calendar.Close()
                        End Sub)
                    Assert.Equal(1, booked)
                    form.btnCancel.PerformClick()
                End Sub)
        Finally
            gblIsEval = False
        End Try

        Dim appointment As DataRow = Rows(_data, "SELECT * FROM tblAppointment")(0)
        Assert.Equal(1L, appointment("appInvoiceID"))
        Assert.StartsWith("Invoice Total: ", CStr(appointment("appDescription")))
        ' The invoice ID handed to the calendar is cleared again after the booking.
        Assert.Equal(0, gblAppInvoiceID)
    End Sub

    <Fact>
    Public Sub An_appointment_linked_to_a_quote_picked_opens_that_quote_and_closes_when_it_is_saved()
        Arrange_Invoice(2)
        Using calendar As New frmCalendar
            calendar.Show()
            ' The appointment comes from the shown calendar's own storage and runs for one hour
            ' from 09:00.
            Dim apt As DevExpress.XtraScheduler.Appointment = calendar.SchedulerStorage1.CreateAppointment(DevExpress.XtraScheduler.AppointmentType.Normal)
            apt.Start = New Date(2030, 5, 6, 9, 0, 0)
            apt.End = apt.Start.AddHours(1)
            ' The appointment form of the main window's calendar, which offers the invoice buttons.
            Dim result As DialogResult = Shown(New frmAppointment(calendar.calCalendar, apt, False), "Main",
                Sub(frmApp)
                    Dim btnInvoice As Button = CType(frmApp.Controls.Find("btnInvoice", True)(0), Button)
                    ' The picker's Select links the only quote, after which the button offers to
                    ' view it.
                    Handling(Of frmSelectInvoice)(Sub() btnInvoice.PerformClick(), Sub(picker) picker.btnSelect.PerformClick())
                    Assert.Equal("View Quote", btnInvoice.Text)
                    Dim viewed As Integer = Handling(Of Invoice)(Sub() btnInvoice.PerformClick(),
                        Sub(form)
                            ' The quote opens owned by the appointment form, and the navigator
                            ' counts it among quotes.
                            Assert.Equal({"501", "of 1 Quotes", "frmAppointment"}, {form.InvInvoiceNumberTextBox.Text, form.BindingNavigatorCountItem.Text, form.Owner.Name})
                            form.InvInvoiceCommentsTextBox.Text = "Bring ladders"
                            form.btnSave.PerformClick()
                        End Sub)
                    Assert.Equal(1, viewed)
                End Sub)
            ' The appointment closes once the quote is saved, and asks to keep its own changes.
            Assert.Equal(DialogResult.OK, result)
        End Using

        ' Closing the appointment raises its own save prompt, captioned for an untitled
        ' appointment.
        Assert.Equal({"Untitled - Appointment: Do you want to save changes?"}, _boxes.Shown)
        Assert.Equal("Bring ladders", Rows(_data, "SELECT invInvoiceComments FROM tblInvoice")(0)(0))
        ' The link to quote ID 1 is stored in the appointment row.
        Assert.Equal(1L, Rows(_data, "SELECT appInvoiceID FROM tblAppointment")(0)(0))
    End Sub

    <Fact>
    Public Sub An_invoice_opened_without_a_client_is_made_for_the_client_picked()
        _data.Run("INSERT INTO tblClient (cliClientID, cliClientLastName) VALUES (8, 'Adams')")
        ' The client list, by last name, comes up while the invoice loads.
        Using owner As New Form With {.Name = "Main"}, form As New Invoice(-1, 0, 1)
            owner.Show()
            ' Showing the form with an owner runs its Load, which brings up the client picker.
            Dim picked As Integer = Handling(Of frmSelectClient)(Sub() form.Show(owner),
                Sub(list)
                    Dim grid As DataGridView = list.TblClientDataGridView
                    ' Sorted by last name, Adams (8) comes before Jones (7).
                    Assert.Equal({"Adams", "Jones"}, grid.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells("CliClientLastNameDataGridViewTextBoxColumn").Value))
                    ' Row 1 picks Jones, who is client 7.
                    grid.CurrentCell = grid.Rows(1).Cells(1)
                    list.btnSelect.PerformClick()
                End Sub)
            Assert.Equal(1, picked)
            Assert.Equal("7", form.InvClientIDTextBox.Text)
            Assert.StartsWith("Mr John Jones", form.rtxtClient.Text)
            form.InvInvoiceSourceIDComboBox.SelectedValue = 1
            form.InvInvoiceTermsIDComboBox.SelectedValue = 1
            form.btnSave.PerformClick()
        End Using

        ' The picked client is also kept in gblSelectedClient.
        Assert.Equal(7, gblSelectedClient)
        Assert.Equal(7L, Rows(_data, "SELECT invClientID FROM tblInvoice")(0)(0))
    End Sub

End Class
