Imports Xunit
Imports CleanersMate

''' <summary>
''' The client record form as the program opens it (New Client(id, ref), shown modally over its
''' owner): a client created, edited and deleted, its lists, its duplicates check, its files folder,
''' and the invoices, quotes and appointments started from it.
''' </summary>
Public Class ClientTests
    Implements IDisposable

    Private ReadOnly _data As New TestData
    Private ReadOnly _boxes As New MessageBoxes

    Public Sub Dispose() Implements IDisposable.Dispose
        _boxes.Dispose()
        _data.Dispose()
    End Sub

    ''' <summary>Client 7, Mr John Jones, domestic, by recommendation, with no mail, two invoices and a quote.</summary>
    Private Sub Arrange_Jones()
        _data.Run("INSERT INTO tblClient (cliClientID, cliClientRef, cliTitleID, cliClientFirstName, cliClientLastName, cliBusinessName, cliPostCode, cliClientTypeID, cliSourceID, cliNoMail, cliCreated_dt) " &
                  "VALUES (7, '000007', 2, 'John', 'Jones', 'Jones Ltd', 'LS1 1AA', 1, 1, -1, '2020-03-01 00:00:00')")
        _data.Run("INSERT INTO tblInvoice (invInvoiceID, invClientID, invInvoiceTypeID, invInvoiceNumber, invInvoiceTotal, invInvoiceCreated_dt, invInvoiceSourceID, invInvoiceTermsID, invSeqInv) VALUES " &
                  "(1, 7, 1, '2', 40, '2020-04-01 00:00:00', 1, 1, 1), (2, 7, 1, '3', 60, '2020-05-01 00:00:00', 1, 1, 2), (3, 7, 2, '2', 99, '2020-06-01 00:00:00', 1, 1, NULL)")
    End Sub

    Private Shared Sub Fill_Required(ByVal form As Client, ByVal lastName As String)
        form.CliClientLastNameTextBox.Text = lastName
        form.CliClientTypeIdComboBox.SelectedValue = 2
        form.CliSourceIDComboBox.SelectedValue = 3
    End Sub

    <Fact>
    Public Sub A_new_client_is_saved_with_its_reference_lists_and_created_date()
        _data.Run("INSERT INTO tblClient (cliClientID, cliClientLastName) VALUES (41, 'Brown')")
        Dim result As DialogResult = Shown(New Client(0), "Main",
            Sub(form)
                Assert.Equal("000042", form.CliClientRefTextBox.Text)
                form.CliTitleIDComboBox.SelectedValue = 3
                form.CliClientFirstNameTextBox.Text = "Ann"
                form.CliNotesTextBox.Text = "Back door"
                Fill_Required(form, "Smith")
                form.btnSave.PerformClick()
            End Sub)

        Assert.Equal(DialogResult.OK, result)
        Dim saved As DataRow = Rows(_data, "SELECT * FROM tblClient WHERE cliClientLastName = 'Smith'")(0)
        Assert.Equal(42L, saved("cliClientID"))
        Assert.Equal("000042", saved("cliClientRef"))
        Assert.Equal({3L, "Ann", 2L, 3L, "Back door"}, {saved("cliTitleID"), saved("cliClientFirstName"), saved("cliClientTypeID"), saved("cliSourceID"), saved("cliNotes")})
        Assert.False(CBool(saved("cliNoMail")))
        Assert.Equal(Today, CDate(saved("cliCreated_dt")).Date)
        Assert.IsType(Of DBNull)(saved("cliBusinessName"))
        Assert.Empty(_boxes.Shown)
    End Sub

    <Fact>
    Public Sub A_client_without_a_name_type_or_source_is_not_saved()
        Shown(New Client(0), "Main",
            Sub(form)
                form.btnSave.PerformClick()
                form.CliClientLastNameTextBox.Text = "Smith"
                form.btnSave.PerformClick()
                form.CliClientTypeIdComboBox.SelectedValue = 2
                form.btnSave.PerformClick()
                Assert.True(form.Visible)
                form.btnCancel.PerformClick()
            End Sub)

        Assert.Equal({"Required Fields: Please enter at least one of the following: Business Name or Last Name",
                      "Required Field: Please Select a Client Type", "Required Field: Please Select a Client Source"}, _boxes.Shown)
        Assert.Empty(Rows(_data, "SELECT * FROM tblClient"))
    End Sub

    <Fact>
    Public Sub A_client_opens_with_its_invoices_quotes_and_mailings_and_is_saved_as_edited()
        Arrange_Jones()
        _data.Run("INSERT INTO tblMarketing (mrkMarketingID, mrkName, mrkDate, mrkMarketingTypeID) VALUES (5, 'Spring offer', '2021-03-01 00:00:00', 1), (6, 'Other', '2021-03-01 00:00:00', 1)")
        _data.Run("INSERT INTO lnkClientMarketing (lnkCliMrkClientID, lnkCliMrkMarkID) VALUES (7, 5), (8, 6)")
        Shown(New Client(7, ""), "Main",
            Sub(form)
                ' Invoices newest first, the quote on its own page, the spend of the invoices alone.
                Assert.Equal({2, 1}, form.TblInvoiceDataGridView.Rows.Cast(Of DataGridViewRow).Select(Function(r) CInt(r.Cells(0).Value)))
                Assert.Equal({3}, form.TblQuoteDataGridView.Rows.Cast(Of DataGridViewRow).Select(Function(r) CInt(r.Cells(0).Value)))
                Assert.Equal(FormatCurrency(100, 2), form.InvoiceTotalTextBox.Text)
                Assert.Equal({"Spring offer"}, form.QryMarketingSummaryBindingSource.Cast(Of DataRowView).Select(Function(r) r("Name")))
                Assert.True(form.CliNoMailCheckBox.Checked)
                Assert.Equal("Mr", form.CliTitleIDComboBox.Text)

                form.CliBusinessNameTextBox.Text = ""
                form.CliAdd1TextBox.Text = "2 Low Rd"
                form.CliNoMailCheckBox.Checked = False
                form.btnSave.PerformClick()
            End Sub)

        Dim saved As DataRow = Rows(_data, "SELECT * FROM tblClient WHERE cliClientID = 7")(0)
        Assert.Equal("2 Low Rd", saved("cliAdd1"))
        Assert.IsType(Of DBNull)(saved("cliBusinessName"))
        Assert.False(CBool(saved("cliNoMail")))
        Assert.Equal(100D, CDec(saved("cliClientTotalSpend")))
        Assert.Equal(New Date(2020, 3, 1), CDate(saved("cliCreated_dt")))
    End Sub

    <Fact>
    Public Sub A_client_is_opened_by_its_reference_and_an_unknown_reference_opens_nothing()
        Arrange_Jones()
        Shown(New Client(0, "000007"), "Main",
            Sub(form)
                Assert.Equal("Jones", form.CliClientLastNameTextBox.Text)
                form.btnCancel.PerformClick()
            End Sub)

        Dim unknown As New Client(0, "999999")
        Using owner As New Form With {.Name = "Main"}
            owner.Show()
            unknown.ShowDialog(owner)
        End Using
        Assert.True(unknown.IsDisposed OrElse Not unknown.Visible)
        Assert.Single(Rows(_data, "SELECT * FROM tblClient"))
    End Sub

    <Fact>
    Public Sub A_deleted_client_goes_with_its_invoices_and_its_appointments_are_unlinked()
        Arrange_Jones()
        _data.Run("INSERT INTO tblClient (cliClientID, cliClientLastName, cliClientTypeID, cliSourceID) VALUES (8, 'Other', 1, 1)")
        _data.Run("INSERT INTO tblAppointment (appAppointmentID, appClientID, appSubject, appDescription, appStartDate, appEndDate) VALUES " &
                  "(1, 7, 'Carpets', 'Lounge', '2030-05-06 09:00:00', '2030-05-06 10:00:00'), (2, 8, 'Oven', 'Kitchen', '2030-05-07 09:00:00', '2030-05-07 10:00:00')")
        Dim result As DialogResult = Shown(New Client(7, ""), "Main", Sub(form) form.strpbtnDelete.PerformClick())

        Assert.Equal(DialogResult.OK, result)
        Assert.Equal({"Delete Client and Invoices?: Are you sure you want to delete this Client, and All associated Invoices?"}, _boxes.Shown)
        Assert.Equal({8L}, Rows(_data, "SELECT cliClientID FROM tblClient").Cast(Of DataRow).Select(Function(r) r(0)))
        Assert.Empty(Rows(_data, "SELECT * FROM tblInvoice"))
        Dim appointments As DataRowCollection = Rows(_data, "SELECT appClientID, appDescription FROM tblAppointment ORDER BY appAppointmentID")
        Assert.Equal({0L, "CLIENT DELETED!Lounge"}, appointments(0).ItemArray)
        Assert.Equal({8L, "Kitchen"}, appointments(1).ItemArray)
    End Sub

End Class
