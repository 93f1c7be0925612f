Imports CleanersMate
Imports CleanersMate.cleanersmateDataSetTableAdapters
Imports Xunit

''' <summary>
''' Round trips through the typed dataset's own TableAdapters on a fresh template database: rows
''' saved with Update come back with Fill, as the forms save and reload them.
''' </summary>
Public Class TableAdapterTests

    <Fact>
    Public Sub A_new_client_is_saved_filled_back_with_its_new_ID_and_deleted()
        Using New TestData()
            Dim ds As New cleanersmateDataSet()
            Dim adapter As New tblClientTableAdapter()
            ' Filled rows are Unchanged, so the Update below only acts on the row added here.
            adapter.Fill(ds.tblClient)
            ' NewtblClientRow returns a detached row. AddtblClientRow puts it in the table with
            ' state Added, which makes Update insert it.
            Dim client As cleanersmateDataSet.tblClientRow = ds.tblClient.NewtblClientRow()
            client.cliClientFirstName = "Ann"
            client.cliClientLastName = "Roundtrip"
            ' A date, a Decimal amount and a Boolean are set so that each of these column types is
            ' checked on the way back.
            client.cliCreated_dt = New Date(2010, 3, 11)
            client.cliClientTotalSpend = 12.5D
            client.cliNoMail = True
            ds.tblClient.AddtblClientRow(client)
            adapter.Update(ds.tblClient)

            ' Reading into a new dataset means the values checked come from the database and not
            ' from the rows cached in ds.
            Dim back As New cleanersmateDataSet()
            adapter.Fill(back.tblClient)
            Dim found() As DataRow = back.tblClient.Select("cliClientLastName = 'Roundtrip'")
            Assert.Single(found)
            Dim saved As cleanersmateDataSet.tblClientRow = CType(found(0), cleanersmateDataSet.tblClientRow)
            ' A positive ID in the refilled row shows the database assigned one on insert.
            Assert.True(saved.cliClientID > 0)
            Assert.Equal("Ann", saved.cliClientFirstName)
            Assert.Equal(New Date(2010, 3, 11), saved.cliCreated_dt)
            Assert.Equal(12.5D, saved.cliClientTotalSpend)
            Assert.True(saved.cliNoMail)

            ' Delete only marks the row. Update then deletes it in the database and accepts the
            ' change. A further Fill therefore has nothing left to bring back under that name.
            saved.Delete()
            adapter.Update(back.tblClient)
            adapter.Fill(back.tblClient)
            Assert.Empty(back.tblClient.Select("cliClientLastName = 'Roundtrip'"))
        End Using
    End Sub

    <Fact>
    Public Sub An_invoice_and_its_line_are_saved_and_read_back()
        Using New TestData()
            Dim ds As New cleanersmateDataSet()
            Dim invoices As New tblInvoiceTableAdapter()
            Dim lines As New tblInvoiceDetailsTableAdapter()
            invoices.Fill(ds.tblInvoice)
            Dim invoice As cleanersmateDataSet.tblInvoiceRow = ds.tblInvoice.NewtblInvoiceRow()
            invoice.invInvoiceNumber = "RT-1"
            invoice.invInvoiceTypeID = 1
            invoice.invInvoiceCreated_dt = New Date(2011, 5, 2)
            invoice.invInvoiceTotal = 42.1D
            ds.tblInvoice.AddtblInvoiceRow(invoice)
            ' Saved, then refilled for the ID the database gave it, as Client.Invoices.vb copies an invoice.
            invoices.Update(ds.tblInvoice)
            invoices.Fill(ds.tblInvoice)
            ' The ID read from the refilled table is used below to link the detail row through
            ' detInvoiceID.
            Dim invoiceID As Integer = CType(ds.tblInvoice.Select("invInvoiceNumber = 'RT-1'")(0), cleanersmateDataSet.tblInvoiceRow).invInvoiceID

            lines.Fill(ds.tblInvoiceDetails)
            Dim line As cleanersmateDataSet.tblInvoiceDetailsRow = ds.tblInvoiceDetails.NewtblInvoiceDetailsRow()
            line.detInvoiceID = invoiceID
            line.detDetailsServiceDesc = "Carpet, two rooms"
            ' The quantity is a Double (2.5) and the totals are Decimals, so both numeric column
            ' types are saved.
            line.detDetailsQuantity = 2.5
            line.detVat = False
            line.detDetailsTotal = 42.1D
            ds.tblInvoiceDetails.AddtblInvoiceDetailsRow(line)
            lines.Update(ds.tblInvoiceDetails)

            Dim back As New cleanersmateDataSet()
            invoices.Fill(back.tblInvoice)
            lines.Fill(back.tblInvoiceDetails)
            ' FindByinvInvoiceID looks up the primary key. GettblInvoiceDetailsRows follows the
            ' dataset's relation, so the line is found only if its detInvoiceID matches the
            ' invoice that was read back.
            Dim savedInvoice As cleanersmateDataSet.tblInvoiceRow = back.tblInvoice.FindByinvInvoiceID(invoiceID)
            Assert.Equal(42.1D, savedInvoice.invInvoiceTotal)
            Assert.Equal(New Date(2011, 5, 2), savedInvoice.invInvoiceCreated_dt)
            Dim savedLines() As cleanersmateDataSet.tblInvoiceDetailsRow = savedInvoice.GettblInvoiceDetailsRows()
            Assert.Single(savedLines)
            Assert.Equal("Carpet, two rooms", savedLines(0).detDetailsServiceDesc)
            Assert.Equal(2.5, savedLines(0).detDetailsQuantity)
            Assert.False(savedLines(0).detVat)
        End Using
    End Sub

    <Fact>
    Public Sub The_settings_row_is_filled_and_updated()
        Using New TestData()
            Dim ds As New cleanersmateDataSet()
            Dim adapter As New tblSettingsTableAdapter()
            adapter.Fill(ds.tblSettings)
            ' The settings table is expected to hold exactly one row. Changing it in place means
            ' Update modifies that row rather than adding one.
            Assert.Equal(1, ds.tblSettings.Count)
            ds.tblSettings(0).tblSetCompName = "Bright Cleaners"
            ds.tblSettings(0).tblSetTaxValue = 17.5D
            ' 1S is a Short literal, the type this property takes.
            ds.tblSettings(0).tblSetRegionID = 1S
            adapter.Update(ds.tblSettings)

            Dim back As New cleanersmateDataSet()
            adapter.Fill(back.tblSettings)
            ' The count is checked again so that the save is shown to have modified the single row
            ' rather than added a second one.
            Assert.Equal(1, back.tblSettings.Count)
            Assert.Equal("Bright Cleaners", back.tblSettings(0).tblSetCompName)
            Assert.Equal(17.5D, back.tblSettings(0).tblSetTaxValue)
            Assert.Equal(1S, back.tblSettings(0).tblSetRegionID)
        End Using
    End Sub
End Class
