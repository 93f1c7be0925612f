Imports Xunit
Imports CleanersMate

''' <summary>
''' The client record form as the program opens it (New Client(id, ref), shown modally over its
''' owner): a client created, edited and deleted, its lists, its duplicates check, its files folder,
''' and the invoices, quotes and appointments started from it.
''' </summary>
Public Class ClientTests
    Implements IDisposable

    ''' <summary>
    ''' Test database for one test: each test seeds it with SQL through Run and reads it back with
    ''' Rows. Dispose releases it after the message box capture.
    ''' </summary>
    Private ReadOnly _data As New TestData
    ''' <summary>
    ''' Records the message boxes the forms raise during a test. The asserts compare its Shown list
    ''' with "caption: text" strings, so an empty list means no box appeared.
    ''' </summary>
    Private ReadOnly _boxes As New MessageBoxes

    ''' <summary>
    ''' xUnit builds a new instance of the class for each test and calls Dispose after it. Every
    ''' test therefore starts with its own database and an empty box list.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        _boxes.Dispose()
        _data.Dispose()
    End Sub

    ''' <summary>Client 7, Mr John Jones, domestic, by recommendation, with no mail, two invoices and a quote.</summary>
    Private Sub Arrange_Jones()
        ' Client 7 gets reference '000007' and cliNoMail -1, the stored true value that the form
        ' shows as a ticked No Mail box. Title 2 shows as the title text checked later.
        _data.Run("INSERT INTO tblClient (cliClientID, cliClientRef, cliTitleID, cliClientFirstName, cliClientLastName, cliBusinessName, cliPostCode, cliClientTypeID, cliSourceID, cliNoMail, cliCreated_dt) " &
                  "VALUES (7, '000007', 2, 'John', 'Jones', 'Jones Ltd', 'LS1 1AA', 1, 1, -1, '2020-03-01 00:00:00')")
        ' Rows 1 and 2 are type 1 invoices, 40 + 60 = 100, which is the spend the tests expect.
        ' Row 3 is type 2, which the form lists as a quote and leaves out of the spend. It has no
        ' invSeqInv.
        _data.Run("INSERT INTO tblInvoice (invInvoiceID, invClientID, invInvoiceTypeID, invInvoiceNumber, invInvoiceTotal, invInvoiceCreated_dt, invInvoiceSourceID, invInvoiceTermsID, invSeqInv) VALUES " &
                  "(1, 7, 1, '2', 40, '2020-04-01 00:00:00', 1, 1, 1), (2, 7, 1, '3', 60, '2020-05-01 00:00:00', 1, 1, 2), (3, 7, 2, '2', 99, '2020-06-01 00:00:00', 1, 1, NULL)")
    End Sub

    ''' <summary>
    ''' Sets the three things the save demands: a last name (a business name would also do), a
    ''' client type and a source. A_client_without_a_name_type_or_source_is_not_saved shows that a
    ''' missing one stops the save with a message box.
    ''' </summary>
    Private Shared Sub Fill_Required(ByVal form As Client, ByVal lastName As String)
        form.CliClientLastNameTextBox.Text = lastName
        form.CliClientTypeIdComboBox.SelectedValue = 2
        form.CliSourceIDComboBox.SelectedValue = 3
    End Sub

    <Fact>
    Public Sub A_new_client_is_saved_with_its_reference_lists_and_created_date()
        ' Seeding ID 41 makes the new client 42, and its reference is that ID padded to six
        ' digits, "000042". The New button test likewise gets 8 after client 7.
        _data.Run("INSERT INTO tblClient (cliClientID, cliClientLastName) VALUES (41, 'Brown')")
        ' The one-argument constructor opens a blank client. The other tests open stored clients
        ' with (id, "") or (0, reference).
        Dim result As DialogResult = Shown(New Client(0), "Main",
            Sub(form)
                Assert.Equal("000042", form.CliClientRefTextBox.Text)
                form.CliTitleIDComboBox.SelectedValue = 3
                form.CliClientFirstNameTextBox.Text = "Ann"
                form.CliNotesTextBox.Text = "Back door"
                Fill_Required(form, "Smith")
                form.btnSave.PerformClick()
            End Sub)

        ' OK shows that the save also closed the dialog.
        Assert.Equal(DialogResult.OK, result)
        Dim saved As DataRow = Rows(_data, "SELECT * FROM tblClient WHERE cliClientLastName = 'Smith'")(0)
        Assert.Equal(42L, saved("cliClientID"))
        Assert.Equal("000042", saved("cliClientRef"))
        ' IDs come back from the database as 64-bit integers, hence the L suffixes on the expected
        ' title, type and source.
        Assert.Equal({3L, "Ann", 2L, 3L, "Back door"}, {saved("cliTitleID"), saved("cliClientFirstName"), saved("cliClientTypeID"), saved("cliSourceID"), saved("cliNotes")})
        ' The unticked No Mail box is stored as false, not left null.
        Assert.False(CBool(saved("cliNoMail")))
        ' Only the date is compared, since the created stamp also holds the time of the save.
        Assert.Equal(Today, CDate(saved("cliCreated_dt")).Date)
        ' A business name left empty is stored as NULL rather than as an empty string.
        Assert.IsType(Of DBNull)(saved("cliBusinessName"))
        Assert.Empty(_boxes.Shown)
    End Sub

    <Fact>
    Public Sub The_title_and_source_lists_show_their_items_when_opened()
        ' This test only checks how the lists draw, so it ends with Cancel and saves nothing.
        Shown(New Client(0), "Main",
            Sub(form)
                For Each list As ComboBox In {form.CliTitleIDComboBox, form.CliSourceIDComboBox}
                    list.DroppedDown = True
                    ' ComboBox has no public property for its open list, so the list control is
                    ' read from a non-public instance field.
                    Dim opened As Control = CType(GetType(ComboBox).GetField("listbox_ctrl", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(list), Control)
                    Using shot As New Bitmap(opened.Width, opened.Height)
                        ' Drawing the list into a bitmap of its own size lets its pixels be
                        ' tested. The ranges skip 2 pixels at each edge, so a list 100 wide is
                        ' checked from x = 2 to 97. Any pixel darker than 0.3 brightness counts as
                        ' text.
                        opened.DrawToBitmap(shot, New Rectangle(Point.Empty, opened.Size))
                        ' Inside its border, some of the open list is text.
                        Assert.True(Enumerable.Range(2, opened.Width - 4).Any(Function(x) Enumerable.Range(2, opened.Height - 4).Any(Function(y) shot.GetPixel(x, y).GetBrightness() < 0.3)), list.Name)
                    End Using
                    ' Each list is closed before the next one opens, so only one drop-down is open
                    ' at a time.
                    list.DroppedDown = False
                Next
                form.btnCancel.PerformClick()
            End Sub)
    End Sub

    <Fact>
    Public Sub The_toolbars_New_saves_the_client_shown_and_starts_a_blank_one()
        Arrange_Jones()
        ' Client 7 gets notes and a files location so the test can show that New carries neither
        ' over to the blank client.
        _data.Run("UPDATE tblClient SET cliNotes = 'Back door', cliFilesLoc = 'C:\Files\Jones' WHERE cliClientID = 7")
        Shown(New Client(7, ""), "Main",
            Sub(form)
                ' The mobile number is never saved by hand. It is read back from client 7 later,
                ' which shows that New saves the shown client before clearing the form.
                form.CliMobileTextBox.Text = "07700 900123"
                Click(form.strpbtnNew)
                ' After New, the form holds ID 8 and reference 000008, with name, notes and files
                ' location empty and no invoices listed.
                Assert.Equal({"8", "000008", "", "", "", "0"}, {form.CliClientIDTextBox.Text, form.CliClientRefTextBox.Text, form.CliClientLastNameTextBox.Text, form.CliNotesTextBox.Text, form.CliFilesLocTextBox.Text, form.TblInvoiceDataGridView.RowCount.ToString()})
                Assert.False(form.CliNoMailCheckBox.Checked)
                Fill_Required(form, "Brown")
                form.btnSave.PerformClick()
            End Sub)

        Assert.Equal("07700 900123", Rows(_data, "SELECT cliMobile FROM tblClient WHERE cliClientID = 7")(0)(0))
        Dim brown As DataRow = Rows(_data, "SELECT * FROM tblClient WHERE cliClientID = 8")(0)
        ' ToString turns a NULL into "", so this passes whether the new client's notes and files
        ' location are stored empty or as NULL.
        Assert.Equal({"Brown", "000008", "", ""}, {brown("cliClientLastName"), brown("cliClientRef"), brown("cliNotes").ToString(), brown("cliFilesLoc").ToString()})
    End Sub

    <Fact>
    Public Sub A_client_without_a_name_type_or_source_is_not_saved()
        Shown(New Client(0), "Main",
            Sub(form)
                ' The three saves fail one reason at a time: first with nothing filled, then with
                ' a name but no type, then with a type but no source. Each refusal raises one box,
                ' giving the three boxes, in order, asserted below.
                form.btnSave.PerformClick()
                form.CliClientLastNameTextBox.Text = "Smith"
                form.btnSave.PerformClick()
                form.CliClientTypeIdComboBox.SelectedValue = 2
                form.btnSave.PerformClick()
                ' A refused save leaves the dialog open.
                Assert.True(form.Visible)
                form.btnCancel.PerformClick()
            End Sub)

        Assert.Equal({"Required Fields: Please enter at least one of the following: Business Name or Last Name",
                      "Required Field: Please Select a Client Type", "Required Field: Please Select a Client Source"}, _boxes.Shown)
        ' Cancel after the failed saves leaves the client table empty.
        Assert.Empty(Rows(_data, "SELECT * FROM tblClient"))
    End Sub

    <Fact>
    Public Sub A_client_opens_with_its_invoices_quotes_and_mailings_and_is_saved_as_edited()
        Arrange_Jones()
        _data.Run("INSERT INTO tblMarketing (mrkMarketingID, mrkName, mrkDate, mrkMarketingTypeID) VALUES (5, 'Spring offer', '2021-03-01 00:00:00', 1), (6, 'Other', '2021-03-01 00:00:00', 1)")
        ' Mailing 5 is linked to client 7 and mailing 6 to client 8, so the mailing list must
        ' filter by client to show only "Spring offer".
        _data.Run("INSERT INTO lnkClientMarketing (lnkCliMrkClientID, lnkCliMrkMarkID) VALUES (7, 5), (8, 6)")
        ' A client imported without a created date keeps none.
        _data.Run("UPDATE tblClient SET cliCreated_dt = NULL WHERE cliClientID = 7")
        Shown(New Client(7, ""), "Main",
            Sub(form)
                ' Invoices newest first, the quote on its own page, the spend of the invoices alone.
                Assert.Equal({2, 1}, form.TblInvoiceDataGridView.Rows.Cast(Of DataGridViewRow).Select(Function(r) CInt(r.Cells(0).Value)))
                ' The type 2 row, ID 3, appears only in the quotes grid.
                Assert.Equal({3}, form.TblQuoteDataGridView.Rows.Cast(Of DataGridViewRow).Select(Function(r) CInt(r.Cells(0).Value)))
                ' The spend shown is 40 + 60 = 100 as currency with two decimals; the quote's 99
                ' is left out.
                Assert.Equal(FormatCurrency(100, 2), form.InvoiceTotalTextBox.Text)
                Assert.Equal({"Spring offer"}, form.QryMarketingSummaryBindingSource.Cast(Of DataRowView).Select(Function(r) r("Name")))
                Assert.True(form.CliNoMailCheckBox.Checked)
                Assert.Equal("Mr", form.CliTitleIDComboBox.Text)

                ' The business name is cleared while the last name remains, so the save still
                ' passes, and the name is stored as NULL.
                form.CliBusinessNameTextBox.Text = ""
                form.CliAdd1TextBox.Text = "2 Low Rd"
                form.CliNoMailCheckBox.Checked = False
                form.btnSave.PerformClick()
            End Sub)

        Dim saved As DataRow = Rows(_data, "SELECT * FROM tblClient WHERE cliClientID = 7")(0)
        Assert.Equal("2 Low Rd", saved("cliAdd1"))
        Assert.IsType(Of DBNull)(saved("cliBusinessName"))
        Assert.False(CBool(saved("cliNoMail")))
        ' The save writes the computed spend of 100 into cliClientTotalSpend, although the seeded
        ' row had no spend.
        Assert.Equal(100D, CDec(saved("cliClientTotalSpend")))
        Assert.IsType(Of DBNull)(saved("cliCreated_dt"))
    End Sub

    <Fact>
    Public Sub A_client_is_opened_by_its_reference_and_an_unknown_reference_opens_nothing()
        Arrange_Jones()
        ' With ID 0, the client is looked up by its reference instead.
        Shown(New Client(0, "000007"), "Main",
            Sub(form)
                Assert.Equal("Jones", form.CliClientLastNameTextBox.Text)
                form.btnCancel.PerformClick()
            End Sub)

        ' For a reference that matches no client, the form closes itself or never shows, so
        ' ShowDialog returns without any action. The check accepts either a disposed form or a
        ' hidden one.
        Dim unknown As New Client(0, "999999")
        Using owner As New Form With {.Name = "Main"}
            owner.Show()
            unknown.ShowDialog(owner)
        End Using
        Assert.True(unknown.IsDisposed OrElse Not unknown.Visible)
        ' The failed lookup adds no client row.
        Assert.Single(Rows(_data, "SELECT * FROM tblClient"))
    End Sub

    <Fact>
    Public Sub A_deleted_client_goes_with_its_invoices_and_its_appointments_are_unlinked()
        Arrange_Jones()
        ' Client 8 and its appointment show that the delete touches only client 7's rows.
        _data.Run("INSERT INTO tblClient (cliClientID, cliClientLastName, cliClientTypeID, cliSourceID) VALUES (8, 'Other', 1, 1)")
        _data.Run("INSERT INTO tblAppointment (appAppointmentID, appClientID, appSubject, appDescription, appStartDate, appEndDate) VALUES " &
                  "(1, 7, 'Carpets', 'Lounge', '2030-05-06 09:00:00', '2030-05-06 10:00:00'), (2, 8, 'Oven', 'Kitchen', '2030-05-07 09:00:00', '2030-05-07 10:00:00')")
        ' The deletion goes ahead, so the single confirmation box is answered yes.
        Dim result As DialogResult = Shown(New Client(7, ""), "Main", Sub(form) form.strpbtnDelete.PerformClick())

        Assert.Equal(DialogResult.OK, result)
        Assert.Equal({"Delete Client and Invoices?: Are you sure you want to delete this Client, and All associated Invoices?"}, _boxes.Shown)
        ' Only client 8 is left. Every invoice row, quote included, belonged to client 7, so none
        ' remain.
        Assert.Equal({8L}, Rows(_data, "SELECT cliClientID FROM tblClient").Cast(Of DataRow).Select(Function(r) r(0)))
        Assert.Empty(Rows(_data, "SELECT * FROM tblInvoice"))
        Dim appointments As DataRowCollection = Rows(_data, "SELECT appClientID, appDescription FROM tblAppointment ORDER BY appAppointmentID")
        ' Client 7's appointment is kept but unlinked: its client ID becomes 0 and "CLIENT
        ' DELETED!" is put before its description with no space. Client 8's appointment is
        ' unchanged.
        Assert.Equal({0L, "CLIENT DELETED!Lounge"}, appointments(0).ItemArray)
        Assert.Equal({8L, "Kitchen"}, appointments(1).ItemArray)
    End Sub

    <Fact>
    Public Sub An_invoice_made_from_the_client_is_listed_and_counted_in_its_spend()
        Arrange_Jones()
        Dim result As DialogResult = Shown(New Client(7, ""), "Main",
            Sub(form)
                ' opened counts the Invoice forms the handler dealt with; the button must open
                ' exactly one.
                Dim opened As Integer = Handling(Of Invoice)(Sub() form.NewToolStripButton.PerformClick(),
                    Sub(invoice)
                        ' The invoice form's owner is the client form itself.
                        Assert.Equal("Client", invoice.Owner.Name)
                        invoice.InvInvoiceSourceIDComboBox.SelectedValue = 1
                        invoice.InvInvoiceTermsIDComboBox.SelectedValue = 1
                        invoice.InvInvoiceDeliveryChargeTextBox.Text = "20"
                        ' Focus moves into the delivery charge box and then away from it, so the
                        ' box's leave handling runs before the save. The new invoice then totals
                        ' 20.
                        invoice.InvInvoiceDeliveryChargeTextBox.Focus()
                        invoice.InvInvoiceOurRefTextBox.Focus()
                        invoice.btnSave.PerformClick()
                    End Sub)
                Assert.Equal(1, opened)
                ' On return the grid lists three invoices, and the spend is 40 + 60 + 20 = 120.
                Assert.Equal(3, form.TblInvoiceDataGridView.RowCount)
                Assert.Equal(FormatCurrency(120, 2), form.InvoiceTotalTextBox.Text)
                form.btnCancel.PerformClick()
            End Sub)

        ' Closing the client writes the new spend (the client was saved before the invoice opened).
        Assert.Equal(DialogResult.OK, result)
        Assert.Equal(120D, CDec(Rows(_data, "SELECT cliClientTotalSpend FROM tblClient WHERE cliClientID = 7")(0)(0)))
        ' The copied invoice is type 1 like the other two, so client 7 now has three.
        Assert.Equal(3, Rows(_data, "SELECT * FROM tblInvoice WHERE invClientID = 7 AND invInvoiceTypeID = 1").Count)
    End Sub

    <Fact>
    Public Sub An_invoice_opened_from_the_client_list_is_the_one_chosen()
        Arrange_Jones()
        Shown(New Client(7, ""), "Main",
            Sub(form)
                ' The grid lists the newest invoice first, so row 1 is invoice ID 1, number '2'. A
                ' cell is set so that row becomes current.
                form.TblInvoiceDataGridView.CurrentCell = form.TblInvoiceDataGridView.Rows(1).Cells(1)
                Dim opened As Integer = Handling(Of Invoice)(Sub() form.OpenToolStripButton.PerformClick(),
                    Sub(invoice)
                        ' The invoice opens on ID 1, and its navigator counts only the client's
                        ' two type 1 invoices, not the quote.
                        Assert.Equal({"1", "2", "of 2 Invoices"}, {invoice.InvInvoiceIDTextBox.Text, invoice.InvInvoiceNumberTextBox.Text, invoice.BindingNavigatorCountItem.Text})
                        invoice.btnCancel.PerformClick()
                    End Sub)
                Assert.Equal(1, opened)
                form.btnCancel.PerformClick()
            End Sub)
    End Sub

    <Fact>
    Public Sub A_copied_invoice_gets_the_next_number_todays_date_and_the_lines()
        ' The test expects the copy's number 1003 to be this start number, 1000, plus the copy's
        ' sequence, 3, which follows the highest existing sequence, 2.
        _data.Run("UPDATE tblSettings SET tblSetInvStartNum = 1000")
        Arrange_Jones()
        ' The lines go on invoice 2, the newest one. It is the grid's first and current row, so it
        ' is the invoice the Copy button copies, with its total of 60.
        _data.Run("INSERT INTO tblInvoiceDetails (detInvoiceID, detDetailsServiceID, detDetailsServiceDesc, detDetailsTotal) VALUES (2, 1, 'Lounge', 40), (2, 2, 'Sofa', 20)")
        Shown(New Client(7, ""), "Main",
            Sub(form)
                form.CopyToolStripButton.PerformClick()
                Assert.Equal(3, form.TblInvoiceDataGridView.RowCount)
                form.btnCancel.PerformClick()
            End Sub)

        Dim copy As DataRow = Rows(_data, "SELECT * FROM tblInvoice WHERE invInvoiceID > 3")(0)
        Assert.Equal({7L, 1L, 3L, "1003", 60D}, {copy("invClientID"), copy("invInvoiceTypeID"), copy("invSeqInv"), copy("invInvoiceNumber"), CDec(copy("invInvoiceTotal"))})
        Assert.Equal(Today, CDate(copy("invInvoiceCreated_dt")).Date)
        ' Both lines are copied in their original order.
        Assert.Equal({"Lounge", "Sofa"}, Rows(_data, "SELECT detDetailsServiceDesc FROM tblInvoiceDetails WHERE detInvoiceID = " & copy("invInvoiceID").ToString() & " ORDER BY detDetailsID").Cast(Of DataRow).Select(Function(r) r(0)))
        ' The lines of the source invoice are kept.
        Assert.Equal(2, Rows(_data, "SELECT * FROM tblInvoiceDetails WHERE detInvoiceID = 2").Count)
    End Sub

    <Fact>
    Public Sub A_job_scheduled_from_the_client_is_booked_in_the_calendar_for_the_client()
        Arrange_Jones()
        ' gblIsEval is shared global state, so the Finally block resets it and it cannot affect
        ' other tests.
        gblIsEval = True
        Try
            Shown(New Client(7, ""), "Main",
                Sub(form)
                    ' With gblIsEval set and the form opened from the main window, the Schedule
                    ' button is shown.
                    Assert.True(form.stpbtnSchedule.Visible)
                    Dim booked As Integer = Handling(Of frmCalendar)(Sub() form.stpbtnSchedule.PerformClick(),
                        Sub(calendar)
                            ' The appointment form opened from the calendar is confirmed at once
                            ' with OK, keeping its default values.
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
        Assert.Equal(7L, appointment("appClientID"))
        ' The subject joins the reference, business name, title, first name and last name, each
        ' followed by a space.
        Assert.Equal("000007 Jones Ltd Mr John Jones ", appointment("appSubject"))
        ' The start equals Today exactly, so the new appointment begins at midnight.
        Assert.Equal(Today, CDate(appointment("appStartDate")))
        ' The client ID the calendar used for the booking is back to 0 afterwards.
        Assert.Equal(0, gblAppClientID)
    End Sub

    <Fact>
    Public Sub An_appointment_linked_to_a_client_picked_is_saved_with_it_and_opens_that_client()
        Arrange_Jones()
        _data.Run("INSERT INTO tblClient (cliClientID, cliClientLastName) VALUES (8, 'Adams')")
        gblIsEval = True
        Try
            Using calendar As New frmCalendar
                ' The calendar is shown so the appointment form has a working scheduler to add to.
                calendar.Show()
                Dim apt As DevExpress.XtraScheduler.Appointment = calendar.SchedulerStorage1.CreateAppointment(DevExpress.XtraScheduler.AppointmentType.Normal)
                apt.Start = New Date(2030, 5, 6, 9, 0, 0)
                apt.End = apt.Start.AddHours(1)
                ' The appointment form of the main window's calendar, which offers the client buttons.
                Shown(New frmAppointment(calendar.calCalendar, apt, False), "Main",
                    Sub(frmApp)
                        Dim btnClient As Button = CType(frmApp.Controls.Find("btnClient", True)(0), Button)
                        Handling(Of frmSelectClient)(Sub() btnClient.PerformClick(),
                            Sub(list)
                                ' Row 1 of the picker is expected to be client 7, as the later
                                ' asserts on the opened client show.
                                list.TblClientDataGridView.CurrentCell = list.TblClientDataGridView.Rows(1).Cells(1)
                                list.btnSelect.PerformClick()
                            End Sub)
                        ' Once a client is picked, the button changes to "View Client" and opens
                        ' that client.
                        Assert.Equal("View Client", btnClient.Text)
                        Dim viewed As Integer = Handling(Of Client)(Sub() btnClient.PerformClick(),
                            Sub(form)
                                Assert.Equal({"Jones", "frmAppointment"}, {form.CliClientLastNameTextBox.Text, form.Owner.Name})
                                ' Opened from an appointment, the client form, owned by
                                ' frmAppointment, hides Schedule and disables Delete.
                                Assert.False(form.stpbtnSchedule.Visible)
                                Assert.False(form.strpbtnDelete.Enabled)
                                form.btnCancel.PerformClick()
                            End Sub)
                        Assert.Equal(1, viewed)
                        CType(frmApp.Controls.Find("btnOk", True)(0), Button).PerformClick()
                    End Sub)
            End Using
        Finally
            gblIsEval = False
        End Try

        ' OK saves the appointment linked to the picked client, 7.
        Assert.Equal(7L, Rows(_data, "SELECT appClientID FROM tblAppointment")(0)(0))
    End Sub

    <Fact>
    Public Sub A_new_client_named_like_an_existing_one_can_switch_to_it()
        Arrange_Jones()
        Shown(New Client(0), "Main",
            Sub(form)
                ' "jon" matches the stored last name regardless of case, so the duplicates page
                ' opens with nothing selected yet. Adding a first name that does not match hides
                ' it, and clearing that name brings it back.
                form.CliClientLastNameTextBox.Text = "jon"
                Assert.True(form.pagesDuplicates.Visible)
                Assert.Equal("No Client selected", form.lblDuplicateSelected.Text)
                form.CliClientFirstNameTextBox.Text = "Ann"
                Assert.False(form.pagesDuplicates.Visible)
                form.CliClientFirstNameTextBox.Text = ""

                ' A click on the found client's row, then Load.
                Dim table As DataGridView = form.grdDuplicates.Controls.OfType(Of Control).SelectMany(Function(c) c.Controls.OfType(Of DataGridView)().Concat(If(TypeOf c Is DataGridView, {DirectCast(c, DataGridView)}, {}))).First()
                ' DataGridView has no public way to raise a cell click, so the protected
                ' OnCellClick is called for column 1 of row 0.
                GetType(DataGridView).GetMethod("OnCellClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(table, {New DataGridViewCellEventArgs(1, 0)})
                ' The label joins the found client's business, first and last names.
                Assert.Equal("Selected Client: Jones Ltd John Jones", form.lblDuplicateSelected.Text)
                form.btnDuplicateLoad.PerformClick()
                ' Load replaces the unsaved new client with client 7 and hides the duplicates
                ' page, so no second client is stored.
                Assert.Equal({"7", "Jones"}, {form.CliClientIDTextBox.Text, form.CliClientLastNameTextBox.Text})
                Assert.False(form.pagesDuplicates.Visible)
                form.btnCancel.PerformClick()
            End Sub)

        Assert.Single(Rows(_data, "SELECT * FROM tblClient"))
    End Sub

    <Fact>
    Public Sub The_client_files_folder_is_made_listed_and_a_file_in_it_deleted()
        Arrange_Jones()
        Dim root As String = IO.Path.Combine(_data.Folder, "Files")
        ' The files root comes from the settings. The client's folder goes below it in
        ' "CleanersMate Files", named by its reference, " - ", and its business name.
        _data.Run("UPDATE tblSettings SET tblSetFilesLoc = '" & root & "'")
        Dim folder As String = IO.Path.Combine(root, "CleanersMate Files", "000007 - Jones Ltd")
        gblIsEval = True
        Try
            Shown(New Client(7, ""), "Main",
                Sub(form)
                    form.tabClientExtras.SelectedTab = form.pgeFiles
                    Assert.True(form.pnlCreateClientFolder.Visible)
                    ' The protected OnLinkClicked is called for the link's first Link, the same as
                    ' a user clicking it.
                    GetType(LinkLabel).GetMethod("OnLinkClicked", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(form.lnkFileCreateFolder, {New LinkLabelLinkClickedEventArgs(form.lnkFileCreateFolder.Links(0))})
                    Assert.True(IO.Directory.Exists(folder))
                    Assert.True(form.toolFiles.Visible)

                    ' The tree lists the folder's files; the one focused is deleted once confirmed.
                    IO.File.WriteAllText(IO.Path.Combine(folder, "quote.txt"), "x")
                    IO.Directory.CreateDirectory(IO.Path.Combine(folder, "Photos"))
                    form.tabClientExtras.SelectedTab = form.pgeQuotes
                    ' Switching tabs away and back reloads the tree, so it picks up the file and
                    ' folder made on disk.
                    form.tabClientExtras.SelectedTab = form.pgeFiles
                    Assert.Equal({"Photos", "quote.txt"}, form.treeFiles.Nodes.Cast(Of TreeNode).Select(Function(n) n.Text))
                    form.treeFiles.SelectedNode = form.treeFiles.Nodes(1)
                    ' The focused node's file is deleted after the confirmation box, and the tree
                    ' is relisted.
                    form.filesDeleteButton.PerformClick()
                    Assert.Equal({"Photos"}, form.treeFiles.Nodes.Cast(Of TreeNode).Select(Function(n) n.Text))
                    form.btnCancel.PerformClick()
                End Sub)
        Finally
            gblIsEval = False
        End Try

        Assert.False(IO.File.Exists(IO.Path.Combine(folder, "quote.txt")))
        Assert.Equal({"Permanently Delete this File?: Are you sure you want to delete this file from your computer?"}, _boxes.Shown)
        ' After the dialog closes, client 7's record holds the path of the folder that was made.
        Assert.Equal(root & "\CleanersMate Files\000007 - Jones Ltd", Rows(_data, "SELECT cliFilesLoc FROM tblClient WHERE cliClientID = 7")(0)(0))
    End Sub

    <Fact>
    Public Sub A_file_is_added_to_the_folder_focused_and_a_picture_clicked_is_previewed()
        Arrange_Jones()
        ' Here cliFilesLoc points straight at a folder, not at one under a files root.
        Dim folder As String = IO.Path.Combine(_data.Folder, "000007 - Jones Ltd")
        IO.Directory.CreateDirectory(IO.Path.Combine(folder, "Photos"))
        Using picture As New Bitmap(4, 4)
            picture.Save(IO.Path.Combine(folder, "room.png"))
        End Using
        Dim added As String = IO.Path.Combine(_data.Folder, "quote.txt")
        IO.File.WriteAllText(added, "x")
        _data.Run("UPDATE tblClient SET cliFilesLoc = '" & folder & "' WHERE cliClientID = 7")
        ' FileDialogs is given the path of the file to add, which ends up copied into the folder.
        Using dialogs As New FileDialogs(added)
            Shown(New Client(7, ""), "Main",
                Sub(form)
                    form.tabClientExtras.SelectedTab = form.pgeFiles
                    ' Nothing clicked yet: the first node listed is the one focused.
                    form.filesAddButton.PerformClick()
                    ' The added file went into Photos, the first node, which the last asserts
                    ' check; room.png is found by its text.
                    Dim room As TreeNode = form.treeFiles.Nodes.Cast(Of TreeNode).Single(Function(n) n.Text = "room.png")
                    Dim args As New MouseEventArgs(MouseButtons.Left, 1, room.Bounds.X + 2, room.Bounds.Y + 2, 0)
                    ' The mouse-down and click are raised 2 pixels inside the node's bounds, so
                    ' the tree picks that node as the one clicked.
                    GetType(Control).GetMethod("OnMouseDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(form.treeFiles, {args})
                    GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(form.treeFiles, {args})
                    ' The preview loads the picture from its full path.
                    Assert.Equal(IO.Path.Combine(folder, "room.png"), form.pictFilePreview.ImageLocation)
                    form.btnCancel.PerformClick()
                End Sub)
        End Using

        Assert.True(IO.File.Exists(IO.Path.Combine(folder, "Photos", "quote.txt")))
        ' Neither the add nor the preview raised a message box.
        Assert.Empty(_boxes.Shown)
    End Sub

End Class
