Imports Xunit
Imports CleanersMate
Imports DevExpress.XtraScheduler

''' <summary>
''' Booking an appointment for a client: frmAppointment fills it from the client, and the scheduler
''' storage saves it to tblAppointment with the client's link, which a storage bound to the table reads back;
''' an appointment edited in the calendar is saved with all its changes.
''' </summary>
Public Class AppointmentTests

    ''' <summary>A storage over the dataset's appointments, mapped as the program maps tblAppointment (Invoice.Designer.vb).</summary>
    Private Shared Function Bound_Storage(ByVal ds As cleanersmateDataSet) As SchedulerStorage
        ' The custom field mappings carry the client and invoice ids into each appointment; the
        ' client test reads AppClientID back through CustomFields, so that mapping must stay.
        Dim storage As New SchedulerStorage()
        storage.Appointments.CustomFieldMappings.Add(New AppointmentCustomFieldMapping("AppClientID", "appClientID"))
        storage.Appointments.CustomFieldMappings.Add(New AppointmentCustomFieldMapping("AppInvoiceID", "appInvoiceID"))
        ' The storage reads the rows the table holds when it is bound, so callers fill
        ' tblAppointment before calling this.
        storage.Appointments.DataSource = New BindingSource(ds, "tblAppointment")
        ' Each appointment property is tied to its tblAppointment column by name, so a column
        ' renamed in the dataset must be renamed here too.
        With storage.Appointments.Mappings
            .AllDay = "appAllDay"
            .Description = "appDescription"
            .End = "appEndDate"
            .Label = "appLabel"
            .Location = "appLocation"
            .RecurrenceInfo = "appRecurrenceInfo"
            .ReminderInfo = "appReminderInfo"
            .Start = "appStartDate"
            .Status = "appStatus"
            .Subject = "appSubject"
            .Type = "appType"
        End With
        Return storage
    End Function

    <Fact>
    Public Sub An_appointment_booked_for_a_client_is_saved_with_the_client_and_read_back()
        Using data As New TestData()
            Dim clients As New cleanersmateDataSet()
            ' The client is written through the adapter, then the table is cleared and refilled,
            ' so cliClientID is the id the database stored rather than the in-memory value of the
            ' new row.
            Dim clientAdapter As New cleanersmateDataSetTableAdapters.tblClientTableAdapter()
            Dim client = clients.tblClient.NewtblClientRow()
            client.cliClientRef = "C100"
            ' Title 2 appears as Mr in the subject asserted below.
            client.cliTitleID = 2
            client.cliClientFirstName = "John"
            client.cliClientLastName = "Smith"
            client.cliAdd1 = "1 High St"
            client.cliTown = "Leeds"
            client.cliPostCode = "LS1 1AA"
            client.cliHomeTel = "0113 111"
            clients.tblClient.AddtblClientRow(client)
            clientAdapter.Update(clients.tblClient)
            clients.tblClient.Clear()
            clientAdapter.Fill(clients.tblClient)
            Dim clientID As Integer = clients.tblClient(0).cliClientID

            ' The calendar saves the appointments when the storage inserts one.
            Dim ds As New cleanersmateDataSet()
            Dim adapter As New cleanersmateDataSetTableAdapters.tblAppointmentTableAdapter()
            adapter.Fill(ds.tblAppointment)
            Dim storage As SchedulerStorage = Bound_Storage(ds)
            ' Without this handler the new appointment would stay only in ds, and the fresh
            ' dataset filled below would find no row.
            AddHandler storage.AppointmentsInserted, Sub(sender, e) adapter.Update(ds.tblAppointment)
            Dim apt As Appointment = storage.CreateAppointment(AppointmentType.Normal)
            apt.Start = New Date(2030, 5, 6, 9, 0, 0)
            ' The booking runs from 9:00 to 11:00; the read-back must keep both times.
            apt.End = apt.Start.AddHours(2)

            ' The client is passed to frmAppointment through this global; the Finally block resets
            ' it to 0 even on failure, so it doesn't leak into other tests.
            gblAppClientID = clientID
            Try
                Using owner As New Form With {.Name = "frmCalendar"}, sc As New SchedulerControl With {.Storage = storage}, form As New frmAppointment(sc, apt, False)
                    owner.Show()
                    form.Show(owner)
                    ' Clicking OK commits the appointment to the storage, which raises
                    ' AppointmentsInserted and so the adapter update.
                    CType(form.Controls.Find("btnOk", True)(0), Button).PerformClick()
                End Using
            Finally
                gblAppClientID = 0
            End Try

            ' A new dataset and a new storage are used so the assertions see only what reached the
            ' database.
            Dim saved As New cleanersmateDataSet()
            adapter.Fill(saved.tblAppointment)
            Dim readBack As SchedulerStorage = Bound_Storage(saved)
            Assert.Equal(1, readBack.Appointments.Count)
            Dim booked As Appointment = readBack.Appointments(0)
            Assert.Equal(clientID, CInt(booked.CustomFields("AppClientID")))
            ' The subject is built as ref, two spaces, title, first and last name, then Home: and
            ' the phone number; the location joins address, town and postcode with ", ".
            Assert.Equal("C100  Mr John Smith Home: 0113 111", booked.Subject)
            Assert.Equal("1 High St, Leeds, LS1 1AA", booked.Location)
            Assert.Equal(New Date(2030, 5, 6, 9, 0, 0), booked.Start)
            Assert.Equal(New Date(2030, 5, 6, 11, 0, 0), booked.End)
        End Using
    End Sub

    <Fact>
    Public Sub An_appointment_given_a_new_subject_and_employee_in_the_calendar_is_saved_with_both()
        Using data As New TestData()
            data.Run("INSERT INTO plResources (resResourceID, resResourceName, resColour) VALUES (2, 'Jane', 255)")
            ' The appointment starts on employee 1; the edit moves it to Jane, who has id 2.
            data.Run("INSERT INTO tblAppointment (appSubject, appStartDate, appEndDate, appAllDay, appStatus, appLabel, appResourceID) VALUES " &
                "('Carpets', '2030-05-06 09:00:00', '2030-05-06 11:00:00', 0, 2, 0, 1)")
            Using owner As New Form, calendar As New frmCalendar
                owner.Show()
                calendar.Show(owner)
                ' ShowEditAppointmentForm opens frmAppointment on the stored appointment, and the
                ' subject and employee are changed on that form before OK is clicked.
                Handling(Of frmAppointment)(
                    Sub() calendar.calCalendar.ShowEditAppointmentForm(calendar.SchedulerStorage1.Appointments(0)),
                    Sub(form)
                        form.Controls.Find("tbSubject", True)(0).Text = "Carpets and rugs"
                        Dim employee As ComboBox = CType(form.Controls.Find("edtResource", True)(0), ComboBox)
                        ' FindStringExact gives Jane's position in the list, and that index
                        ' selects her.
                        employee.SelectedIndex = employee.FindStringExact("Jane")
                        CType(form.Controls.Find("btnOk", True)(0), Button).PerformClick()
                    End Sub)
            End Using

            Dim saved As DataRow = Rows(data, "SELECT appSubject, appResourceID FROM tblAppointment")(0)
            Assert.Equal("Carpets and rugs", saved("appSubject"))
            ' This query returns the id as a Long, so the expected value is written 2L to compare
            ' equal.
            Assert.Equal(2L, saved("appResourceID"))
        End Using
    End Sub

End Class
