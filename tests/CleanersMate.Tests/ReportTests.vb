Imports System.IO
Imports System.Text.RegularExpressions
Imports Xunit
Imports CleanersMate
Imports DevExpress.XtraPrinting.Preview

''' <summary>
''' The program's reports as its forms make them, read back from the preview's pages and from the PDF
''' (with pdftotext).
''' </summary>
Public Class ReportTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit makes a new instance of the class for each test, so every test gets its own TestData,
    ''' which Dispose releases afterwards.
    ''' </summary>
    Private ReadOnly _data As New TestData

    Public Sub Dispose() Implements IDisposable.Dispose
        _data.Dispose()
    End Sub

    ''' <summary>Where the program writes its PDF reports (CommonApplicationData\CleanersMate\Reports).</summary>
    Private Shared Function ReportFile(ByVal name As String) As String
        ' Reports are found by file name under the machine-wide application data folder, so each
        ' test deletes any old copy first and only reads a file this run has written.
        Return Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData), "CleanersMate", "Reports", name)
    End Function

    Private Shared Function OneLine(ByVal text As String) As String
        ' Every run of whitespace, line breaks included, becomes one space, so text split across
        ' lines or cells can be matched with single-space patterns such as "Total: \D*200\.50".
        Return Regex.Replace(text, "\s+", " ")
    End Function

    ''' <summary>The text of a PDF as pdftotext reads it in the order it was written, on one line.</summary>
    Private Shared Function PdfText(ByVal file As String) As String
        ' -raw keeps the text in the order it was written to the PDF, and the trailing "-" sends
        ' it to standard output; redirecting that output requires UseShellExecute to be False.
        Dim start As New ProcessStartInfo("pdftotext", "-raw """ & file & """ -") With {.UseShellExecute = False, .RedirectStandardOutput = True}
        Using reader As Process = Process.Start(start)
            ' All output is read before WaitForExit, so the tool cannot block on a full output
            ' pipe while this waits for it to end.
            Dim text As String = reader.StandardOutput.ReadToEnd()
            reader.WaitForExit()
            Return OneLine(text)
        End Using
    End Function

    ''' <summary>
    ''' Runs action, closing each preview or message box shown meanwhile (modal, or on another
    ''' thread) once seen has looked at it, and waits until count of them have been closed.
    ''' </summary>
    Private Shared Sub Closing_Windows(ByVal action As Action, ByVal seen As Action(Of Form), Optional ByVal count As Integer = 1)
        ' Windows already handled are remembered, so a window that is still closing is not taken
        ' again and counted twice on a later tick.
        Dim closed As New List(Of Form)
        ' The Windows Forms timer ticks through this thread's message loop, so it keeps firing
        ' while action is inside a modal preview or box, whose own loop pumps the same messages.
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick,
            Sub()
                For Each f As Form In Application.OpenForms
                    ' Only visible print previews and message boxes not yet closed are taken; a
                    ' message box is recognised by its form type being declared inside MessageBox.
                    If closed.Contains(f) OrElse Not f.Visible OrElse Not (TypeOf f Is PrintPreviewFormEx OrElse f.GetType().DeclaringType Is GetType(MessageBox)) Then Continue For
                    closed.Add(f)
                    ' Invoke runs seen and Close on the window's own thread, which matters when
                    ' the box was shown from a thread other than the timer's.
                    f.Invoke(Sub()
                                 seen(f)
                                 f.Close()
                             End Sub)
                    ' Only one window is handled per tick, because closing it changes
                    ' Application.OpenForms while the loop is still enumerating it.
                    Exit For
                Next
            End Sub
        timer.Start()
        Try
            action()
            ' If action ran a modal loop, the windows may already be closed when it returns;
            ' otherwise this waits up to 20 seconds and pumps messages so the timer can still
            ' fire.
            Dim started As Date = Now
            While closed.Count < count AndAlso (Now - started).TotalSeconds < 20
                Application.DoEvents()
                Threading.Thread.Sleep(20)
            End While
        Finally
            ' The timer is stopped even if action throws, so it cannot close windows that belong
            ' to a later test.
            timer.Stop()
        End Try
        ' Fails when fewer than count windows were seen and closed within the wait.
        Assert.Equal(count, closed.Count)
    End Sub

    <Fact>
    Public Sub A_statement_prints_and_mails_the_invoices_of_its_period_and_a_period_without_any_has_nothing_to_print()
        ' One client gets March invoices, a May invoice, a March quote (type 2), and another
        ' client gets a March invoice; only the first two belong on a March statement of this
        ' client.
        _data.Run("INSERT INTO tblClient (cliClientID, cliClientFirstName, cliClientLastName, cliEmail) VALUES (900, 'Jane', 'Smith', 'jane@example.test')")
        _data.Run("INSERT INTO tblInvoice (invClientID, invInvoiceTypeID, invInvoiceTermsID, invInvoiceNumber, invInvoiceCreated_dt, invInvoiceTotal, invServicesSummary) VALUES " &
            "(900, 1, 3, 'INV0101', '2024-03-05 00:00:00', 120.5, 'Carpets'), (900, 1, 4, 'INV0102', '2024-03-20 00:00:00', 80, 'Upholstery'), " &
            "(900, 1, 3, 'INV0103', '2024-05-02 00:00:00', 999, 'Stairs'), (900, 2, 3, 'QUO0104', '2024-03-10 00:00:00', 555, 'Rugs'), " &
            "(901, 1, 3, 'INV0105', '2024-03-11 00:00:00', 777, 'Hall')")
        Dim pdf As String = ReportFile("ClientStatement.pdf")
        If File.Exists(pdf) Then File.Delete(pdf)

        ' March's two invoices of this client, not May's, nor the quote, nor another client's; the
        ' second one's terms are paid, so only the first is outstanding.
        Dim check = Sub(text As String)
                        Assert.Contains("Client Statement: Jane Smith - Invoices Between 01 03 2024 and 31 03 2024", text)
                        Assert.Contains("INV0101", text)
                        Assert.Contains("INV0102", text)
                        Assert.DoesNotContain("INV0103", text)
                        Assert.DoesNotContain("QUO0104", text)
                        Assert.DoesNotContain("INV0105", text)
                        ' The total is 120.5 + 80 = 200.50, but only 120.50 is outstanding,
                        ' because the second invoice's terms count as paid; \D* skips whatever
                        ' currency sign the region puts in front.
                        Assert.Matches("Total: \D*200\.50", text)
                        Assert.Matches("Outstanding: \D*120\.50", text)
                    End Sub

        Using frm As New frmClientStatement(900, "Jane Smith")
            frm.Show()
            ' The Between option and both bounds are set, and the statement is built before
            ' printing, as the print is made from the built statement.
            frm.rdoBetween.Checked = True
            frm.dtMoreThan.Value = New Date(2024, 3, 1)
            frm.dtLessThan.Value = New Date(2024, 3, 31)
            frm.btnStatement.PerformClick()

            Dim printed As String = ""
            ' The pages are read while the preview is open and then the preview is closed, so the
            ' same check can be run again on the mailed PDF.
            Closing_Windows(Sub() frm.btnPrint.PerformClick(),
                            Sub(preview) printed = String.Join(" ", CType(preview, PrintPreviewFormEx).PrintingSystem.Pages.Select(Function(p) p.Text)))
            check(OneLine(printed))

            ' Mailing writes the PDF, then stops at the MAPI call, which can't run here.
            frm.txtEmail.Text = "jane@example.test"
            Dim caption As String = ""
            ' The only box expected is the mail error, which comes after the PDF has been written,
            ' so the PDF can be read afterwards.
            Closing_Windows(Sub() frm.btnEmail.PerformClick(), Sub(box) caption = box.Text)
            Assert.Equal("Error Generating Email", caption)
            check(PdfText(pdf))

            ' A period with no invoices of this client is expected to disable both printing and
            ' mailing.
            frm.dtMoreThan.Value = New Date(2023, 1, 1)
            frm.dtLessThan.Value = New Date(2023, 12, 31)
            frm.btnStatement.PerformClick()
            Assert.False(frm.btnPrint.Enabled)
            Assert.False(frm.btnEmail.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub A_statement_for_a_month_lists_the_invoices_made_on_its_last_day()
        _data.Run("INSERT INTO tblClient (cliClientID, cliClientFirstName, cliClientLastName) VALUES (900, 'Jane', 'Smith')")
        ' Year(Now) is used because a month picked without a year falls in the current year; the
        ' invoice at 14:30 on the month's last day checks that the period's end covers the whole
        ' day, and the invoice on the next month's first day stays out.
        _data.Run(String.Format("INSERT INTO tblInvoice (invClientID, invInvoiceTypeID, invInvoiceTermsID, invInvoiceNumber, invInvoiceCreated_dt, invInvoiceTotal) VALUES " &
            "(900, 1, 3, 'INV0101', '{0}-03-01 00:00:00', 10), (900, 1, 3, 'INV0102', '{0}-03-31 14:30:00', 20), (900, 1, 3, 'INV0103', '{0}-04-01 00:00:00', 30)", Year(Now)))

        Using frm As New frmClientStatement(900, "Jane Smith")
            frm.Show()
            ' March, of this year as no year is chosen.
            Commit(frm.cboMonth, 2)
            ' Index 2 of the month list is the third month, the one the inserted invoices fall in.
            Assert.Equal({"INV0101", "INV0102"}, frm.dgvResults.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells("Invoice").Value)))
        End Using
    End Sub

    <Fact>
    Public Sub A_statement_year_stays_chosen_over_its_print_preview()
        _data.Run("INSERT INTO tblClient (cliClientID, cliClientFirstName, cliClientLastName) VALUES (900, 'Jane', 'Smith')")
        ' One invoice falls in this year and one in the next, so choosing the year at index 0 is
        ' expected to list only this year's invoice.
        _data.Run(String.Format("INSERT INTO tblInvoice (invClientID, invInvoiceTypeID, invInvoiceTermsID, invInvoiceNumber, invInvoiceCreated_dt, invInvoiceTotal) VALUES (900, 1, 3, 'INV0101', '{0}-03-01 00:00:00', 10), (900, 1, 3, 'INV0102', '{1}-01-01 00:00:00', 20)", Year(Now), Year(Now) + 1))

        Using frm As New frmClientStatement(900, "Jane Smith")
            frm.Show()
            Commit(frm.cboYear, 0)
            Assert.Equal({"INV0101"}, frm.dgvResults.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells("Invoice").Value)))
            ' The preview is modal over the statement.
            Closing_Windows(Sub() frm.btnPrint.PerformClick(), Sub(preview) Return)
            ' Showing and closing the modal preview must leave the chosen year as it was.
            Assert.Equal(0, frm.cboYear.SelectedIndex)
        End Using
    End Sub

    <Fact>
    Public Sub A_statement_month_cleared_while_a_picker_has_the_focus_leaves_its_year()
        Using frm As New frmClientStatement(900, "Jane Smith")
            frm.Show()
            ' March of this year; then the start picker's calendar is opened and closed with no pick.
            Commit(frm.cboMonth, 2)
            frm.dtMoreThan.Select()
            ' OnClick is protected, so it is reached through reflection to click the clear image
            ' while the start picker keeps the focus.
            GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(frm.imgMonthClear, {EventArgs.Empty})
            Assert.Equal(0, frm.cboYear.SelectedIndex)
            ' With the month cleared, the title falls back to the whole current year.
            Assert.Equal("Client Statement: Jane Smith - Invoices for " & Year(Now), frm.txtTitle.Text)
        End Using
    End Sub

    <Fact>
    Public Sub An_invoice_mailed_from_the_client_form_is_a_PDF_of_its_client_lines_and_total()
        _data.Run("INSERT INTO tblClient (cliClientID, cliClientFirstName, cliClientLastName, cliEmail) VALUES (900, 'Jane', 'Smith', 'jane@example.test')")
        ' In SQL, char(13, 10) puts a CR LF between the address lines; after OneLine they read as
        ' two words joined by one space.
        _data.Run("INSERT INTO tblInvoice (invInvoiceID, invClientID, invInvoiceTypeID, invInvoiceTermsID, invInvoiceNumber, invInvoiceAddress, invInvoiceCreated_dt, " &
            "invInvoiceSubTotal, invVatTotal, invInvoiceDeliveryCharge, invInvoiceTotal) VALUES (50, 900, 1, 3, 'INV0050', 'Mrs Jane Smith' || char(13, 10) || '1 High Street', " &
            "'2024-03-05 00:00:00', 62.5, 0, 5, 67.5)")
        ' 3 × 12.50 = 37.50 and 1 × 25 = 25 give the sub total 62.50, and adding the 5.00 delivery
        ' gives the total of 67.50.
        _data.Run("INSERT INTO tblInvoiceDetails (detInvoiceID, detDetailsServiceID, detDetailsServiceDesc, detDetailsServicePrice, detDetailsQuantity, detDetailsTotal) " &
            "VALUES (50, 1, 'Lounge and hall', 12.5, 3, 37.5), (50, 2, 'Three piece suite', 25, 1, 25)")
        Dim pdf As String = ReportFile("repInvoice.pdf")
        If File.Exists(pdf) Then File.Delete(pdf)

        ' The startup runs the program in evaluation, as the licensing refuses every licence.
        utils.gblIsEval = True
        ' The evaluation flag is shared state, so it is reset in Finally even when the mailing
        ' fails.
        Try
            ' The owner form is given the name Main, and Client is shown owned by it.
            Using owner As New Form With {.Name = "Main"}, frm As New Client(900)
                owner.Show()
                frm.Show(owner)
                Dim caption As String = ""
                Closing_Windows(Sub() frm.EmailToolStripButton.PerformClick(), Sub(box) caption = box.Text)
                ' Mailing stops at the MAPI call, which can't run here; the PDF is written before it.
                Assert.Equal("Error Generating Email", caption)
            End Using
        Finally
            utils.gblIsEval = False
        End Try

        Dim text As String = PdfText(pdf)
        Assert.Contains("Mrs Jane Smith 1 High Street", text)
        Assert.Contains("INV0050", text)
        ' Service IDs 1 and 2 are expected to print as named services, followed by quantity, price
        ' and line total, and then the line's own description.
        Assert.Matches("Carpet Cleaning 3 \D*12\.50 \D*37\.50 Lounge and hall", text)
        Assert.Matches("Upholstery Cleaning 1 \D*25\.00 \D*25\.00 Three piece suite", text)
        Assert.Matches("Sub Total: \D*62\.50 .*Delivery: \D*5\.00 .*Total: \D*67\.50", text)
        ' Not licensed (the licensing refuses every licence), so the evaluation watermark stays.
        Assert.Contains("EVALUATIONCOPY", text.Replace(" ", ""))
    End Sub

    <Fact>
    Public Sub A_quote_printed_from_the_client_form_has_the_prefixed_number_and_the_settings_notes_and_hides_its_delivery()
        ' The prefix and the notes come from the settings, so quote number 106 is expected to
        ' print as "SPK-106", with the notes after "Notes:".
        _data.Run("UPDATE tblSettings SET tblSetQuoPrefix = 'SPK-', tblSetQuoNotes = 'Valid for 30 days'")
        _data.Run("INSERT INTO tblClient (cliClientID, cliClientFirstName, cliClientLastName) VALUES (900, 'Jane', 'Smith')")
        ' invPrintDelivery is -1, the stored True of the Hide Delivery? box, and the test expects
        ' no Delivery line at all.
        _data.Run("INSERT INTO tblInvoice (invInvoiceID, invClientID, invInvoiceTypeID, invInvoiceTermsID, invInvoiceNumber, invInvoiceCreated_dt, " &
            "invInvoiceSubTotal, invInvoiceDeliveryCharge, invInvoiceTotal, invInvoiceComments, invInvoiceNotes, invPrintDelivery) VALUES (60, 900, 2, 3, '106', '2024-03-05 00:00:00', 40, 0, 40, 'Bring ladders', 'Ring first', -1)")

        Dim printed As String = ""
        Using owner As New Form With {.Name = "Main"}, frm As New Client(900)
            owner.Show()
            frm.Show(owner)
            Closing_Windows(Sub() frm.PrintQToolStripButton.PerformClick(),
                            Sub(preview) printed = OneLine(String.Join(" ", CType(preview, PrintPreviewFormEx).PrintingSystem.Pages.Select(Function(p) p.Text))))
        End Using

        ' The invoice's comments are on it, its internal notes stay off it, and so does the delivery line its Hide Delivery? ticks.
        Assert.Contains("Quote No: SPK-106", printed)
        Assert.Contains("Bring ladders", printed)
        Assert.Matches("Notes: .*Valid for 30 days", printed)
        Assert.DoesNotContain("Ring first", printed)
        Assert.DoesNotContain("Delivery", printed)
    End Sub

    <Fact>
    Public Sub A_tax_invoice_printed_from_the_invoice_form_shows_its_comments_and_not_its_internal_notes()
        ' VAT is switched on (-1 is stored True), under which the tax invoice is expected to carry
        ' a Rate column.
        _data.Run("UPDATE tblSettings SET tblSetVAT = -1")
        _data.Run("INSERT INTO tblClient (cliClientID, cliClientFirstName, cliClientLastName) VALUES (900, 'Jane', 'Smith')")
        _data.Run("INSERT INTO tblInvoice (invInvoiceID, invClientID, invInvoiceTypeID, invInvoiceSourceID, invInvoiceTermsID, invInvoiceNumber, invInvoiceCreated_dt, " &
            "invInvoiceComments, invInvoiceNotes) VALUES (70, 900, 1, 1, 3, '107', '2024-03-05 00:00:00', 'Thank you for your custom', 'Ring first')")

        Dim printed As String = ""
        ' Invoice(900, 70, 1) opens invoice 70 of client 900, owned here by a form named Client.
        Using owner As New Form With {.Name = "Client"}, frm As New Invoice(900, 70, 1)
            owner.Show()
            frm.Show(owner)
            Closing_Windows(Sub() frm.stpbtnPrint.PerformClick(),
                            Sub(preview) printed = OneLine(String.Join(" ", CType(preview, PrintPreviewFormEx).PrintingSystem.Pages.Select(Function(p) p.Text))))
        End Using

        Assert.Contains("Rate", printed)
        Assert.Contains("Thank you for your custom", printed)
        Assert.DoesNotContain("Ring first", printed)
    End Sub
End Class
