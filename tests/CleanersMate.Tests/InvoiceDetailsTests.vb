Imports Xunit
Imports CleanersMate

''' <summary>
''' The invoice line form as the invoice opens it (New InvoiceDetails(invoice, line), shown
''' modally), the service list it edits, and the small forms beside it: the invoice picker, the
''' login and the about box.
''' </summary>
Public Class InvoiceDetailsTests
    Implements IDisposable

    ''' <summary>
    ''' A fresh database for each test; the message box capture is disposed before it.
    ''' </summary>
    Private ReadOnly _data As New TestData
    Private ReadOnly _boxes As New MessageBoxes

    ''' <summary>
    ''' Client 7 has invoice 1 (type 1) and invoices 2 and 3 (type 2, which the picker lists as
    ''' quotes). Invoice 1's single line is 25 × 2 = 50 for service 1.
    ''' </summary>
    Public Sub New()
        _data.Run("INSERT INTO tblClient (cliClientID, cliClientLastName) VALUES (7, 'Jones')")
        _data.Run("INSERT INTO tblInvoice (invInvoiceID, invClientID, invInvoiceTypeID, invInvoiceNumber, invInvoiceCreated_dt) VALUES " &
                  "(1, 7, 1, '12', '2020-04-01 00:00:00'), (2, 7, 2, '5', '2020-05-01 00:00:00'), (3, 7, 2, '6', '2020-06-01 00:00:00')")
        _data.Run("INSERT INTO tblInvoiceDetails (detDetailsID, detInvoiceID, detDetailsServiceID, detDetailsServiceDesc, detDetailsServicePrice, detDetailsQuantity, detDetailsTotal) VALUES (1, 1, 1, 'Lounge', 25, 2, 50)")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        _boxes.Dispose()
        _data.Dispose()
    End Sub

    <Fact>
    Public Sub A_line_without_a_service_is_not_saved()
        Shown(New InvoiceDetails(1, 1), "Invoice",
            Sub(line)
                ' The loaded line shows service 1 by name, and the total as currency with 2
                ' decimals.
                Assert.Equal({"Carpet Cleaning", "Lounge", FormatCurrency(50, 2)}, {line.DetDetailsServiceIDComboBox.Text, line.DetDetailsServiceDescTextBox.Text, line.DetDetailsTotalTextBox.Text})
                line.btnClear.PerformClick()
                ' Clear empties the service and description and puts the quantity at 0.
                Assert.Equal({"", "", 0D}, {line.DetDetailsServiceIDComboBox.Text, line.DetDetailsServiceDescTextBox.Text, line.DetDetailsQuantityNumericUpDown.Value})
                line.btnSave.PerformClick()
                ' A save without a service is refused and the form stays open. Cancel then closes
                ' it without writing anything.
                Assert.True(line.Visible)
                line.btnCancel.PerformClick()
            End Sub)

        Assert.Equal({"Required Field: Please Select a Service"}, _boxes.Shown)
        ' The stored description is unchanged, so neither the refused save nor the cancel wrote to
        ' the database.
        Assert.Equal("Lounge", Rows(_data, "SELECT detDetailsServiceDesc FROM tblInvoiceDetails")(0)(0))
    End Sub

    <Fact>
    Public Sub A_price_that_is_no_amount_is_not_saved_from_the_navigator()
        Shown(New InvoiceDetails(1, 1), "Invoice",
            Sub(line)
                ' Text that is not an amount. Click goes through the strip's ItemClicked and then
                ' the item's Click, as a mouse does, so the save handler sees the bad price.
                line.DetDetailsServicePriceTextBox.Text = "abc"
                Click(line.TblInvoiceDetailsBindingNavigatorSaveItem)
                line.btnCancel.PerformClick()
            End Sub)

        Assert.Equal({"Cannot Save Record!: Please check the form for errors"}, _boxes.Shown)
    End Sub

    <Fact>
    Public Sub A_second_line_added_from_the_line_navigator_is_saved_with_the_first()
        ' The first line's description is edited before a second line is added. Both are to be
        ' written by the one save.
        Dim result As DialogResult = Shown(New InvoiceDetails(1, 1), "Invoice",
            Sub(line)
                line.DetDetailsServiceDescTextBox.Text = "Lounge and hall"
                Click(line.BindingNavigatorAddNewItem)
                ' The new line is blank, with quantity 0, but already carries invoice id 1.
                Assert.Equal({"", "1", 0D}, {line.DetDetailsServiceDescTextBox.Text, line.DetInvoiceIDTextBox.Text, line.DetDetailsQuantityNumericUpDown.Value})
                ' Service 3, price 12 and quantity 1 give a total of 12 × 1 = 12.
                line.DetDetailsServiceIDComboBox.SelectedValue = 3
                line.DetDetailsServicePriceTextBox.Text = "12"
                line.DetDetailsQuantityNumericUpDown.Value = 1
                line.btnSave.PerformClick()
            End Sub)

        ' OK tells the invoice that lines were saved.
        Assert.Equal(DialogResult.OK, result)
        Dim lines As DataRowCollection = Rows(_data, "SELECT detDetailsServiceDesc, detDetailsServiceID, detDetailsTotal FROM tblInvoiceDetails WHERE detInvoiceID = 1 ORDER BY detDetailsID")
        Assert.Equal("Lounge and hall", lines(0)(0))
        ' SQLite integers read back as Long, so service 3 is compared as 3L.
        Assert.Equal({3L, 12D}, {lines(1)(1), CDec(lines(1)(2))})
    End Sub

    <Fact>
    Public Sub An_edited_line_keeps_the_totals_of_its_new_quantity()
        ' VAT switched on (-1), so line totals get a VAT figure.
        _data.Run("UPDATE tblSettings SET tblSetVAT = -1")
        _data.Run("INSERT INTO tblInvoiceDetails (detDetailsID, detInvoiceID, detDetailsServiceID, detDetailsServicePrice, detDetailsQuantity, detDetailsTotal, detDetailsVAT, detDetailsVATValue) VALUES (2, 2, 1, 60, 1, 60, 12, 20)")
        ' The line of a later invoice: Mono's list began its edit on the first invoice's line.
        Shown(New InvoiceDetails(2, 2), "Invoice",
            Sub(line)
                ' Focus enters the quantity, the value changes, and focus leaves, as a user's edit
                ' does. The totals are then expected to be recalculated.
                line.DetDetailsQuantityNumericUpDown.Focus()
                line.DetDetailsQuantityNumericUpDown.Value = 3
                line.DetDetailsServiceDescTextBox.Focus()
                ' 60 × 3 = 180, and 20% of 180 = 36.
                Assert.Equal({FormatCurrency(36, 2), FormatCurrency(180, 2)}, {line.DetDetailsVATTextBox.Text, line.DetDetailsTotalTextBox.Text})
                line.btnSave.PerformClick()
            End Sub)

        ' All three stored values are converted to Decimal, whatever numeric type SQLite returns.
        Assert.Equal({3D, 36D, 180D}, Rows(_data, "SELECT detDetailsQuantity, detDetailsVAT, detDetailsTotal FROM tblInvoiceDetails WHERE detDetailsID = 2")(0).ItemArray.Select(Function(v) CDec(v)))
    End Sub

    <Fact>
    Public Sub A_single_digit_typed_in_the_quantity_after_it_was_left_is_saved()
        Shown(New InvoiceDetails(1, 1), "Invoice",
            Sub(line)
                ' 5 is typed, the box is left, then 6 is typed and saved without leaving. The save
                ' is expected to take the 6 still in the box's text.
                line.DetDetailsQuantityNumericUpDown.Focus()
                line.DetDetailsQuantityNumericUpDown.Text = "5"
                line.DetDetailsServiceDescTextBox.Focus()
                line.DetDetailsQuantityNumericUpDown.Focus()
                line.DetDetailsQuantityNumericUpDown.Text = "6"
                line.btnSave.PerformClick()
            End Sub)

        ' 25 × 6 = 150; the price comes from the line loaded at the start.
        Assert.Equal({6D, 150D}, Rows(_data, "SELECT detDetailsQuantity, detDetailsTotal FROM tblInvoiceDetails WHERE detDetailsID = 1")(0).ItemArray.Select(Function(v) CDec(v)))
    End Sub

    <Fact>
    Public Sub Deleting_the_last_line_tells_the_invoice_so()
        ' Deleting the invoice's only line, after a confirmation box, closes the form with Yes so
        ' the invoice knows it has no lines left.
        Dim result As DialogResult = Shown(New InvoiceDetails(1, 1), "Invoice", Sub(line) Click(line.BindingNavigatorDeleteItem))

        Assert.Equal(DialogResult.Yes, result)
        Assert.Equal({"Delete Record: Are you sure you want to delete this record"}, _boxes.Shown)
        Assert.Empty(Rows(_data, "SELECT * FROM tblInvoiceDetails"))
    End Sub

    <Fact>
    Public Sub A_service_added_from_a_line_is_saved_and_offered_to_the_line()
        Shown(New InvoiceDetails(1, 0), "Invoice",
            Sub(line)
                ' btnServices opens frmServices modally. Handling hands it to the routine once and
                ' returns 1 when that happened.
                Dim edited As Integer = Handling(Of frmServices)(Sub() line.btnServices.PerformClick(),
                    Sub(services)
                        Click(services.BindingNavigatorAddNewItem)
                        services.PlServiceValueTextBox.Text = "Rug Cleaning"
                        services.PlServiceDescriptionTextBox.Text = "Rugs washed"
                        services.PlServicePriceTextBox.Text = "15"
                        services.btnSave.PerformClick()
                    End Sub)
                Assert.Equal(1, edited)
                ' After the services form closes, the line's service list includes the new
                ' service.
                Assert.Contains("Rug Cleaning", line.DetDetailsServiceIDComboBox.Items.Cast(Of DataRowView).Select(Function(r) CStr(r("plServiceValue"))))
                ' The line is cancelled, but the service was already saved by its own form.
                line.btnCancel.PerformClick()
            End Sub)

        Dim service As DataRow = Rows(_data, "SELECT * FROM plService WHERE plServiceValue = 'Rug Cleaning'")(0)
        ' The new service is stored with order 6, and its price reads back as 15.
        Assert.Equal({"Rugs washed", 15D, 6L}, {service("plServiceDescription"), CDec(service("plServicePrice")), service("plServiceOrder")})
        ' Service 1 keeps its name, so the new row did not overwrite the record shown when the
        ' form opened.
        Assert.Equal("Carpet Cleaning", Rows(_data, "SELECT plServiceValue FROM plService WHERE plServiceID = 1")(0)(0))
    End Sub

    <Fact>
    Public Sub A_price_typed_is_kept_when_the_navigator_moves_to_another_service()
        ' The owner is named "InvoiceDetails", as when the line form opens the services list.
        Shown(New frmServices, "InvoiceDetails",
            Sub(services)
                services.PlServicePriceTextBox.Focus()
                services.PlServicePriceTextBox.Text = "45"
                ' The price is typed into the first service, Carpet Cleaning, and the navigator
                ' moves on before any save. The typed value is expected to stay with that service.
                Click(services.BindingNavigatorMoveNextItem)
                services.btnSave.PerformClick()
            End Sub)

        Assert.Equal(45D, CDec(Rows(_data, "SELECT plServicePrice FROM plService WHERE plServiceValue = 'Carpet Cleaning'")(0)(0)))
    End Sub

    <Fact>
    Public Sub A_single_digit_typed_in_the_order_after_it_was_left_is_saved()
        ' The same typed-then-left-then-typed sequence as the quantity test, here on the service
        ' order. The last digit typed, 8, is expected to be saved.
        Shown(New frmServices, "InvoiceDetails",
            Sub(services)
                services.PlServiceOrderNumericUpDown.Focus()
                services.PlServiceOrderNumericUpDown.Text = "7"
                services.PlServicePriceTextBox.Focus()
                services.PlServiceOrderNumericUpDown.Focus()
                services.PlServiceOrderNumericUpDown.Text = "8"
                services.btnSave.PerformClick()
            End Sub)

        Assert.Equal(8L, Rows(_data, "SELECT plServiceOrder FROM plService WHERE plServiceID = 1")(0)(0))
    End Sub

    <Fact>
    Public Sub A_service_deleted_is_gone_once_saved_unless_an_invoice_line_has_it()
        Shown(New frmServices, "InvoiceDetails",
            Sub(services)
                ' Position 4 is the fifth service. Its deletion is confirmed by a box and written
                ' by Save.
                services.PlServiceBindingSource.Position = 4
                Assert.Equal("Hard Floor Cleaning", services.PlServiceValueTextBox.Text)
                Click(services.BindingNavigatorDeleteItem)
                services.btnSave.PerformClick()
            End Sub)

        Assert.Equal({"Delete Service: Are you sure you want to Delete this Service?"}, _boxes.Shown)
        ' The five services of the template drop to four.
        Assert.Equal(4, Rows(_data, "SELECT * FROM plService").Count)
        Assert.Empty(Rows(_data, "SELECT * FROM plService WHERE plServiceValue = 'Hard Floor Cleaning'"))

        ' The first service is on the invoice's line.
        _boxes.Shown.Clear()
        Shown(New frmServices, "InvoiceDetails",
            Sub(services)
                ' Service 1 is on invoice 1's line, so deleting it and saving fails with an error
                ' box.
                services.PlServiceBindingSource.Position = 0
                Click(services.BindingNavigatorDeleteItem)
                services.btnSave.PerformClick()
                ' The failed save leaves the list open, to be put right or cancelled.
                Assert.True(services.Visible)
                services.btnCancel.PerformClick()
            End Sub)

        Assert.Equal("Error Saving Services: You cannot save this changes as the deleted Service is attached to existing Invoices", _boxes.Shown.Last())
        ' The refused save leaves all four services in place.
        Assert.Equal(4, Rows(_data, "SELECT * FROM plService").Count)
    End Sub

    <Fact>
    Public Sub The_invoice_picker_offers_quotes_then_invoices_newest_first()
        ' The picker opens over an owner named "frmAppointment" and lists quotes first, under a
        ' quote title.
        Dim result As DialogResult = Shown(New frmSelectInvoice, "frmAppointment",
            Sub(picker)
                Dim grid As DataGridView = picker.TblInvoiceDataGridView
                Assert.Equal("Please Select a Quote", picker.Text)
                ' The first cell holds the id; quote 3 was created after quote 2 and is listed
                ' first.
                Assert.Equal({3, 2}, grid.Rows.Cast(Of DataGridViewRow).Select(Function(r) CInt(r.Cells(0).Value)))
                picker.rdoInvoices.Checked = True
                Assert.Equal("Please Select an Invoice", picker.Text)
                ' Choosing invoices lists invoice 1 alone and retitles the form.
                Assert.Equal({1}, grid.Rows.Cast(Of DataGridViewRow).Select(Function(r) CInt(r.Cells(0).Value)))
                ' Select takes the current row, and the test expects its id in gblSelectedInvoice.
                picker.btnSelect.PerformClick()
            End Sub)

        Assert.Equal(DialogResult.OK, result)
        Assert.Equal(1, gblSelectedInvoice)
    End Sub

    <Fact>
    Public Sub A_second_user_logs_in_with_the_password_only()
        ' A second user with a password, so the login has a choice of users.
        _data.Run("INSERT INTO tblUsers (tblUsersID, tblUsersName, tblUsersPassword) VALUES (2, 'Sam', 'secret')")
        Dim result As DialogResult = Shown(New frmLogin, "Main",
            Sub(login)
                login.TblUsersIDComboBox.SelectedValue = 2
                ' DropDownClosed is raised through reflection, as when the user closes the list
                ' after picking user 2.
                GetType(ComboBox).GetMethod("OnDropDownClosed", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(login.TblUsersIDComboBox, {EventArgs.Empty})
                login.txtPassword.Text = "wrong"
                login.btnOK.PerformClick()
                ' The wrong password keeps the form open and shows one box.
                Assert.True(login.Visible)
                login.txtPassword.Text = "secret"
                login.btnOK.PerformClick()
            End Sub)

        Assert.Equal(DialogResult.OK, result)
        Assert.Equal({"Incorrect Password: You have entered an incorrect password for the selected user."}, _boxes.Shown)
        ' The logged-in user is kept in glbIntUser.
        Assert.Equal(2, glbIntUser)
    End Sub

    <Fact>
    Public Sub Of_several_users_the_one_shown_by_name_is_logged_in_with_Ok()
        _data.Run("INSERT INTO tblUsers (tblUsersID, tblUsersName, tblUsersPassword) VALUES (2, 'Sam', 'secret')")
        Dim result As DialogResult = Shown(New frmLogin, "Main",
            Sub(login)
                ' With several users the combo first shows Administrator, user 1, and OK logs in
                ' user 1 with no password typed.
                Assert.Equal("Administrator", login.TblUsersIDComboBox.Text)
                login.btnOK.Focus()
                login.btnOK.PerformClick()
            End Sub)

        Assert.Equal(DialogResult.OK, result)
        Assert.Equal(1, glbIntUser)
    End Sub

    <Fact>
    Public Sub A_single_user_is_logged_in_without_a_password()
        ' The built-in user, then a user kept in its place.
        For Each user As Integer In {1, 2}
            If user = 2 Then _data.Run("UPDATE tblUsers SET tblUsersID = 2")
            ' glbIntUser is reset so the assertion sees the value this pass set.
            glbIntUser = 0
            Using owner As New Form With {.Name = "Main"}, login As New frmLogin
                owner.Show()
                ' ShowDialog is called directly rather than through Shown, because no form is
                ' handed a routine here. The test expects the login to return OK on its own.
                Assert.Equal(DialogResult.OK, login.ShowDialog(owner))
            End Using
            Assert.Equal(user, glbIntUser)
        Next
    End Sub

    <Fact>
    Public Sub The_about_box_names_the_program_its_version_and_its_evaluation()
        Shown(New frmAbout, "frmSettings",
            Sub(about)
                Assert.Equal("About CleanersMate", about.Text)
                ' The version shown is the one of the assembly that holds Client.
                Assert.Equal("Version " & GetType(Client).Assembly.GetName().Version.ToString(), about.LabelVersion.Text)
                ' The about box reports an evaluation while no licence is installed.
                Assert.Equal("Evaluation Version", about.labelLicense.Text)
                about.OKButton.PerformClick()
            End Sub)
    End Sub

End Class
