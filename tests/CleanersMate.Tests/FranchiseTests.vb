Imports System.IO
Imports Xunit
Imports CleanersMate

''' <summary>
''' The franchise summary: the invoices of a period listed with their totals, saved as the two CSV
''' files head office takes, or e-mailed to it.
''' </summary>
Public Class FranchiseTests
    Implements IDisposable

    ''' <summary>
    ''' A fresh database for each test, as in the other test classes. It is disposed after the
    ''' message box capture.
    ''' </summary>
    Private ReadOnly _data As New TestData
    ''' <summary>
    ''' Captures the message boxes the form shows. Shown lists each one as title and text joined by
    ''' a colon, which is how the assertions read it.
    ''' </summary>
    Private ReadOnly _boxes As New MessageBoxes

    ''' <summary>Two invoices in March (one with two services), one in April, and a quote in March.</summary>
    Public Sub New()
        ' -1 switches VAT on, the Access true value. The company name becomes the first field of
        ' the franchise summary.
        _data.Run("UPDATE tblSettings SET tblSetVAT = -1, tblSetCompName = 'Sparkle Cleaning'")
        ' Client types 1 and 2 and title ids 2 and 3 read back in the CSV as Domestic/Commercial
        ' and Mr/Mrs.
        _data.Run("INSERT INTO tblClient (cliClientID, cliClientRef, cliTitleID, cliClientFirstName, cliClientLastName, cliClientTypeID, cliPostCode) " &
                  "VALUES (1, 'C1', 2, 'Ann', 'Smith', 1, 'AB1 2CD'), (2, 'C2', 3, 'Bea', 'Jones', 2, 'CD3 4EF')")
        ' Invoices 1 and 2 fall in the month, invoice 2 late on its last day. Invoice 3 falls just
        ' after the month, and the quote (type 2) falls inside it. The expected two rows leave out
        ' both the later invoice and the quote.
        _data.Run("INSERT INTO tblInvoice (invInvoiceID, invClientID, invInvoiceNumber, invInvoiceCreated_dt, invInvoiceTypeID, invInvoiceSourceID, " &
                  "invInvoiceSubTotal, invVatTotal, invInvoiceTotal) VALUES (1, 1, 'INV1', '2026-03-02 10:00:00', 1, 1, 100, 20, 120), " &
                  "(2, 2, 'INV2', '2026-03-31 18:00:00', 1, 2, 50, 10, 60), (3, 1, 'INV3', '2026-04-01 09:00:00', 1, 1, 500, 100, 600), " &
                  "(4, 1, 'QUO1', '2026-03-05 09:00:00', 2, 1, 70, 14, 84)")
        ' Invoice 1 has services 1 and 2, and invoice 2 has service 2. These become the
        ' space-joined ServiceSummary column.
        _data.Run("INSERT INTO tblInvoiceDetails (detInvoiceID, detDetailsServiceID) VALUES (1, 1), (1, 2), (2, 2)")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        _boxes.Dispose()
        _data.Dispose()
    End Sub

    ''' <summary>Lists March, as its month and year chosen do.</summary>
    Private Shared Sub List_March(ByVal form As frmFranchise)
        ' The end is set to 23:59:59 on the last day, so an invoice made in the evening of that
        ' day falls inside the range.
        form.rdo3Between.Checked = True
        form.dtMoreThan.Value = New Date(2026, 3, 1)
        form.dtLessThan.Value = New Date(2026, 3, 31, 23, 59, 59)
        form.btnMergeGet.PerformClick()
    End Sub

    <Fact>
    Public Sub The_invoices_of_a_month_are_listed_with_their_totals_and_saved_as_the_two_summaries()
        ' Both files go into the test's own folder. FileDialogs answers the two save dialogs with
        ' these names, in order.
        Dim invoiceFile As String = Path.Combine(_data.Folder, "invoices.csv")
        Dim franchiseFile As String = Path.Combine(_data.Folder, "franchise.csv")
        Dim seen As New List(Of String)
        ' FileDialogs is made before the form, so its timer is already polling when btnSaveCSV
        ' opens the dialogs.
        Using dialogs As New FileDialogs(invoiceFile, franchiseFile), form As New frmFranchise
            Shown(form, "Main", Sub(shownForm)
                               List_March(form)
                               ' Excluding VAT first, as VAT is charged.
                               seen.AddRange({form.lblMergeResults.Text, form.txtGrossTotal.Text, form.txtAvgTotal.Text})
                               ' Showing VAT switches the totals to gross: 120 + 60 = 180, an
                               ' average of 90.
                               form.rdoRepVATShow.Checked = True
                               seen.AddRange({form.txtGrossTotal.Text, form.txtAvgTotal.Text})
                               form.btnSaveCSV.PerformClick()
                               form.Close()
                           End Sub)
            ' The Invoice Summary file is saved first and the Franchise Summary second, matching
            ' the order of the names given to FileDialogs.
            Assert.Equal({"Saving the Invoice Summary File", "Saving the Franchise Summary File"}, dialogs.Titles)
        End Using

        Assert.Equal({"2 Invoices Found", FormatCurrency(150), FormatCurrency(75), FormatCurrency(180), FormatCurrency(90)}, seen)
        Dim invoices As String() = File.ReadAllLines(invoiceFile)
        ' A header and two invoice rows, so invoice 3 and the quote are not written.
        Assert.Equal(3, invoices.Length)
        ' Each row ends with total, VAT, subtotal, id, then the service names joined by spaces
        ' with a trailing space.
        Assert.EndsWith(",plSourceValue,invInvoiceTotal,invVatTotal,invInvoiceSubTotal,invInvoiceID,ServiceSummary", invoices(0))
        Assert.Contains(",INV1,C1,Domestic,,Mr,Ann,Smith,,AB1 2CD,Telephone,120,20,100,1,Carpet Cleaning Upholstery Cleaning ", invoices(1))
        Assert.Contains(",INV2,C2,Commercial,,Mrs,Bea,Jones,,CD3 4EF,Email,60,10,50,2,Upholstery Cleaning ", invoices(2))
        ' The range is written as short dates with no time, although the end was picked at
        ' 23:59:59. The figures are the VAT-inclusive ones, as VAT was last shown.
        Assert.Equal({"Franchisee,Report-Range,Report-Total,Report-Job-Avg",
                      "Sparkle Cleaning," & New Date(2026, 3, 1).ToShortDateString() & " - " & New Date(2026, 3, 31).ToShortDateString() & ",180.00,90.00"},
                     File.ReadAllLines(franchiseFile))
        ' Saving shows a single confirmation box.
        Assert.Equal({"Files Saved: Files Saved Successfully"}, _boxes.Shown)
    End Sub

    <Fact>
    Public Sub A_range_typed_by_hand_takes_the_invoices_of_its_last_day()
        Dim found As String = ""
        Using form As New frmFranchise
            Shown(form, "Main", Sub(shownForm)
                               form.rdo3Between.Checked = True
                               ' Typing changes the date and keeps the time of day the form opened, here
                               ' 9:00; INV2 was made at 18:00 on the 31st.
                               Pick(form.dtMoreThan, New Date(2026, 3, 1, 9, 0, 0))
                               Pick(form.dtLessThan, New Date(2026, 3, 31, 9, 0, 0))
                               form.btnMergeGet.PerformClick()
                               found = form.lblMergeResults.Text
                               form.Close()
                           End Sub)
        End Using
        ' The test expects both invoices, so an end date typed at 9:00 still takes the invoice
        ' made later that day.
        Assert.Equal("2 Invoices Found", found)
    End Sub

    <Fact>
    Public Sub Emailing_the_summaries_needs_an_address_then_writes_both_files_for_the_mail_program()
        ' The summary files are written into the Merge subfolder of SharedFolder's folder.
        Using sharedFolder As New SharedFolder, form As New frmFranchise
            Shown(form, "Main", Sub(shownForm)
                               List_March(form)
                               ' The first click, with no address, stops at an "Email Address
                               ' Required" box.
                               form.btnEmail.PerformClick()
                               form.TblFranchiseEmailTextBox.Text = "head.office@example.com"
                               form.TblFranchiseSubjectTextBox.Text = "March figures"
                               ' The second click writes both files and then fails at the mail
                               ' call, shown as "Error Generating Email".
                               form.btnEmail.PerformClick()
                               form.Close()
                           End Sub)

            Dim merge As String = Path.Combine(sharedFolder.Folder, "Merge")
            ' The same shapes as the saved CSVs: two franchise lines and three invoice lines.
            Assert.Equal(2, File.ReadAllLines(Path.Combine(merge, "franchise_summary.csv")).Length)
            Assert.Equal(3, File.ReadAllLines(Path.Combine(merge, "invoice_summary.csv")).Length)
        End Using

        ' The mail program's MAPI32.DLL is not to be had here: the job ends at that call.
        Assert.Equal({"Email Address Required", "Error Generating Email"}, _boxes.Shown.Select(Function(b) b.Split(":"c)(0)))
        ' The address and subject typed are kept in tblFranchise even though the mail was not
        ' sent.
        Dim franchise As DataRow = utils.Create_DataTable("SELECT tblFranchiseEmail, tblFranchiseSubject FROM tblFranchise").Rows(0)
        Assert.Equal({"head.office@example.com", "March figures"}, franchise.ItemArray)
    End Sub
End Class
