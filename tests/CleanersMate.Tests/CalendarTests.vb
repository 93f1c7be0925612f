Imports System.Text.RegularExpressions
Imports Xunit
Imports CleanersMate
Imports DevExpress.XtraScheduler

''' <summary>
''' The calendar as the program opens it: scheduling from a client opens frmCalendar, where a job is
''' booked for that client and saved; and the calendar printout.
''' </summary>
Public Class CalendarTests
    Implements IDisposable

    Private ReadOnly _data As New TestData

    Public Sub Dispose() Implements IDisposable.Dispose
        _data.Dispose()
    End Sub

    ''' <summary>Runs SQL on the test database (dates as stored: 'yyyy-MM-dd HH:mm:ss').</summary>
    Private Sub Run(ByVal sql As String)
        Using cnn As New Mono.Data.Sqlite.SqliteConnection("Data Source=" & _data.DatabaseFile)
            cnn.Open()
            Using cmd As New Mono.Data.Sqlite.SqliteCommand(sql, cnn)
                cmd.ExecuteNonQuery()
            End Using
        End Using
    End Sub

    Private Function Appointments() As cleanersmateDataSet.tblAppointmentDataTable
        Dim ds As New cleanersmateDataSet()
        Call New cleanersmateDataSetTableAdapters.tblAppointmentTableAdapter().Fill(ds.tblAppointment)
        Return ds.tblAppointment
    End Function

    ''' <summary>
    ''' Runs action while each form that match picks among those that open (modally) is handed to
    ''' handle once, and returns how many were handled.
    ''' </summary>
    Private Shared Function Handling(ByVal action As Action, ByVal match As Func(Of Form, Boolean), ByVal handle As Action(Of Form)) As Integer
        Dim handled As New List(Of Form)
        Dim onIdle As EventHandler =
            Sub()
                For Each f As Form In Application.OpenForms
                    If match(f) AndAlso f.Visible AndAlso Not handled.Contains(f) Then
                        handled.Add(f)
                        handle(f)
                        Exit For
                    End If
                Next
            End Sub
        AddHandler Application.Idle, onIdle
        Try
            action()
        Finally
            RemoveHandler Application.Idle, onIdle
        End Try
        Return handled.Count
    End Function

    Private Shared Function Handling(Of T As Form)(ByVal action As Action, ByVal handle As Action(Of T)) As Integer
        Return Handling(action, Function(f) TypeOf f Is T, Sub(f) handle(DirectCast(f, T)))
    End Function

    Private Shared Sub Click(ByVal form As Form, ByVal name As String)
        CType(form.Controls.Find(name, True)(0), Button).PerformClick()
    End Sub

    ''' <summary>Client.5.vb's Schedule: the client's ID in gblAppClientID, then the calendar.</summary>
    <Fact>
    Public Sub A_job_booked_in_the_calendar_opened_for_a_client_is_linked_to_that_client()
        Run("INSERT INTO tblClient (cliClientID, cliClientRef, cliTitleID, cliClientFirstName, cliClientLastName, cliAdd1, cliTown, cliPostCode, cliHomeTel, cliCreated_dt) " &
            "VALUES (7, 'C007', 2, 'John', 'Smith', '1 High St', 'Leeds', 'LS1 1AA', '0113 111', '2010-03-01 00:00:00')")
        Dim booked As Integer
        gblAppClientID = 7
        Try
            Using owner As New Form, calendar As New frmCalendar
                owner.Show()
                calendar.Show(owner)
                ' A new appointment is opened on the day shown, and OK books it.
                booked = Handling(Of frmAppointment)(Sub() calendar.calCalendar.ShowNewAppointmentForm(), Sub(frmApp) Click(frmApp, "btnOk"))
            End Using
        Finally
            gblAppClientID = 0
        End Try
        Assert.Equal(1, booked)

        Dim saved As cleanersmateDataSet.tblAppointmentDataTable = Appointments()
        Assert.Equal(1, saved.Count)
        Assert.Equal(7, saved(0).appClientID)
        Assert.Equal("C007  Mr John Smith Home: 0113 111", saved(0).appSubject)
        Assert.Equal("1 High St, Leeds, LS1 1AA", saved(0).appLocation)
        Assert.Equal(Today, saved(0).appStartDate)
    End Sub

    <Fact>
    Public Sub A_week_printed_from_the_calendar_holds_its_two_appointments()
        Run("INSERT INTO tblAppointment (appSubject, appLocation, appStartDate, appEndDate, appAllDay, appStatus, appLabel) VALUES " &
            "('Carpets for Smith', '1 High St', '2030-05-06 09:00:00', '2030-05-06 11:00:00', 0, 2, 0), " &
            "('Windows for Jones', '2 Low Rd', '2030-05-09 14:00:00', '2030-05-09 15:00:00', 0, 2, 0), " &
            "('Oven for Brown', '3 Mill Ln', '2030-05-20 10:00:00', '2030-05-20 11:00:00', 0, 2, 0)")
        Dim pages As New List(Of String)
        Using owner As New Form, calendar As New frmCalendar
            owner.Show()
            calendar.Show(owner)
            calendar.calCalendar.ActiveViewType = SchedulerViewType.Week
            calendar.calCalendar.GoToDate(New Date(2030, 5, 7))
            Dim printed As Integer = Handling(Of frmCalendarPrint)(
                Sub() calendar.btnCalPrint.PerformClick(),
                Sub(frmPrint)
                    For Each page As DevExpress.XtraPrinting.Page In frmPrint.prvReport.PrintingSystem.Pages
                        pages.Add(page.Text)
                    Next
                    frmPrint.Close()
                End Sub)
            Assert.Equal(1, printed)
        End Using

        ' One week, one page, with both of its appointments and not the one of a later week.
        Assert.Equal(1, pages.Count)
        Assert.Contains("Carpets for Smith", pages(0))
        Assert.Contains("Windows for Jones", pages(0))
        Assert.DoesNotContain("Oven for Brown", pages(0))
    End Sub

    <Fact>
    Public Sub A_month_printed_from_the_calendar_is_one_page_showing_each_appointment_once()
        Run("INSERT INTO tblAppointment (appSubject, appLocation, appStartDate, appEndDate, appAllDay, appStatus, appLabel) VALUES " &
            "('Carpets for Smith', '1 High St', '2030-05-06 09:00:00', '2030-05-06 11:00:00', 0, 2, 0), " &
            "('Oven for Brown', '3 Mill Ln', '2030-05-29 10:00:00', '2030-05-29 11:00:00', 0, 2, 0)")
        Dim pages As New List(Of String)
        Using owner As New Form, calendar As New frmCalendar
            owner.Show()
            calendar.Show(owner)
            calendar.calCalendar.ActiveViewType = SchedulerViewType.Month
            calendar.calCalendar.GoToDate(New Date(2030, 5, 7))
            Handling(Of frmCalendarPrint)(
                Sub() calendar.btnCalPrint.PerformClick(),
                Sub(frmPrint)
                    For Each page As DevExpress.XtraPrinting.Page In frmPrint.prvReport.PrintingSystem.Pages
                        pages.Add(page.Text)
                    Next
                    frmPrint.Close()
                End Sub)
        End Using

        ' The month's page break leaves no blank page after it, and no appointment is printed twice.
        Assert.Equal(1, pages.Count)
        Assert.Single(Regex.Matches(pages(0), "09:00 Carpets"))
        Assert.Single(Regex.Matches(pages(0), "10:00 Oven"))
    End Sub

    <Fact>
    Public Sub An_employee_added_from_the_calendar_is_saved_with_its_colour_and_shown()
        Using owner As New Form, calendar As New frmCalendar
            owner.Show()
            calendar.Show(owner)
            Dim edited As Integer = Handling(Of frmResourcesEdit)(
                Sub() calendar.btnCalEditResources.PerformClick(),
                Sub(frmResources)
                    frmResources.BindingNavigatorAddNewItem.PerformClick()
                    frmResources.ResResourceNameTextBox.Focus()
                    frmResources.ResResourceNameTextBox.Text = "Jane"
                    frmResources.btnSave.Focus()
                    frmResources.resColourEdit.Color = Color.Red
                    frmResources.btnSave.PerformClick()
                End Sub)
            Assert.Equal(1, edited)

            ' The calendar reads the employees again, with the new one in its colour.
            Dim jane As DevExpress.XtraScheduler.Resource = Nothing
            For i As Integer = 0 To calendar.SchedulerStorage1.Resources.Count - 1
                If calendar.SchedulerStorage1.Resources(i).Caption = "Jane" Then jane = calendar.SchedulerStorage1.Resources(i)
            Next
            Assert.NotNull(jane)
            Assert.Equal(Color.Red.ToArgb(), jane.Color.ToArgb())
        End Using

        Dim ds As New cleanersmateDataSet()
        Call New cleanersmateDataSetTableAdapters.plResourcesTableAdapter().Fill(ds.plResources)
        Dim saved() As DataRow = ds.plResources.Select("resResourceName = 'Jane'")
        Assert.Single(saved)
        Assert.Equal(ColorTranslator.ToOle(Color.Red), CInt(saved(0)("resColour")))
    End Sub

    <Fact>
    Public Sub Move_Appointments_gives_the_earlier_appointments_with_no_employee_to_the_selected_employee()
        Run("INSERT INTO plResources (resResourceID, resResourceName, resColour) VALUES (2, 'Jane', 255)")
        Run("INSERT INTO tblAppointment (appAppointmentID, appSubject, appStartDate, appEndDate, appAllDay, appResourceID) VALUES " &
            "(1, 'Early', '2030-05-06 09:00:00', '2030-05-06 10:00:00', 0, NULL), " &
            "(2, 'Late', '2030-06-06 09:00:00', '2030-06-06 10:00:00', 0, NULL), " &
            "(3, 'Staff', '2030-05-07 09:00:00', '2030-05-07 10:00:00', 0, 1)")
        Dim answers As Integer
        gblIsEval = True
        Try
        Using owner As New Form, settings As New frmSettings
            owner.Show()
            settings.tabSettings.SelectedTab = settings.pgeCalendar
            settings.Show(owner)
            settings.ResResourceNameComboBox.SelectedValue = 2
            settings.datCalendarUpdate.Value = New Date(2030, 6, 1)
            answers = Handling(Sub() settings.btnCalUpdate.PerformClick(), Function(f) f.GetType().DeclaringType Is GetType(MessageBox), Sub(box) box.Close())
        End Using
        Finally
            gblIsEval = False
        End Try
        Assert.Equal(1, answers)
        Dim saved As cleanersmateDataSet.tblAppointmentDataTable = Appointments()
        Assert.Equal(2, saved.FindByappAppointmentID(1).appResourceID)
        Assert.True(saved.FindByappAppointmentID(2).IsappResourceIDNull())
        Assert.Equal(1, saved.FindByappAppointmentID(3).appResourceID)
    End Sub

End Class
