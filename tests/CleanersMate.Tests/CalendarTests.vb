Imports System.Text.RegularExpressions
Imports Xunit
Imports CleanersMate
Imports DevExpress.XtraScheduler

''' <summary>
''' The calendar as the program opens it: its printout, its employees and the settings' Move
''' Appointments (a job scheduled from a client or an invoice is in ClientTests and InvoiceTests).
''' </summary>
Public Class CalendarTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit makes a new instance for each Fact and disposes it afterwards, so each test gets its
    ''' own TestData.
    ''' </summary>
    Private ReadOnly _data As New TestData

    Public Sub Dispose() Implements IDisposable.Dispose
        _data.Dispose()
    End Sub

    ''' <summary>
    ''' The rows are read into a new dataset, so the caller sees what was saved and nothing held by
    ''' a form.
    ''' </summary>
    Private Function Appointments() As cleanersmateDataSet.tblAppointmentDataTable
        Dim ds As New cleanersmateDataSet()
        Call New cleanersmateDataSetTableAdapters.tblAppointmentTableAdapter().Fill(ds.tblAppointment)
        Return ds.tblAppointment
    End Function

    ''' <summary>Prints the calendar as it shows, and gives the text of each page of the preview.</summary>
    Private Shared Function Printed_Pages(ByVal calendar As frmCalendar) As List(Of String)
        Dim pages As New List(Of String)
        ' The print button is expected to lead to exactly one frmCalendarPrint, as the check on
        ' Handling's result requires.
        Assert.Equal(1, Handling(Of frmCalendarPrint)(
            Sub() calendar.btnCalPrint.PerformClick(),
            Sub(frmPrint)
                ' Each page of the preview gives its text, in page order, so the callers can
                ' search the printout as strings.
                pages.AddRange(frmPrint.prvReport.PrintingSystem.Pages.Cast(Of DevExpress.XtraPrinting.Page)().Select(Function(page) page.Text))
                frmPrint.Close()
            End Sub))
        ' The preview form is closed before this returns, and the pages are kept in this list.
        Return pages
    End Function

    <Fact>
    Public Sub A_week_printed_from_the_calendar_holds_its_two_appointments()
        ' Two appointments fall in the week the calendar goes to, and the third falls two weeks
        ' later, so it must not be printed.
        _data.Run("INSERT INTO tblAppointment (appSubject, appLocation, appStartDate, appEndDate, appAllDay, appStatus, appLabel) VALUES " &
            "('Carpets for Smith', '1 High St', '2030-05-06 09:00:00', '2030-05-06 11:00:00', 0, 2, 0), " &
            "('Windows for Jones', '2 Low Rd', '2030-05-09 14:00:00', '2030-05-09 15:00:00', 0, 2, 0), " &
            "('Oven for Brown', '3 Mill Ln', '2030-05-20 10:00:00', '2030-05-20 11:00:00', 0, 2, 0)")
        Dim pages As List(Of String)
        Using owner As New Form, calendar As New frmCalendar
            owner.Show()
            calendar.Show(owner)
            ' The printout follows the view and the date shown, so both are set before printing.
            calendar.calCalendar.ActiveViewType = SchedulerViewType.Week
            calendar.calCalendar.GoToDate(New Date(2030, 5, 7))
            pages = Printed_Pages(calendar)
        End Using

        ' One week, one page, with both of its appointments and not the one of a later week.
        Assert.Equal(1, pages.Count)
        Assert.Contains("Carpets for Smith", pages(0))
        Assert.Contains("Windows for Jones", pages(0))
        Assert.DoesNotContain("Oven for Brown", pages(0))
    End Sub

    <Fact>
    Public Sub A_month_printed_from_the_calendar_is_one_page_showing_each_appointment_once()
        ' Both appointments fall in the same month, near its start and near its end.
        _data.Run("INSERT INTO tblAppointment (appSubject, appLocation, appStartDate, appEndDate, appAllDay, appStatus, appLabel) VALUES " &
            "('Carpets for Smith', '1 High St', '2030-05-06 09:00:00', '2030-05-06 11:00:00', 0, 2, 0), " &
            "('Oven for Brown', '3 Mill Ln', '2030-05-29 10:00:00', '2030-05-29 11:00:00', 0, 2, 0)")
        Dim pages As List(Of String)
        Using owner As New Form, calendar As New frmCalendar
            owner.Show()
            calendar.Show(owner)
            calendar.calCalendar.ActiveViewType = SchedulerViewType.Month
            calendar.calCalendar.GoToDate(New Date(2030, 5, 7))
            pages = Printed_Pages(calendar)
        End Using

        ' The month's page break leaves no blank page after it, and no appointment is printed twice.
        Assert.Equal(1, pages.Count)
        ' The month view prints the start time before the subject, so each pattern matches one
        ' printed entry; two matches would mean the appointment was printed twice.
        Assert.Single(Regex.Matches(pages(0), "09:00 Carpets"))
        Assert.Single(Regex.Matches(pages(0), "10:00 Oven"))
    End Sub

    <Fact>
    Public Sub The_calendar_printed_by_employee_lists_the_employees_by_name_and_prints_their_columns()
        _data.Run("INSERT INTO plResources (resResourceID, resResourceName, resColour) VALUES (2, 'Jane', 255)")
        Dim listed As String = ""
        Dim pages As New List(Of String)
        Using owner As New Form, calendar As New frmCalendar
            owner.Show()
            calendar.Show(owner)
            ' Checking Employees groups the calendar by employee, and the print form then lists
            ' the employees shown.
            calendar.chkEmployees.Checked = True
            Handling(Of frmCalendarPrint)(
                Sub() calendar.btnCalPrint.PerformClick(),
                Sub(frmPrint)
                    listed = frmPrint.cboResources.Text
                    For Each page As DevExpress.XtraPrinting.Page In frmPrint.prvReport.PrintingSystem.Pages
                        pages.Add(page.Text)
                    Next
                    frmPrint.Close()
                End Sub)
        End Using

        ' The names are joined with ", ", and employee 1 (Staff 1, from the test data) comes
        ' before the inserted Jane.
        Assert.Equal("Staff 1, Jane", listed)
        Assert.Contains("Jane", pages(0))
    End Sub

    <Fact>
    Public Sub An_appointment_with_no_employee_is_printed_under_each_employee_shown()
        _data.Run("INSERT INTO plResources (resResourceID, resResourceName, resColour) VALUES (2, 'Jane', 255)")
        ' The appointment has no employee, so appResourceID is NULL.
        _data.Run("INSERT INTO tblAppointment (appSubject, appStartDate, appEndDate, appAllDay, appStatus, appLabel, appResourceID) VALUES " &
            "('Carpets for Smith', '2030-05-06 09:00:00', '2030-05-06 11:00:00', 0, 2, 0, NULL)")
        Dim pages As List(Of String)
        Using owner As New Form, calendar As New frmCalendar
            owner.Show()
            calendar.Show(owner)
            calendar.chkEmployees.Checked = True
            ' The Day view on the appointment's own day puts both employees' columns on the
            ' printout.
            calendar.calCalendar.ActiveViewType = SchedulerViewType.Day
            calendar.calCalendar.GoToDate(New Date(2030, 5, 6))
            pages = Printed_Pages(calendar)
        End Using

        ' Staff 1's column and Jane's.
        Assert.Equal(2, Regex.Matches(String.Join("", pages), "Carpets for Smith").Count)
    End Sub

    <Fact>
    Public Sub An_employee_added_from_the_calendar_is_saved_with_its_colour_and_shown()
        Using owner As New Form, calendar As New frmCalendar
            owner.Show()
            calendar.Show(owner)
            Dim edited As Integer = Handling(Of frmResourcesEdit)(
                Sub() calendar.btnCalEditResources.PerformClick(),
                Sub(frmResources)
                    ' A new employee row is added first, so the name and the colour go to it and
                    ' not to Staff 1.
                    frmResources.BindingNavigatorAddNewItem.PerformClick()
                    frmResources.ResResourceNameTextBox.Focus()
                    frmResources.ResResourceNameTextBox.Text = "Jane"
                    frmResources.btnSave.Focus()
                    frmResources.resColourEdit.Color = Color.Red
                    frmResources.btnSave.PerformClick()
                End Sub)
            ' The edit form is expected to have been handled once.
            Assert.Equal(1, edited)

            ' The calendar reads the employees again, with the new one in its colour.
            Dim jane As DevExpress.XtraScheduler.Resource = Nothing
            ' The calendar's storage is searched by caption after the edit form has closed, so a
            ' match shows that the calendar reloaded its employees.
            For i As Integer = 0 To calendar.SchedulerStorage1.Resources.Count - 1
                If calendar.SchedulerStorage1.Resources(i).Caption = "Jane" Then jane = calendar.SchedulerStorage1.Resources(i)
            Next
            Assert.NotNull(jane)
            ' The colours are compared by ToArgb, because Color equality also compares how the
            ' colour was named, and Color.Red would not equal a colour made from the same ARGB
            ' value.
            Assert.Equal(Color.Red.ToArgb(), jane.Color.ToArgb())
        End Using

        Dim ds As New cleanersmateDataSet()
        Call New cleanersmateDataSetTableAdapters.plResourcesTableAdapter().Fill(ds.plResources)
        Dim saved() As DataRow = ds.plResources.Select("resResourceName = 'Jane'")
        Assert.Single(saved)
        ' The colour is stored as an OLE colour, which puts red in the low byte: ToOle(Color.Red)
        ' gives 255, the value the other tests insert for red.
        Assert.Equal(ColorTranslator.ToOle(Color.Red), CInt(saved(0)("resColour")))
    End Sub

    <Fact>
    Public Sub An_employee_stepped_to_shows_its_colour_and_is_saved_renamed_and_one_added_without_a_colour_is_saved()
        _data.Run("INSERT INTO plResources (resResourceID, resResourceName, resColour) VALUES (2, 'Jane', 255)")
        Using owner As New Form, calendar As New frmCalendar
            owner.Show()
            calendar.Show(owner)
            Handling(Of frmResourcesEdit)(
                Sub() calendar.btnCalEditResources.PerformClick(),
                Sub(frmResources)
                    ' The navigator starts on employee 1, so one step lands on Jane, whose stored
                    ' 255 must show as red.
                    FormDriving.Click(frmResources.BindingNavigatorMoveNextItem)
                    Assert.Equal(Color.Red.ToArgb(), frmResources.resColourEdit.Color.ToArgb())
                    ' Renamed and saved from the toolbar while the name still has the focus.
                    frmResources.ResResourceNameTextBox.Focus()
                    frmResources.ResResourceNameTextBox.Text = "Janet"
                    FormDriving.Click(frmResources.PlResourcesBindingNavigatorSaveItem)
                    ' Bob is added without a colour being picked, so his resColour must be saved
                    ' as NULL.
                    FormDriving.Click(frmResources.BindingNavigatorAddNewItem)
                    frmResources.ResResourceNameTextBox.Text = "Bob"
                    frmResources.btnSave.PerformClick()
                End Sub)
        End Using

        ' resResourceID > 1 leaves out employee 1 from the test data, so only Jane, now renamed,
        ' and Bob are counted.
        Dim saved As DataRowCollection = Rows(_data, "SELECT resResourceName, resColour FROM plResources WHERE resResourceID > 1 ORDER BY resResourceID")
        Assert.Equal(2, saved.Count)
        Assert.Equal("Janet", saved(0)("resResourceName"))
        ' The rename must keep Jane's colour, 255, which the query returns as a Long.
        Assert.Equal(255L, saved(0)("resColour"))
        Assert.Equal("Bob", saved(1)("resResourceName"))
        Assert.True(IsDBNull(saved(1)("resColour")))
    End Sub

    <Fact>
    Public Sub A_colour_picked_for_an_employee_is_kept_when_another_is_added()
        ' Eve starts with no colour, so the only colour she can end up with is the one picked on
        ' the form.
        _data.Run("INSERT INTO plResources (resResourceID, resResourceName) VALUES (2, 'Eve')")
        Shown(New frmResourcesEdit, "frmCalendar",
            Sub(frmResources)
                FormDriving.Click(frmResources.BindingNavigatorMoveNextItem)
                frmResources.resColourEdit.Color = Color.Red
                ' Adding Bob moves off Eve's row while her new colour is still pending; the
                ' assertion below requires it to be kept.
                FormDriving.Click(frmResources.BindingNavigatorAddNewItem)
                frmResources.ResResourceNameTextBox.Text = "Bob"
                frmResources.btnSave.PerformClick()
            End Sub)

        ' 255 is the OLE value of Color.Red.
        Assert.Equal(255L, Rows(_data, "SELECT resColour FROM plResources WHERE resResourceName = 'Eve'")(0)(0))
    End Sub

    <Fact>
    Public Sub Two_employees_saved_one_after_the_other_after_the_highest_was_deleted_are_both_saved()
        ' Id 2 is used and then deleted, so the highest remaining id is lower than one that was
        ' already given out.
        _data.Run("INSERT INTO plResources (resResourceID, resResourceName) VALUES (2, 'Gone')")
        _data.Run("DELETE FROM plResources WHERE resResourceID = 2")
        Shown(New frmResourcesEdit, "frmCalendar",
            Sub(frmResources)
                FormDriving.Click(frmResources.BindingNavigatorAddNewItem)
                frmResources.ResResourceNameTextBox.Text = "Jane"
                ' The first employee is saved from the toolbar, the second with btnSave, so two
                ' saves follow one another on the same form.
                FormDriving.Click(frmResources.PlResourcesBindingNavigatorSaveItem)
                FormDriving.Click(frmResources.BindingNavigatorAddNewItem)
                frmResources.ResResourceNameTextBox.Text = "Tom"
                frmResources.btnSave.PerformClick()
            End Sub)

        Dim saved As DataRowCollection = Rows(_data, "SELECT resResourceName FROM plResources WHERE resResourceID > 1 ORDER BY resResourceID")
        Assert.Equal(2, saved.Count)
        Assert.Equal("Jane", saved(0)(0))
        ' Both rows must exist, in the order they were added.
        Assert.Equal("Tom", saved(1)(0))
    End Sub

    <Fact>
    Public Sub Move_Appointments_gives_the_earlier_appointments_with_no_employee_to_the_selected_employee()
        _data.Run("INSERT INTO plResources (resResourceID, resResourceName, resColour) VALUES (2, 'Jane', 255)")
        ' Early starts before the cutoff with no employee, Late starts after it, and Staff already
        ' has employee 1; only Early should move.
        _data.Run("INSERT INTO tblAppointment (appAppointmentID, appSubject, appStartDate, appEndDate, appAllDay, appResourceID) VALUES " &
            "(1, 'Early', '2030-05-06 09:00:00', '2030-05-06 10:00:00', 0, NULL), " &
            "(2, 'Late', '2030-06-06 09:00:00', '2030-06-06 10:00:00', 0, NULL), " &
            "(3, 'Staff', '2030-05-07 09:00:00', '2030-05-07 10:00:00', 0, 1)")
        Dim answers As Integer
        ' gblIsEval stays True only while the settings form is open, and the Finally block resets
        ' it even if the form throws.
        gblIsEval = True
        Try
        Using owner As New Form, settings As New frmSettings
            owner.Show()
            settings.tabSettings.SelectedTab = settings.pgeCalendar
            settings.Show(owner)
            ' Value 2 selects Jane as the employee that receives the appointments.
            settings.ResResourceNameComboBox.SelectedValue = 2
            ' Appointments before this date are the earlier ones the move applies to.
            settings.datCalendarUpdate.Value = New Date(2030, 6, 1)
            Using boxes As New MessageBoxes
                settings.btnCalUpdate.PerformClick()
                ' The count of message boxes is taken inside the MessageBoxes scope, and exactly
                ' one is expected during the move.
                answers = boxes.Shown.Count
            End Using
        End Using
        Finally
            gblIsEval = False
        End Try
        Assert.Equal(1, answers)
        Dim saved As cleanersmateDataSet.tblAppointmentDataTable = Appointments()
        ' Early moved to Jane (id 2); Late keeps no employee because it is after the cutoff; Staff
        ' keeps employee 1 because it already had one.
        Assert.Equal(2, saved.FindByappAppointmentID(1).appResourceID)
        Assert.True(saved.FindByappAppointmentID(2).IsappResourceIDNull())
        Assert.Equal(1, saved.FindByappAppointmentID(3).appResourceID)
    End Sub

End Class
