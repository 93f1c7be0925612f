' Each test gets its own database, message box answerer and main window, made here in that order
' and released in the reverse order. The invoices are dated in the current year, so the month and
' year picks and the chart labels match them. Tests work the controls directly or through
' FormDriving and FileDialogs. They then check grids, labels, saved files and the scheduler
' storage; they read the window's private state by reflection where no public member exposes it.
Imports System.IO
Imports Xunit
Imports CleanersMate

''' <summary>
''' The main window as the program opens it (its load logs the only user in), over three clients and
''' their invoices: the search, Go To, the sales summary, the reports page, the mail merge page and the
''' calendar page.
''' </summary>
Public Class MainTests
    Implements IDisposable

    Private ReadOnly _data As New TestData
    Private ReadOnly _boxes As New MessageBoxes
    ''' <summary>
    ''' Read once, so the seeded dates and the expected labels such as "Mar " &amp; _year agree even
    ''' if a run crosses midnight on New Year's Eve.
    ''' </summary>
    Private ReadOnly _year As Integer = Year(Now)
    Private ReadOnly _main As Main

    Public Sub New()
        ' The clients and invoices are in place before the window is created below, so the window
        ' starts with them.
        _data.Run("INSERT INTO tblClient (cliClientID, cliClientRef, cliTitleID, cliClientFirstName, cliClientLastName, cliTown, cliPostCode, cliEmail, cliClientTypeID, cliClientTotalSpend) VALUES " &
                  "(1, '000001', 2, 'John', 'Smith', 'Leeds', 'LS1 1AA', 'john@example.com', 1, 120), " &
                  "(2, '000002', 3, 'Jane', 'Smithson', 'York', 'YO1 2BB', '', 2, 300), " &
                  "(3, '000003', 2, 'Bob', 'Jones', 'Leeds', 'LS2 3CC', 'bob@example.com', 1, 130)")
        ' Two invoices in March (the second made on its last day, in the afternoon), one in April and
        ' one in May of this year; a quote in March.
        _data.Run(String.Format("INSERT INTO tblInvoice (invInvoiceID, invClientID, invInvoiceNumber, invInvoiceTypeID, invInvoiceTermsID, invInvoiceCreated_dt, invInvoiceSubTotal, invVatTotal, invInvoiceTotal) VALUES " &
                  "(1, 1, 'INV1', 1, 4, '{0}-03-03 00:00:00', 100, 20, 120), " &
                  "(2, 3, 'INV2', 1, 1, '{0}-03-31 14:30:00', 50, 10, 60), " &
                  "(3, 3, 'INV3', 1, 1, '{0}-04-10 00:00:00', 60, 10, 70), " &
                  "(4, 3, 'INV4', 1, 1, '{0}-05-02 00:00:00', 40, 0, 40), " &
                  "(5, 2, 'QUO1', 2, 1, '{0}-03-10 00:00:00', 250, 50, 300)", _year))
        ' The region is set, so the window opens without asking for it.
        _data.Run("UPDATE tblSettings SET tblSetRegionID = 0")
        _main = New Main
        _main.Show()
        ' Lets the window finish the work it queued while being shown before any test touches its
        ' controls.
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Releases in reverse order of creation: the window goes before the database it works on.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        _main.Dispose()
        _boxes.Dispose()
        _data.Dispose()
    End Sub

    Private Shared Function Column(ByVal grid As DataGridView, ByVal header As String) As List(Of String)
        ' Reads the cell of each row by column name; Convert.ToString turns a null or DBNull cell
        ' into an empty string, not an exception.
        Return grid.Rows.Cast(Of DataGridViewRow).Select(Function(r) Convert.ToString(r.Cells(header).Value)).ToList()
    End Function

    <Fact>
    Public Sub A_search_by_part_of_a_name_lists_the_clients_whose_name_holds_it()
        _main.txtNameSearch.Text = "smi"
        _main.btnSearch.PerformClick()

        ' The fourth column holds the last names; "smi" matches Smith and Smithson but not Jones.
        Dim names As List(Of String) = _main.lstSearchResults.Items.Cast(Of ListViewItem).Select(Function(i) i.SubItems(3).Text).ToList()
        Assert.Equal(New String() {"Smith", "Smithson"}, names)
        Assert.Equal("2 Clients Found", _main.lblResults.Text)
    End Sub

    <Fact>
    Public Sub Go_To_an_invoice_number_opens_that_invoice_among_its_clients_invoices()
        Dim opened As DataRowView = Nothing
        _main.txtInvoiceGo.Text = "inv2"
        ' Handling returning 1 proves exactly one Invoice form opened. Its current row is captured
        ' inside the handler because Cancel closes the form.
        Assert.Equal(1, Handling(Of Invoice)(Sub() _main.btnFind.PerformClick(),
                                             Sub(form)
                                                 opened = CType(form.TblInvoiceBindingSource.Current, DataRowView)
                                                 Assert.Equal("INV2", form.InvInvoiceNumberTextBox.Text)
                                                 form.btnCancel.PerformClick()
                                             End Sub))
        Assert.Equal("INV2", opened("invInvoiceNumber"))
        ' INV2 was seeded for client 3, so the form was opened over that client's invoices.
        Assert.Equal(3, opened("invClientID"))
    End Sub

    <Fact>
    Public Sub The_sales_summary_for_a_month_lists_its_invoices_with_their_totals_and_saves_them_as_CSV()
        _main.stpTabSales.PerformClick()
        ' March of this year: a month picked without a year is in this year.
        Commit(_main.cboSalesMonth, 2)

        Assert.Equal(New String() {"INV1", "INV2"}, Column(_main.dgvSaleResults, "Invoice").OrderBy(Function(s) s).ToArray())
        ' INV1 120 plus INV2 60 gives 180; VAT 20 plus 10 gives 30. The March quote QUO1 is not
        ' listed.
        Assert.Equal(180D, Column(_main.dgvSaleResults, "Total").Sum(Function(s) CDec(s)))
        Assert.Equal(30D, Column(_main.dgvSaleResults, "VAT Amt").Sum(Function(s) CDec(s)))

        Dim csv As String = Path.Combine(_data.Folder, "VATSales-March.csv")
        ' The save dialog is modal, so the click returns only after FileDialogs has typed the path
        ' and pressed Save; the Using then stops its timer.
        Using dialogs As New FileDialogs(csv)
            _main.btnSalesSaveCSV.PerformClick()
        End Using
        ' MessageBoxes records each box as caption, colon, text.
        Assert.Equal("File Saved: File Saved Successfully", _boxes.Shown.Last())
        Dim lines() As String = File.ReadAllLines(csv)
        ' One header line and one line for each of the two March invoices.
        Assert.Equal(3, lines.Length)
        Assert.StartsWith("Invoice Date,Invoice Paid,Invoice,Client Ref", lines(0))
        Assert.Contains(lines, Function(l) l.Contains("INV1") AndAlso l.Contains("000001"))
        Assert.Contains(lines, Function(l) l.Contains("INV2") AndAlso l.Contains("000003"))
    End Sub

    <Fact>
    Public Sub A_sales_summary_between_two_dates_picked_by_hand_lists_the_invoices_of_its_last_date()
        _main.stpTabSales.PerformClick()
        ' This year chosen first leaves the pickers at midnight; then the dates are picked from their calendars.
        Commit(_main.cboSalesYear, 0)
        Pick(_main.dtSalesMoreThan, New Date(_year, 3, 1))
        Pick(_main.dtSalesLessThan, New Date(_year, 3, 31))
        _main.btnSales.PerformClick()

        ' INV2 at 14:30 on 31 March is still listed although the end date was picked at midnight.
        Assert.Equal(New String() {"INV1", "INV2"}, Column(_main.dgvSaleResults, "Invoice").OrderBy(Function(s) s).ToArray())
    End Sub

    <Fact>
    Public Sub A_year_chosen_on_Sales_and_a_month_on_Reports_stay_chosen_over_a_dialog_and_the_CSV_holds_that_year_alone()
        ' Two invoices on the first day of next year, one at 10:00 and one at midnight exactly,
        ' test that the year's upper bound excludes both.
        _data.Run(String.Format("INSERT INTO tblInvoice (invInvoiceID, invClientID, invInvoiceNumber, invInvoiceTypeID, invInvoiceTermsID, invInvoiceCreated_dt, invInvoiceTotal) VALUES (6, 1, 'INV6', 1, 4, '{0}-01-01 10:00:00', 10)", _year + 1))
        _data.Run(String.Format("INSERT INTO tblInvoice (invInvoiceID, invClientID, invInvoiceNumber, invInvoiceTypeID, invInvoiceTermsID, invInvoiceCreated_dt, invInvoiceTotal) VALUES (7, 1, 'INV7', 1, 4, '{0}-01-01 00:00:00', 10)", _year + 1))
        _main.stpTabReports.PerformClick()
        Commit(_main.cboRepMonth, 2)
        _main.stpTabSales.PerformClick()
        Commit(_main.cboSalesYear, 0)

        ' The file dialog is modal over the window.
        Dim csv As String = Path.Combine(_data.Folder, "VATSales-Year.csv")
        Using dialogs As New FileDialogs(csv)
            _main.btnSalesSaveCSV.PerformClick()
        End Using

        ' Both selections survive the modal dialog.
        Assert.Equal(0, _main.cboSalesYear.SelectedIndex)
        Assert.Equal(2, _main.cboRepMonth.SelectedIndex)
        ' A header plus the four invoices of this year, INV1 to INV4.
        Assert.Equal(5, File.ReadAllLines(csv).Length)
        Assert.DoesNotContain("INV6", File.ReadAllText(csv))
        Assert.DoesNotContain("INV7", File.ReadAllText(csv))
    End Sub

    <Fact>
    Public Sub A_month_cleared_on_Sales_or_Reports_while_a_picker_has_the_focus_leaves_its_year()
        ' The clear icons have no PerformClick, so the protected Control.OnClick is invoked by
        ' reflection.
        Dim onClick As Reflection.MethodInfo = GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        ' March of this year; then the start picker's calendar is opened and closed with no pick.
        _main.stpTabSales.PerformClick()
        Commit(_main.cboSalesMonth, 2)
        ' The start picker takes the focus before the month is cleared, as when its calendar was
        ' opened and closed.
        _main.dtSalesMoreThan.Select()
        onClick.Invoke(_main.imgSalesMonthClear, {EventArgs.Empty})
        _main.stpTabReports.PerformClick()
        Commit(_main.cboRepMonth, 2)
        _main.dtRepMoreThan.Select()
        onClick.Invoke(_main.imgRepMonthClear, {EventArgs.Empty})

        ' Index 0 is this year on both pages; clearing the month leaves it there.
        Assert.Equal(0, _main.cboSalesYear.SelectedIndex)
        Assert.Equal(0, _main.cboRepYear.SelectedIndex)
    End Sub

    <Fact>
    Public Sub The_reports_page_totals_the_invoices_between_two_dates()
        _main.stpTabReports.PerformClick()
        _main.rdoRepBetween.Checked = True
        _main.dtRepMoreThan.Value = New Date(_year, 3, 1)
        _main.dtRepLessThan.Value = New Date(_year, 3, 31)
        _main.btnReports.PerformClick()

        ' INV1, and INV2 made on the last date in the afternoon; not the later invoices nor the quote.
        Assert.Empty(_boxes.Shown)
        ' With the range set, the report shows no message box, and its summary and chart become
        ' visible.
        Assert.True(_main.grpRepSummary.Visible)
        Assert.Contains("180.00", _main.lblReportTotal.Text)
        ' Two invoices totalling 180 give an average of 90.
        Assert.Equal("Total Invoices:  2", _main.lblReportInvoices.Text)
        Assert.Contains("90.00", _main.lblReportAverage.Text)
        Assert.True(_main.zGraph.Visible)

        ' An invoice of an archived source is left out of the count as well as the total.
        _data.Run("UPDATE plInvoiceSource SET plSourceArchive = -1 WHERE plSourceID = 4")
        ' Moving INV2 to the archived source 4 leaves INV1 alone: 120 total, one invoice, average
        ' 120.
        _data.Run("UPDATE tblInvoice SET invInvoiceSourceID = 4 WHERE invInvoiceID = 2")
        _main.btnReports.PerformClick()
        Assert.Contains("120.00", _main.lblReportTotal.Text)
        Assert.Equal("Total Invoices:  1", _main.lblReportInvoices.Text)
        Assert.Contains("120.00", _main.lblReportAverage.Text)
    End Sub

    <Fact>
    Public Sub The_reports_page_with_no_dates_totals_every_invoice_by_month()
        _main.stpTabReports.PerformClick()
        _main.btnReports.PerformClick()

        ' None, the default, has no bounds: one bar for each month of the four invoices.
        Assert.Empty(_boxes.Shown)
        ' Three bars, because March holds two of the invoices and April and May one each.
        Assert.Equal(New String() {"Mar " & _year, "Apr " & _year, "May " & _year}, _main.zGraph.GraphPane.XAxis.Scale.TextLabels)
        ' 120 + 60 + 70 + 40 = 290; the 300 quote is not counted.
        Assert.Contains("290.00", _main.lblReportTotal.Text)
    End Sub

    <Fact>
    Public Sub The_merge_page_selects_the_clients_of_a_type_and_hands_them_to_the_mail_merge()
        _main.stpTabMerge.PerformClick()
        ' Client type 1 is held by Smith and Jones; Smithson is type 2.
        _main.cboMergeType.SelectedValue = 1
        _main.btnMergeGet.PerformClick()

        Assert.Equal(New String() {"Jones", "Smith"}, Column(_main.dgvMergeResults, "LastName").ToArray())
        Assert.Equal("2 Clients Found", _main.lblMergeResults.Text)

        Dim handed As DataTable = Nothing
        Assert.Equal(1, Handling(Of frmMailMerge)(Sub() _main.btnMergeDoc.PerformClick(),
                                                  Sub(form)
                                                      ' The data table handed to the mail merge form sits
                                                      ' in its private passDT field, read before Close
                                                      ' disposes the form.
                                                      handed = CType(GetType(frmMailMerge).GetField("passDT", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(form), DataTable)
                                                      form.btnClose.PerformClick()
                                                  End Sub))
        Assert.Equal(New String() {"Jones", "Smith"}, handed.Rows.Cast(Of DataRow).Select(Function(r) CStr(r("LastName"))).ToArray())
        ' Both type 1 clients have an email, in the same order as their last names.
        Assert.Equal(New String() {"bob@example.com", "john@example.com"}, handed.Rows.Cast(Of DataRow).Select(Function(r) CStr(r("Email"))).ToArray())
    End Sub

    <Fact>
    Public Sub The_merge_page_starts_with_no_type_chosen_and_a_clear_icon_clears_its_list_at_once()
        _main.stpTabMerge.PerformClick()
        ' An empty Text means no merge type is preselected.
        Assert.Equal("", _main.cboMergeType.Text)

        _main.cboMergeSource.SelectedIndex = 1
        _main.btnMergeGet.PerformClick()
        Assert.Contains("from Source", _main.lblMergeSelection.Text)
        ' The clear icon is clicked through the protected OnClick, as for the Sales and Reports
        ' icons above.
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(_main.imgMergeSourceClear, {EventArgs.Empty})

        Assert.Equal(-1, _main.cboMergeSource.SelectedIndex)
        Assert.Equal("Current Selection: Clients", _main.lblMergeSelection.Text)
    End Sub

    <Fact>
    Public Sub A_clear_icon_shows_a_mark_that_can_be_seen()
        Dim icon As Bitmap = CType(_main.imgMergeSourceClear.Image, Bitmap)
        ' At least one pixel of the icon's top row is not fully transparent.
        Assert.Contains(Enumerable.Range(0, icon.Width).Select(Function(x) icon.GetPixel(x, 0).A), Function(alpha) alpha > 0)
    End Sub

    <Fact>
    Public Sub The_calendar_page_shows_the_appointments_and_employees_as_they_are_when_it_is_shown()
        ' Booked from a client's Schedule while the window was open.
        _data.Run("INSERT INTO tblAppointment (appSubject, appStartDate, appEndDate, appAllDay) VALUES ('Carpets for Smith', '2030-05-06 09:00:00', '2030-05-06 11:00:00', 0)")
        ' Fires the strip's ItemClicked and then the item's own Click, as a mouse click does.
        FormDriving.Click(_main.stpMainCalendar)

        Dim appointments As DevExpress.XtraScheduler.AppointmentStorage = _main.SchedulerStorage1.Appointments
        ' The storage holds only the one appointment inserted after the window opened, so it was
        ' read again when the page was shown.
        Assert.Equal(New String() {"Carpets for Smith"}, Enumerable.Range(0, appointments.Count).Select(Function(i) appointments(i).Subject).ToArray())
        ' The employee checklist has one entry for each resource in the storage.
        Assert.Equal(_main.SchedulerStorage1.Resources.Count, _main.ResourcesPopupCheckedListBoxControl1.Items.Count)
        Assert.NotEmpty(_main.ResourcesPopupCheckedListBoxControl1.Items)
    End Sub

    <Fact>
    Public Sub A_logo_uploaded_and_a_client_type_renamed_in_the_settings_show_on_the_main_window_once_they_close()
        Dim logo As String = Path.Combine(_data.Folder, "logo.png")
        ' The 40 by 20 size is what lets the upload be recognised on the main window below.
        Using image As New Bitmap(40, 20)
            image.Save(logo, Imaging.ImageFormat.Png)
        End Using

        ' FileDialogs answers the upload's open dialog with the logo's path.
        Using dialogs As New FileDialogs(logo)
            Handling(Of frmSettings)(Sub() _main.stpMainSettings.PerformClick(),
                                     Sub(form)
                                         form.tabSettings.SelectedTab = form.pgeLogo
                                         form.btnUpload.PerformClick()
                                         ' The picklist manager saves its lists as they are edited.
                                         _data.Run("UPDATE plClientType SET plClientTypeValue = 'Letting Agent' WHERE plClientTypeID = 3")
                                         ' Save closes the settings. Handling's count is not
                                         ' checked here; the assertions below show the changes
                                         ' reached the window.
                                         form.btnSave.PerformClick()
                                     End Sub)
        End Using

        Assert.Equal(New Size(40, 20), _main.imgLogo.Image.Size)
        Assert.Contains("Letting Agent", _main.cboTypeSearch.Items.Cast(Of Object).Select(Function(item) _main.cboTypeSearch.GetItemText(item)))
        ' The merge page's type list, filled again, still chooses no type.
        Assert.Equal("", _main.cboMergeType.Text)
    End Sub

    <Fact>
    Public Sub Appointments_moved_to_an_employee_in_the_settings_are_under_that_employee_once_they_close()
        _data.Run("INSERT INTO plResources (resResourceID, resResourceName) VALUES (2, 'Tom')")
        _data.Run("INSERT INTO tblAppointment (appSubject, appStartDate, appEndDate, appAllDay) VALUES ('Windows', '2030-05-06 09:00:00', '2030-05-06 11:00:00', 0)")

        ' The settings' Calendar tab is shown in the evaluation.
        gblIsEval = True
        ' gblIsEval is a shared flag, so Finally resets it even when the form's handler fails,
        ' keeping later tests unaffected.
        Try
            Handling(Of frmSettings)(Sub() _main.stpMainSettings.PerformClick(),
                                     Sub(form)
                                         form.tabSettings.SelectedTab = form.pgeCalendar
                                         form.ResResourceNameComboBox.SelectedValue = 2
                                         ' 1 January 2031, later than the 2030 appointment.
                                         form.datCalendarUpdate.Value = New Date(2031, 1, 1)
                                         form.btnCalUpdate.PerformClick()
                                         ' Cancel closes the settings after the update, yet the
                                         ' assertions below find the appointment moved, so the
                                         ' update button itself writes the move.
                                         form.btnCancel.PerformClick()
                                     End Sub)
        Finally
            gblIsEval = False
        End Try

        Dim appointments As DevExpress.XtraScheduler.AppointmentStorage = _main.SchedulerStorage1.Appointments
        Assert.Equal(1, appointments.Count)
        ' Resource 2 is Tom, inserted above.
        Assert.Equal(2, CInt(appointments(0).ResourceId))
    End Sub

    <Fact>
    Public Sub Working_hours_changed_in_the_settings_are_the_calendars_once_they_close()
        gblIsEval = True
        Try
            Handling(Of frmSettings)(Sub() _main.stpMainSettings.PerformClick(),
                                     Sub(form)
                                         form.tabSettings.SelectedTab = form.pgeCalendar
                                         ' The focus moves into the editor and out to Save around
                                         ' the new value, as a user's typing would, so the value
                                         ' is committed before saving.
                                         form.timWorkStart.Focus()
                                         ' 30 December 1899 is the OLE Automation zero date, so
                                         ' only the time of 09:00 counts.
                                         form.timWorkStart.EditValue = New Date(1899, 12, 30, 9, 0, 0)
                                         form.btnSave.Focus()
                                         form.btnSave.PerformClick()
                                     End Sub)
        Finally
            gblIsEval = False
        End Try

        ' The calendar's working day now starts at the saved 09:00.
        Assert.Equal(New TimeSpan(9, 0, 0), _main.calCalendar.WorkTime.Start)
    End Sub

    <Fact>
    Public Sub Closing_the_settings_runs_no_search_and_keeps_the_merge_type_chosen_under_its_new_name()
        _main.cboMergeType.SelectedValue = 3
        ' Clear empties the search, so any search run on closing the settings would show up in the
        ' results list.
        _main.btnClear.PerformClick()

        Handling(Of frmSettings)(Sub() _main.stpMainSettings.PerformClick(),
                                 Sub(form)
                                     ' Renamed while the settings are open, as the picklist
                                     ' manager would save it.
                                     _data.Run("UPDATE plClientType SET plClientTypeValue = 'Letting Agent' WHERE plClientTypeID = 3")
                                     form.btnCancel.PerformClick()
                                 End Sub)

        ' No search ran: the results list is still empty and no search type is selected.
        Assert.Equal(0, _main.lstSearchResults.Items.Count)
        Assert.Equal(-1, _main.cboTypeSearch.SelectedIndex)
        Assert.Equal("Letting Agent", _main.cboMergeType.Text)
        ' The merge type stays on value 3 after its list is filled again, now shown under its new
        ' name.
        Assert.Equal(3, CInt(_main.cboMergeType.SelectedValue))
    End Sub
End Class
