' Lets the user pick an invoice date range, lists the matching invoices with their totals, and
' exports them as two CSV files that can be saved by hand or attached to an email. The date
' controls (month and year lists, radio buttons and the two date pickers) all feed Get_SQL_Filter.
' Display_Merge_Selection and SQL_Invoice_Summary both pass their queries through that filter, so
' the grid and the exported invoice CSV hold the same invoices. The franchise summary CSV takes
' its total and average from the text boxes that Show_Totals fills, so the grid must be loaded
' before exporting. The franchise email address and subject live in a single tblFranchise row with
' ID 1, which is read on load and written before each email.
Imports System.Data.OleDb
Imports System.IO

Public Class frmFranchise

    ''' <summary>
    ''' Captured once, when the form is created. Build_Date_Lists and Build_Month both count years
    ''' back from it, so a year list index of i always means intThisYear - i.
    ''' </summary>
    Dim intThisYear As Integer = Year(Now())
    ''' <summary>
    ''' Shared by Set_Regional and Merge_Show_Results. Each of them sets SettingsFile first, then
    ''' reads LabelValue straight after each GetLabelValue call, so the order of those calls
    ''' matters.
    ''' </summary>
    Dim myXMLSettings As New clsXMLSettings

    Private Sub Build_Date_Lists()

        Dim NewDate As DateTime

        ' The fixed year 2001 is used only to format the month name in the current culture. The
        ' list index plus one is the month number that Build_Month relies on.
        For intMonthLoop As Integer = 1 To 12
            NewDate = New DateTime(2001, intMonthLoop, 1)
            cboMergeMonth.Items.Add(NewDate.ToString("MMMM"))
        Next

        ' Adds eleven years, newest first, from intThisYear down to intThisYear - 10.
        For intYearLoop As Integer = 0 To 10
            cboMergeYear.Items.Add(intThisYear - intYearLoop)
        Next
    End Sub
    Private Sub Get_Franchise_Values()

        Dim strSQL As String
        Dim myConnString As String
        Dim intFranchise As Integer = 1
        Dim daFranchise As OleDbDataAdapter
        Dim dtFranchise As New DataTable
        Dim myConnection As OleDbConnection

        myConnString = My.Settings.cleanersmateConnectionString
        myConnection = New OleDbConnection
        myConnection.ConnectionString = myConnString
        strSQL = "SELECT * FROM tblFranchise WHERE tblFranchiseID = 1"
        ' The adapter is given the connection string rather than myConnection, so Fill opens and
        ' closes its own connection.
        daFranchise = New OleDbDataAdapter(strSQL, myConnString)
        daFranchise.Fill(dtFranchise)
        ' The text boxes are filled only when row 1 exists. On a first run they stay blank until
        ' Do_Save inserts the row.
        If dtFranchise.Rows.Count > 0 Then
            Me.TblFranchiseIDTextBox.Text = CheckDBNull(dtFranchise.Rows(0)("tblFranchiseID"), enumObjectType.IntType)
            Me.TblFranchiseEmailTextBox.Text = CheckDBNull(dtFranchise.Rows(0)("tblFranchiseEmail"), enumObjectType.StrType)
            Me.TblFranchiseSubjectTextBox.Text = CheckDBNull(dtFranchise.Rows(0)("tblFranchiseSubject"), enumObjectType.StrType)
        End If
        daFranchise.Dispose()
    End Sub
    Private Sub MergeInvRadio_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdo1Greater.CheckedChanged, rdo2Less.CheckedChanged, rdo3Between.CheckedChanged, rdo4None.CheckedChanged
        ' One handler covers all four date-mode radios. Checking any of them re-enables the
        ' matching date pickers.
        Set_Invoice_Dates()
    End Sub
    Private Sub cboMergeMonth_SelectionChangeCommitted(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboMergeMonth.SelectionChangeCommitted

        Try
            If cboMergeMonth.SelectedIndex > -1 Then
                ' If a month is picked before a year, the year defaults to index 0, the current
                ' year, so Build_Month can build a full range at once.
                If cboMergeYear.SelectedIndex = -1 Then
                    cboMergeYear.SelectedIndex = 0
                End If
                Build_Month()
            End If

        Catch ex As Exception

        End Try
    End Sub
    Private Sub btnEmail_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEmail.Click
        ' The save runs first so that the stored address and subject match what the email is about
        ' to use.
        Do_Save()
        Send_Email()
    End Sub
    Private Sub cboMergeYear_SelectionChangeCommitted(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboMergeYear.SelectionChangeCommitted
        If cboMergeYear.SelectedIndex > -1 Then
            Build_Month()
        End If
    End Sub
    Private Sub btnMergeGet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMergeGet.Click
        Display_Merge_Selection()
    End Sub


    Private Sub btnSaveCSV_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveCSV.Click

        Dim dtDataTable As New DataTable
        Dim blnSaveOK As Boolean = False

        Try
            sveFile.DefaultExt = "csv"
            sveFile.Filter = "CSV files (*.csv)|*.csv"
            sveFile.Title = "Saving the Invoice Summary File"
            sveFile.FileName = "Invoice-Summary"

            If sveFile.ShowDialog = Windows.Forms.DialogResult.OK Then
                Cursor = Cursors.WaitCursor
                ' The first dialog writes the invoice summary. The second dialog, for the
                ' franchise summary, appears only if that first write succeeded.
                dtDataTable = SQL_Invoice_Summary()
                If Create_CSV_Source(sveFile.FileName, dtDataTable) Then
                    blnSaveOK = True
                End If
                Cursor = Cursors.Default
            End If

            If blnSaveOK Then
                sveFile.Title = "Saving the Franchise Summary File"
                sveFile.FileName = "Franchise-Summary"

                If sveFile.ShowDialog = Windows.Forms.DialogResult.OK Then
                    dtDataTable = SQL_Franchise_Summary()
                    If Create_CSV_Source(sveFile.FileName, dtDataTable) Then
                        blnSaveOK = True
                        ' The success message appears only after both files have been written.
                        MessageBox.Show("Files Saved Successfully", "Files Saved", MessageBoxButtons.OK)
                    End If
                End If
            End If

            Cursor = Cursors.Default

        Catch ex As Exception
            Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "Error Saving Franchise CSV", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try
    End Sub
    Sub Set_Regional()

        Dim cRegion As Integer = 0

        ' The region ID comes from settings and selects which regional label set is read from
        ' regions.xml.
        cRegion = Get_Settings_Int_Value("tblSetRegionID")

        Try
            Dim filePath As String = Application.StartupPath & "\Data\regions.xml"
            myXMLSettings.SettingsFile = filePath

            Me.myXMLSettings.GetLabelValue("lblTax", cRegion)
            ' The regional tax label is placed after "Excluding" and "Including" on the two VAT
            ' radio captions.
            Me.rdoRepVATHide.Text = "Excluding " & myXMLSettings.LabelValue
            Me.rdoRepVATShow.Text = "Including " & myXMLSettings.LabelValue

        Catch ex As Exception
            MessageBox.Show("Unable to set Language Properties. Default labels will be used", "Error Setting Regional Values")
        End Try

    End Sub
    Public Sub Send_Email()

        Dim strAttachFile() As String
        Dim intLoop As Integer
        Dim strFiles As String
        Dim SendMAPI As SendFileTo.MAPI

        If Not TblFranchiseEmailTextBox.Text = "" Then
            Try
                ' Generate_CSV returns the written file paths joined by commas, and the Split here
                ' reverses that join.
                strFiles = Generate_CSV()
                strAttachFile = strFiles.Split(",")
                Cursor = Cursors.WaitCursor
                Show_Wait(True, "Generating Email...")
                SendMAPI = New SendFileTo.MAPI
                For intLoop = 0 To UBound(strAttachFile)
                    SendMAPI.AddAttachment(strAttachFile(intLoop))
                Next
                SendMAPI.AddRecipientTo(TblFranchiseEmailTextBox.Text)
                ' The subject comes from the franchise settings text box, and the body is passed
                ' as an empty string.
                SendMAPI.SendMailPopup(TblFranchiseSubjectTextBox.Text, "")
            Catch ex As Exception
                MessageBox.Show(ex.Message, "Error Generating Email", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Finally
                Cursor = Cursors.Default
                ' Runs in Finally, so the wait label is hidden and the cursor restored even when
                ' sending fails.
                Show_Wait(False)
            End Try
        Else
            MessageBox.Show("No Email Address has been supplied.", "Email Address Required", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If
    End Sub
    Public Sub Show_Wait(ByVal blnShow As Boolean, Optional ByVal strWait As String = "")
        Me.lblWait.Visible = blnShow
        ' An empty strWait leaves the label's current text untouched, so Show_Wait(False) only
        ' hides the label.
        If Not strWait = "" Then
            Me.lblWait.Text = strWait
        End If
    End Sub
    Public Sub Set_Invoice_Dates()

        If rdo1Greater.Checked Then
            'Enable From Date Picker 1
            dtLessThan.Enabled = False
            dtMoreThan.Enabled = True
        ElseIf rdo2Less.Checked Then
            'Enable To Date Picker 2
            dtLessThan.Enabled = True
            dtMoreThan.Enabled = False
        ElseIf rdo3Between.Checked Then
            'Enable Range Date Pickers 1 and 2
            dtLessThan.Enabled = True
            dtMoreThan.Enabled = True
        ElseIf rdo4None.Checked Then
            'Disable date pickers 1 and 2
            dtLessThan.Enabled = False
            dtMoreThan.Enabled = False
            ' Choosing no date filter also clears the month and year lists, so they no longer
            ' suggest a range that is not applied.
            cboMergeYear.SelectedIndex = -1
            cboMergeMonth.SelectedIndex = -1
        End If

    End Sub
    Private Sub Build_Month()

        Dim monStartDate As DateTime
        Dim monEndDate As DateTime

        Try
            If cboMergeYear.SelectedIndex > -1 And cboMergeMonth.SelectedIndex > -1 Then
                ' Checking this radio raises MergeInvRadio_CheckedChanged, which runs
                ' Set_Invoice_Dates before the pickers are set below.
                rdo3Between.Checked = True
                'We Have both a month selection and a year Selection
                'Set Start date to first of Month
                monStartDate = New DateTime(intThisYear - cboMergeYear.SelectedIndex, cboMergeMonth.SelectedIndex + 1, 1)
                'Set End Date to Last day of Month
                monEndDate = New DateTime(intThisYear - cboMergeYear.SelectedIndex, cboMergeMonth.SelectedIndex + 1, 1, 23, 59, 59)
                ' Worked example: year index 2 and month index 1 give the 1st of February, two
                ' years back, at 23:59:59. Adding one month gives the 1st of March, and taking
                ' away one day gives the last day of February, whether that is the 28th or the
                ' 29th.
                monEndDate = monEndDate.AddMonths(1).AddDays(-1)

                dtMoreThan.Enabled = True
                dtLessThan.Enabled = True
                dtMoreThan.Value = monStartDate
                dtLessThan.Value = monEndDate
                Display_Merge_Selection()
            End If
        Catch exBuildMonthErr As Exception
            MessageBox.Show("An error ocurred please try selecting your dates again", "Error setting Date Range", _
                            MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    Private Sub Display_Merge_Selection()

        Dim strSQL As String

        Cursor = Cursors.WaitCursor

        Try
            strSQL = "SELECT tblInvoice.invInvoiceCreated_dt, tblInvoice.invInvoiceNumber, tblClient.cliClientRef, plClientType.plClientTypeValue, tblClient.cliBusinessName, plTitle.plTitleValue, tblClient.cliClientFirstName, tblClient.cliClientLastName, tblClient.cliAdd1, tblClient.cliPostCode, plInvoiceSource.plSourceValue, tblInvoice.invServicesSummary, tblInvoice.invInvoiceTotal, tblInvoice.invVatTotal, tblInvoice.invInvoiceSubTotal"
            strSQL += " FROM plClientType INNER JOIN (plInvoiceSource INNER JOIN ((tblClient LEFT JOIN plTitle ON tblClient.cliTitleID = plTitle.plTitleId) INNER JOIN tblInvoice ON tblClient.cliClientID = tblInvoice.invClientID) ON plInvoiceSource.plSourceID = tblInvoice.invInvoiceSourceID) ON plClientType.plClientTypeID = tblClient.cliClientTypeID"
            ' The filter is read from the radios and pickers at the moment of the call, so the
            ' grid always shows the current selection.
            Merge_Show_Results(Get_SQL_Filter(strSQL))
            Me.lblMergeSelection.Text = Get_Text_Filter()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error Building Invoice Summaries", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            Cursor = Cursors.Default
        End Try
    End Sub
    Private Function Get_SQL_Filter(ByVal strSQL As String) As String
        ' strWHERE starts as " WHERE " and becomes " AND " after the first clause is added. Later
        ' clauses therefore join correctly, whichever radios are checked.
        Dim strWHERE As String = " WHERE "
        Dim intWhere As Integer = 0

        Try
            If rdo1Greater.Checked Then
                ' The dates go into #MM/dd/yyyy# literals with the invariant culture, so the
                ' database reads them month-first whatever the user's locale. Here the picked day
                ' gets one day added before formatting, so the comparison is against midnight at
                ' the start of the following day.
                strSQL = strSQL & strWHERE & "(tblInvoice.invInvoiceCreated_dt > #" & Me.dtMoreThan.Value.AddDays(1).ToString("MM/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "#)"
                strWHERE = " AND "
            End If
            If rdo2Less.Checked Then
                strSQL = strSQL & strWHERE & "(tblInvoice.invInvoiceCreated_dt < #" & Me.dtLessThan.Value.ToString("MM/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "#)"
                strWHERE = " AND "
            End If
            If rdo3Between.Checked Then
                ' The start bound carries no time, so it is midnight; the end bound is the last
                ' second of its day, as Build_Month sets it, whether or not the date was picked by hand.
                strSQL = strSQL & strWHERE & "(tblInvoice.invInvoiceCreated_dt Between #" & Me.dtMoreThan.Value.ToString("MM/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "# AND #" & Me.dtLessThan.Value.ToString("MM/dd/yyyy '23:59:59'", System.Globalization.CultureInfo.InvariantCulture) & "#)"
                strWHERE = " AND "
            End If

            'At the end do the invoice type ID
            strSQL = strSQL & strWHERE & "(tblInvoice.invInvoiceTypeID = 1)"

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error Building SQL Filter", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

        ' If an exception is raised, the SQL built up to that point is still returned after the
        ' message is shown.
        Return strSQL
    End Function
    Private Function Get_Text_Filter() As String

        ' With no date radio checked, the text stays as just "Clients ". The dates here use the
        ' user's short date format, unlike the fixed format used in the SQL.
        Dim strText As String = "Clients "
        Dim strWHERE As String = " WHERE "
        Dim intWhere As Integer = 0

        Try
            If rdo1Greater.Checked Then
                strText = strText & " with an Invoice date Later than: '" & Me.dtMoreThan.Value.ToShortDateString & "'"
            End If
            If rdo2Less.Checked Then
                strText = strText & " with an Invoice date Earlier than: '" & Me.dtLessThan.Value.ToShortDateString & "'"
            End If
            If rdo3Between.Checked Then
                strText = strText & " with an Invoice date Between: '" & Me.dtMoreThan.Value.ToShortDateString & "' and '" & Me.dtLessThan.Value.ToShortDateString & "'"
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error Building Text Filter", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

        Return strText
    End Function
    Private Sub Merge_Show_Results(ByVal strSQL As String)

        Dim dtMergeDataTable As DataTable
        Dim intLoop As Integer
        Dim cRegion As Integer
        Dim filePath As String
        Dim strRepPostcode As String = ""
        Dim strRepTown As String = ""
        Dim strRepCounty As String = ""
        Dim strColLabel As String

        cRegion = Get_Settings_Int_Value("tblSetRegionID")

        ' If the regional labels cannot be read, the three label strings stay empty. Any matching
        ' column headers below are then set to that empty text.
        Try
            filePath = Application.StartupPath & "\Data\regions.xml"
            myXMLSettings.SettingsFile = filePath
            Me.myXMLSettings.GetLabelValue("lblPostCode", cRegion)
            strRepPostcode = myXMLSettings.LabelValue
            Me.myXMLSettings.GetLabelValue("lblTown", cRegion)
            strRepTown = myXMLSettings.LabelValue
            Me.myXMLSettings.GetLabelValue("lblCounty", cRegion)
            strRepCounty = myXMLSettings.LabelValue
        Catch ex As Exception
            MessageBox.Show("Unable to set Language Properties. Default labels will be used", "Error Setting Regional Values")
        End Try

        Try
            dtMergeDataTable = Create_DataTable(strSQL)
            Me.dgvMergeResults.DataSource = dtMergeDataTable
            For intLoop = 0 To dgvMergeResults.Columns.Count - 1
                ' Columns for which fncRight returns "ID" from the header are hidden, so key
                ' columns are not shown.
                strColLabel = fncRight(Me.dgvMergeResults.Columns(intLoop).HeaderText, 2)
                If strColLabel = "ID" Then
                    Me.dgvMergeResults.Columns(intLoop).Visible = False
                End If
                ' Headers that match the database column names for town, county and postcode are
                ' replaced with the regional wording, wherever those columns appear in the result.
                Select Case Me.dgvMergeResults.Columns(intLoop).HeaderText
                    Case "cliTown"
                        Me.dgvMergeResults.Columns(intLoop).HeaderText = strRepTown
                    Case "cliCounty"
                        Me.dgvMergeResults.Columns(intLoop).HeaderText = strRepCounty
                    Case "cliPostCode"
                        Me.dgvMergeResults.Columns(intLoop).HeaderText = strRepPostcode
                End Select
            Next
            Me.dgvMergeResults.Refresh()
            Me.lblMergeResults.Text = dgvMergeResults.RowCount & " Invoices Found"
            'If we have a record enable to email button
            If dgvMergeResults.RowCount > 0 Then
                Me.btnEmail.Enabled = True
                Me.btnSaveCSV.Enabled = True
                Show_Totals(dtMergeDataTable)

                ' Add_Invoice_Summary runs one extra query per invoice during export, so large
                ' results trigger a warning in the wait label.
                If dgvMergeResults.RowCount > 100 Then
                    Me.lblWait.Visible = True
                    Me.lblWait.Text = "You are Creating a report for more than 100 Records." & Chr(13) & Chr(10) & "This process may take several minutes!"
                Else
                    Me.lblWait.Visible = False
                End If
            Else
                Me.btnEmail.Enabled = False
                Me.btnSaveCSV.Enabled = False
                ' With no rows, both totals are set to 0 directly, because Show_Totals is skipped
                ' here.
                Me.txtGrossTotal.Text = 0
                Me.txtAvgTotal.Text = 0
                Me.lblWait.Visible = False
                Me.lblWait.Text = " "
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error Laoding Invoices", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub
    Private Sub Show_Totals(ByVal myDataTable As DataTable)

        Dim dblGrossTotal As Decimal

        ' Hiding VAT sums the subtotal column, and showing VAT sums the full invoice total column.
        ' Compute works on the bound DataTable, not on the grid cells.
        If rdoRepVATHide.Checked Then
            dblGrossTotal = CDec(myDataTable.Compute("SUM(invInvoiceSubTotal)", String.Empty).ToString)
        Else
            dblGrossTotal = CDec(myDataTable.Compute("SUM(invInvoiceTotal)", String.Empty).ToString)
        End If

        txtGrossTotal.Text = FormatCurrency(dblGrossTotal, 2)

        If dblGrossTotal > Decimal.Zero Then
            ' The average is the gross total divided by the grid row count; for example, 300.00
            ' over 4 invoices gives 75.00. When the total is zero or less, txtAvgTotal keeps its
            ' previous text.
            txtAvgTotal.Text = FormatCurrency(dblGrossTotal / CDec(dgvMergeResults.RowCount), 2)
        Else

            'No Records, so no Average!
        End If

    End Sub
    Private Function Generate_CSV() As String
        Dim dtDataTable As New DataTable
        Dim strFileLoc As String
        Dim strFiles As String = ""

        Try
            'Build me a Franchise Summary Data Table
            dtDataTable = SQL_Franchise_Summary()
            'Get me a file location to save it to
            strFileLoc = Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData) & "\CleanersMate\Merge\" & "franchise_summary.csv"
            ' A path is added to the list only when its file was written. A failed save simply
            ' leaves that path out of the returned string.
            If Save_CSV(dtDataTable, strFileLoc) Then
                'We Have a file So Add it to the list
                'Lets create a String of files
                If strFiles.Length > 0 Then
                    strFiles &= "," & strFileLoc
                Else
                    strFiles &= strFileLoc
                End If
            End If

            'Build me another data table for the Invoice Summary
            Cursor = Cursors.WaitCursor
            dtDataTable = SQL_Invoice_Summary()
            'Get Me another File location
            strFileLoc = Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData) & "\CleanersMate\Merge\" & "invoice_summary.csv"
            If Save_CSV(dtDataTable, strFileLoc) Then
                'We have this file as well
                'Lets extend the list
                If strFiles.Length > 0 Then
                    strFiles &= "," & strFileLoc
                Else
                    strFiles &= strFileLoc
                End If
            End If
            Cursor = Cursors.Default

        Catch ex As Exception
            Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "Error Generating CSVs", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

        ' Returns "" if nothing was written, or if the exception was raised before the first save.
        Return strFiles

    End Function
    Private Function SQL_Invoice_Summary() As DataTable

        Dim dtInvoiceSummary As New DataTable
        Dim strSQL As String = ""

        ' This is the same query as Display_Merge_Selection, but without invServicesSummary and
        ' with invInvoiceID added. Add_Invoice_Summary needs that ID to look up each invoice's
        ' detail lines.
        strSQL = "SELECT tblInvoice.invInvoiceCreated_dt, tblInvoice.invInvoiceNumber, tblClient.cliClientRef, plClientType.plClientTypeValue, tblClient.cliBusinessName, plTitle.plTitleValue, tblClient.cliClientFirstName, tblClient.cliClientLastName, tblClient.cliAdd1, tblClient.cliPostCode, plInvoiceSource.plSourceValue, tblInvoice.invInvoiceTotal, tblInvoice.invVatTotal, tblInvoice.invInvoiceSubTotal, tblInvoice.invInvoiceID"
        strSQL += " FROM plClientType INNER JOIN (plInvoiceSource INNER JOIN ((tblClient LEFT JOIN plTitle ON tblClient.cliTitleID = plTitle.plTitleId) INNER JOIN tblInvoice ON tblClient.cliClientID = tblInvoice.invClientID) ON plInvoiceSource.plSourceID = tblInvoice.invInvoiceSourceID) ON plClientType.plClientTypeID = tblClient.cliClientTypeID"

        strSQL = Get_SQL_Filter(strSQL)
        dtInvoiceSummary = Create_DataTable(strSQL)
        ' The table is changed in place by the call, so the returned value is not needed here.
        Add_Invoice_Summary(dtInvoiceSummary)

        Return dtInvoiceSummary

    End Function
    Private Function SQL_Franchise_Summary() As DataTable

        Dim dtFranchiseSummary As New DataTable
        Dim strSQL As String = ""

        'Set up the columns
        dtFranchiseSummary.Columns.Add("Franchisee")
        dtFranchiseSummary.Columns.Add("Report-Range")
        dtFranchiseSummary.Columns.Add("Report-Total")
        dtFranchiseSummary.Columns.Add("Report-Job-Avg")
        'Put a row in it
        Dim franchiseRow As DataRow = dtFranchiseSummary.NewRow()
        ' Every value in this single row is stored as text in the four string columns added above.
        franchiseRow("Franchisee") = Get_Settings_Value("tblSetCompName")
        ' The range always takes both picker values, whichever date radio is checked.
        franchiseRow("Report-Range") = FormatDateTime(Me.dtMoreThan.Value, DateFormat.ShortDate) & " - " & FormatDateTime(Me.dtLessThan.Value.ToString, DateFormat.ShortDate)
        ' The total and average are read back from the form's text boxes, so they reflect the most
        ' recent Show_Totals or the zeros set for an empty grid.
        franchiseRow("Report-Total") = FormatNumber(Me.txtGrossTotal.Text, 2)
        franchiseRow("Report-Job-Avg") = FormatNumber(Me.txtAvgTotal.Text, 2)
        dtFranchiseSummary.Rows.Add(franchiseRow)

        Return dtFranchiseSummary

    End Function
    Public Function Add_Invoice_Summary(ByVal ThisDT As DataTable) As DataTable

        ' The column is added outside the Try. Passing in a table that already has a
        ' ServiceSummary column therefore raises an exception to the caller.
        ThisDT.Columns.Add("ServiceSummary")

        Try
            For Each myRow As DataRow In ThisDT.Rows

                ' Each invoice row triggers its own detail query, filtered on its numeric ID.
                Dim intInvID As Integer = myRow("invInvoiceID")
                Dim strConnString As String
                Dim daServices As OleDbDataAdapter
                Dim dtServices As DataTable
                Dim strQuery As String
                Dim dtRow As DataRow
                Dim strSummary As String = ""

                dtServices = New DataTable
                strConnString = My.Settings.cleanersmateConnectionString
                strQuery = "SELECT tblInvoiceDetails.*, plService.plServiceValue, tblInvoiceDetails.detInvoiceID"
                strQuery &= " FROM plService INNER JOIN tblInvoiceDetails ON plService.plServiceID = tblInvoiceDetails.detDetailsServiceID"
                strQuery &= " WHERE tblInvoiceDetails.detInvoiceID = " & intInvID
                daServices = New OleDbDataAdapter(strQuery, strConnString)
                daServices.Fill(dtServices)

                For Each dtRow In dtServices.Rows
                    ' Service names are joined with a trailing space each. For example, two detail
                    ' lines "A" and "B" give "A B ". An invoice with no detail lines gets an empty
                    ' string.
                    strSummary += CheckDBNull(dtRow("plServiceValue"), enumObjectType.StrType) & " "
                Next

                daServices.Dispose()
                strConnString = Nothing

                myRow("ServiceSummary") = strSummary
                Console.WriteLine(strSummary)

            Next

        Catch ex As Exception

            ' If one row fails, the rows already processed keep their summaries, and the rest are
            ' left without a value.
            MessageBox.Show(ex.Message, "Error Retrieving Invoice Summary Value", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        Return ThisDT

    End Function
    Private Function Save_CSV(ByVal passDT As DataTable, ByVal MergeLoc As String) As Boolean

        Dim strMergeDIR As String
        Dim diMerge As DirectoryInfo

        'Test whether the global folder has the directories we need!
        strMergeDIR = Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData) & "\CleanersMate\Merge\"

        ' The Merge folder is created if it is missing. StreamWriter will not create folders, so
        ' writing a file into it would otherwise fail.
        diMerge = New DirectoryInfo(strMergeDIR)

        'Create the Merge folder first
        If diMerge.Exists Then
        Else
            diMerge.Create()
        End If

        If Create_CSV_Source(MergeLoc, passDT) Then
            Return True
        Else
            Return False
        End If

    End Function
    Public Function Create_CSV_Source(ByVal strFileLoc As String, ByVal dt As DataTable) As Boolean

        Try
            ' create file
            Dim stream As StreamWriter = New StreamWriter(strFileLoc)
            ' produce the .csv
            DataTableHelper.ProduceCSV(dt, stream, True)
            ' close the file
            stream.Close()
            ' Returns True once the stream is closed. Any failure shows a message box and returns
            ' False, so callers only need to check the result.
            Return True

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error Creating CSV")
            Return False
        End Try

    End Function
    Private Sub Do_Save()
        'Saves Franchise Settings into the tblFranchise table.
        'Despite the name change of the form, there is only one franchise location, used with this form and the merge functions

        Dim strSQL As String
        Dim intFranchiseId As Integer

        If TblFranchiseIDTextBox.Text = "" Then
            ' This only sets the displayed ID. The SQL below always uses ID 1.
            TblFranchiseIDTextBox.Text = 1
        End If

        'perfrom cmd.ExecuteNonQuery

        Dim strConnString As String
        Dim myCMD As OleDbCommand
        Dim daFranchise As OleDbDataAdapter
        Dim dtRecord As DataTable
        Dim myQuery As String
        Dim myConnection As OleDbConnection

        Try

            intFranchiseId = 1
            dtRecord = New DataTable
            strConnString = My.Settings.cleanersmateConnectionString
            myConnection = New OleDbConnection
            myConnection.ConnectionString = strConnString

            myQuery = "SELECT * FROM tblFranchise"
            daFranchise = New OleDbDataAdapter(myQuery, strConnString)
            daFranchise.Fill(dtRecord)

            ' If any tblFranchise row exists, ID 1 is updated; otherwise a row with ID 1 is
            ' inserted. This keeps one settings row in the table.
            If dtRecord.Rows.Count > 0 Then
                strSQL = "UPDATE tblFranchise SET tblFranchiseEmail = ?, tblFranchiseSubject = ? WHERE tblFranchiseID = " & intFranchiseId

            Else
                strSQL = "INSERT INTO tblFranchise (tblFranchiseID, tblFranchiseEmail, tblFranchiseSubject) VALUES (" & intFranchiseId & ", ?, ? )"
            End If
            daFranchise.Dispose()

            myConnection.Open()
            myCMD = New OleDbCommand(strSQL, myConnection)
            ' OleDb matches "?" placeholders by position, not by name, so Email must be added
            ' before Subject to match the SQL order.
            myCMD.Parameters.AddWithValue("@Email", TblFranchiseEmailTextBox.Text)
            myCMD.Parameters.AddWithValue("@Subject", TblFranchiseSubjectTextBox.Text)
            myCMD.ExecuteNonQuery()
            myConnection.Close()

        Catch exDoSaveErr As Exception
            MessageBox.Show(exDoSaveErr.Message, "Error Writing the Franchisee Settings", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub frmFranchise_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Saved values and the month and year lists are loaded first, then the VAT choice, and
        ' finally the regional labels that rename the VAT radios.
        Call Get_Franchise_Values()
        Call Build_Date_Lists()

        ' If Check_VAT returns False, the totals always include VAT and the user cannot switch to
        ' excluding it.
        If Check_VAT() Then
            Me.rdoRepVATHide.Select()
        Else
            Me.rdoRepVATShow.Select()
            grpShowVAT.Enabled = False
        End If

        Set_Regional()

    End Sub
    Private Sub rdoRepVAT_Changed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoRepVATHide.CheckedChanged, rdoRepVATShow.CheckedChanged
        ' Both VAT radios raise this event when the choice flips. The totals are recomputed from
        ' the grid's bound table only when there are rows, which avoids summing an empty table.
        If dgvMergeResults.RowCount > 0 Then
            Dim dTable As DataTable
            dTable = CType(dgvMergeResults.DataSource, DataTable)
            Show_Totals(dTable)
        End If
    End Sub
End Class
