Imports Xunit
Imports CleanersMate

''' <summary>
''' The program's database routines (utils, DataTypes and the startup's update routines) on a fresh
''' copy of the template database, with the SQL the program writes.
''' </summary>
Public Class DatabaseTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit makes a new instance of the class for each test, so every test gets its own TestData
    ''' and the changes it runs do not reach other tests.
    ''' </summary>
    Private ReadOnly _data As New TestData

    ''' <summary>
    ''' xUnit calls Dispose after each test, which hands the copy made for that test back to
    ''' TestData.Dispose.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        _data.Dispose()
    End Sub

    ''' <summary>
    ''' The program's own configured connection string, passed to DoesFieldExist so it looks at the
    ''' same database that utils queries.
    ''' </summary>
    Private Shared ReadOnly Property ConnectionString() As String
        Get
            Return Global.CleanersMate.My.MySettings.Default.cleanersmateConnectionString
        End Get
    End Property

    ''' <summary>A query through the program's Create_DataTable.</summary>
    Private Shared Function Query(ByVal sql As String) As DataTable
        Dim dt As DataTable = utils.Create_DataTable(sql)
        ' A Nothing result fails here, at the query, rather than later as a null reference in the
        ' assertions that use the table.
        Assert.NotNull(dt)
        Return dt
    End Function

    <Fact>
    Public Sub Settings_and_payment_terms_are_read_from_the_template()
        ' These are the values the template database ships with: tax label "VAT", rate 20, region
        ' 0, and VAT charging switched off.
        Assert.Equal("VAT", utils.Get_Settings_Value("tblSetTaxLabel"))
        Assert.Equal(20D, utils.Get_VAT_Value())
        Assert.Equal(0, utils.Get_Settings_Int_Value("tblSetRegionID"))
        Assert.False(utils.Check_VAT())
        ' Payment term 4 reads as paid and term 1 does not; the test takes both ids as they stand
        ' in the template.
        Assert.True(utils.Get_PaymentTerms_Paid(4))
        Assert.False(utils.Get_PaymentTerms_Paid(1))
        Assert.Equal("Carpets", DataTypes.QuoteType.GetData(1).Type)
        ' A two-step lookup: quote type 3 gives a FeaturesID, and the features row with that id
        ' holds 3.
        Assert.Equal(3, DataTypes.QuoteFeatures.GetData(DataTypes.QuoteType.GetData(3).FeaturesID).Features)
    End Sub

    <Fact>
    Public Sub Next_sequence_number_follows_the_highest_invoice_or_quote()
        ' With no rows in either table, both sequences start at 1. Sequence 1 follows invSeqInv,
        ' and sequence 2 follows invSeqQuo and quoSeqQuo.
        Assert.Equal(1, utils.GetNextSequenceNumber(1))
        Assert.Equal(1, utils.GetNextSequenceNumber(2))
        ' Worked example: the highest invoice sequence is 7, so the next is 8. The quote sequence
        ' is the higher of the invoice table's 14 and the quote table's 9, so 15.
        _data.Run("INSERT INTO tblInvoice (invClientID, invInvoiceTypeID, invSeqInv) VALUES (1, 1, 7)")
        _data.Run("INSERT INTO tblInvoice (invClientID, invInvoiceTypeID, invSeqQuo) VALUES (1, 2, 14)")
        _data.Run("INSERT INTO tblQuote (quoClientID, quoSeqQuo) VALUES (1, 9)")
        Assert.Equal(8, utils.GetNextSequenceNumber(1))
        Assert.Equal(15, utils.GetNextSequenceNumber(2))
        ' Raising the quote table above the invoice table's 14 moves the next number to 21, which
        ' shows that both tables count.
        _data.Run("UPDATE tblQuote SET quoSeqQuo = 20")
        Assert.Equal(21, utils.GetNextSequenceNumber(2))
    End Sub

    <Fact>
    Public Sub Client_invoice_total_sums_that_clients_invoices_only()
        _data.Run("INSERT INTO tblInvoice (invClientID, invInvoiceTotal) VALUES (1, 100)")
        _data.Run("INSERT INTO tblInvoice (invClientID, invInvoiceTotal) VALUES (1, 50.5)")
        _data.Run("INSERT INTO tblInvoice (invClientID, invInvoiceTotal) VALUES (2, 30)")
        ' 100 + 50.5 = 150.5. Client 2's 30 is left out, and client 3 has no invoices but still
        ' gives 0.0.
        Assert.Equal(150.5, utils.Get_Client_Invoice_Total(1))
        Assert.Equal(0.0, utils.Get_Client_Invoice_Total(3))
    End Sub

    <Fact>
    Public Sub Date_range_runs_from_midnight_to_midnight_and_reads_back_dates()
        ' Four invoices around the two boundaries: A one second before the start day, B at its
        ' midnight, D at the end day's midnight, and C in the afternoon of the end day.
        _data.Run("INSERT INTO tblInvoice (invInvoiceNumber, invInvoiceCreated_dt) VALUES ('A', '2010-03-09 23:59:59'), " & _
            "('B', '2010-03-10 00:00:00'), ('C', '2010-03-11 14:00:00'), ('D', '2010-03-11 00:00:00')")
        ' The SQL uses #MM/dd/yyyy# date literals in the program's own style. Between two dates
        ' with no time takes B and D and leaves out C, so the end day counts up to its midnight
        ' only.
        Dim dt As DataTable = Query("SELECT invInvoiceNumber, invInvoiceCreated_dt FROM tblInvoice " & _
            "WHERE (tblInvoice.invInvoiceCreated_dt Between #" & New Date(2010, 3, 10).ToString("MM/dd/yyyy") & "# AND #03/11/2010#) " & _
            "ORDER BY invInvoiceCreated_dt DESC")
        Assert.Equal(2, dt.Rows.Count)
        Assert.Equal("D", dt.Rows(0)("invInvoiceNumber"))
        ' The newest row comes first. The stored text reads back as a Date equal to midnight of
        ' the start day.
        Assert.Equal(New Date(2010, 3, 10), dt.Rows(1)("invInvoiceCreated_dt"))
        ' Strictly later than the start day's midnight takes C and D but not B. The OR adds B
        ' back, so 3 rows; A matches neither clause.
        Assert.Equal(3, Query("SELECT * FROM tblInvoice WHERE (invInvoiceCreated_dt > #03/10/2010#) OR (invInvoiceNumber = 'B')").Rows.Count)
    End Sub

    <Fact>
    Public Sub Last_insert_flag_gives_the_new_id_once()
        ' As frmSendSMS inserts a marketing row: LastInsert = -1, Access's True.
        _data.Run("INSERT INTO tblMarketing (mrkName, mrkMarketingTypeID, LastInsert) VALUES ('Texts', 3, -1)")
        ' The new row's id, read independently so that Get_Table_Identity can be checked against
        ' it.
        Dim id As Integer = Query("SELECT Max(mrkMarketingID) AS MaxID FROM tblMarketing").Rows(0)("MaxID")
        Assert.Equal(id, utils.Get_Table_Identity("tblMarketing", "mrkMarketingID"))
        ' The second call gives 0, so the test expects the first read to clear the LastInsert flag
        ' it found.
        Assert.Equal(0, utils.Get_Table_Identity("tblMarketing", "mrkMarketingID"))
    End Sub

    <Fact>
    Public Sub DoesFieldExist_finds_the_columns_of_a_table_or_query()
        Assert.True(utils.DoesFieldExist("tblClient", "cliDept", ConnectionString))
        Assert.False(utils.DoesFieldExist("tblClient", "cliDepartment", ConnectionString))
        ' Views count as well as tables, including an aliased column whose name has a space.
        Assert.True(utils.DoesFieldExist("qrySearchResults", "Last Name", ConnectionString))
    End Sub

    <Fact>
    Public Sub Update_routines_bring_an_older_database_up_and_then_leave_it_as_it_is()
        ' An older database: no tax fields, calendar hours, search query or client department.
        _data.Run("DROP VIEW qrySearchResults")
        _data.Run("DROP VIEW qryInvoiceReport")
        For Each field As String In New String() {"tblSetTaxLabel", "tblSetTaxValue", "tblSetCalWorkStart", "tblSetCalWorkEnd", "tblSetOE"}
            _data.Run("ALTER TABLE tblSettings DROP COLUMN " & field)
        Next
        _data.Run("ALTER TABLE tblClient DROP COLUMN cliDept")
        ' Version 1 makes the version check treat the database as old, so Do_Updates has work to
        ' do.
        _data.Run("UPDATE tblSettings SET tblSetVersion = 1")

        ' Two passes: the first brings the database up, and the second must change nothing that
        ' the first left or that the user edited in between.
        For pass As Integer = 1 To 2
            ' The update routines run in the order written here; each one adds the objects it is
            ' responsible for if they are missing.
            Insert_Tax_Fields()
            SearchProc_Update()
            ver1_4_Update()
            ver1_4_1_Update()
            Do_Updates()
            If pass = 1 Then
                Assert.Equal("VAT", utils.Get_Settings_Value("tblSetTaxLabel"))
                Assert.Equal(20D, utils.Get_VAT_Value())
                ' A label different from the default, so that a second pass that rewrote the tax
                ' fields would show up as "VAT" again.
                _data.Run("UPDATE tblSettings SET tblSetTaxLabel = 'GST'")
            End If
        Next

        Assert.Equal("GST", utils.Get_Settings_Value("tblSetTaxLabel"))
        ' The restored working-day start reads back as 8:00, and OE as 0.
        Assert.Equal(New TimeSpan(8, 0, 0), CDate(utils.Get_Settings_Date_Value("tblSetCalWorkStart")).TimeOfDay)
        Assert.Equal(0, utils.Get_Settings_Int_Value("tblSetOE"))
        Assert.True(utils.DoesFieldExist("tblClient", "cliDept", ConnectionString))
        ' The rebuilt search view has a column that the test expects from the current query,
        ' cliCreated_dt.
        Assert.True(utils.DoesFieldExist("qrySearchResults", "cliCreated_dt", ConnectionString))
        ' After both passes the stored version equals the program's DB_VERSION constant.
        Assert.Equal(DatabaseUpdates.DB_VERSION, utils.Get_Settings_Int_Value("tblSetVersion"))
    End Sub

End Class
