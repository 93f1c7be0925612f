#Region " Imports "

Imports DevExpress.XtraScheduler

#End Region

''' <summary>
''' The appointment calendar that Client and Invoice open to schedule a job. They set gblAppClientID
''' or gblAppInvoiceID first, and frmAppointment links each appointment opened here to that client
''' or invoice. Every insert, change and deletion of an appointment is saved to tblAppointment at
''' once.
''' </summary>
Public Class frmCalendar

    Private Sub frmCalendar_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The employees are filled before the appointments, so each appointment finds its employee.
        Me.PlResourcesTableAdapter.Fill(Me.CleanersmateDataSet.plResources)
        Me.TblAppointmentTableAdapter.Fill(Me.CleanersmateDataSet.tblAppointment)

        Set_Calendar_Defaults()
    End Sub

    ''' <summary>
    ''' Working hours, the default view and whether employees show come from the Calendar Settings,
    ''' and the calendar opens on today.
    ''' </summary>
    Sub Set_Calendar_Defaults()
        calCalendar.WorkTime = New TimeOfDayInterval(CDate(Get_Settings_Value("tblSetCalWorkStart")).TimeOfDay, CDate(Get_Settings_Value("tblSetCalWorkEnd")).TimeOfDay)
        calCalendar.ActiveViewType = Get_Settings_Int_Value("tblSetCalView")
        chkEmployees.Checked = (Get_Settings_Int_Value("tblSetCalShowUsers") <> 0)
        ResourcesPopupCheckedListBoxControl1.FillResources()
        calCalendar.GoToToday()
    End Sub

#Region " Appointments "

    ''' <summary>
    ''' Our own appointment form replaces the standard one. It is owned by this form, which tells
    ''' frmAppointment that it was opened from frmCalendar.
    ''' </summary>
    Private Sub calCalendar_EditAppointmentFormShowing(ByVal sender As Object, ByVal e As AppointmentFormEventArgs) Handles calCalendar.EditAppointmentFormShowing
        Dim scheduler As SchedulerControl = CType(sender, SchedulerControl)
        Dim frmApp As New frmAppointment(scheduler, e.Appointment, e.OpenRecurrenceForm)

        Try
            e.DialogResult = frmApp.ShowDialog(Me)
            e.Handled = True
        Finally
            frmApp.Dispose()
        End Try
    End Sub

    Private Sub SchedulerStorage1_AppointmentsChanged(ByVal sender As Object, ByVal e As PersistentObjectsEventArgs) Handles SchedulerStorage1.AppointmentsChanged, SchedulerStorage1.AppointmentsInserted, SchedulerStorage1.AppointmentsDeleted
        Save_Appointments()
    End Sub

    Sub Save_Appointments()
        Try
            Me.TblAppointmentBindingSource.EndEdit()
            Me.TblAppointmentTableAdapter.Update(Me.CleanersmateDataSet.tblAppointment)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error Saving Appointments", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

#End Region

#Region " Employees and Printing "

    Private Sub chkEmployees_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkEmployees.CheckedChanged
        ' With employees shown the calendar has a column for each employee ticked in the list.
        If chkEmployees.Checked Then
            calCalendar.GroupType = SchedulerGroupType.Resource
        Else
            calCalendar.GroupType = SchedulerGroupType.None
        End If
        ResourcesPopupCheckedListBoxControl1.Enabled = chkEmployees.Checked
    End Sub

    Private Sub btnCalEditResources_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalEditResources.Click
        Dim frmResources As New frmResourcesEdit

        Try
            frmResources.ShowDialog(Me)
        Finally
            frmResources.Dispose()
        End Try

        ' The toolbar save keeps frmResourcesEdit open, so the employees are read again however it
        ' was closed.
        Me.PlResourcesTableAdapter.Fill(Me.CleanersmateDataSet.plResources)
        ResourcesPopupCheckedListBoxControl1.FillResources()
    End Sub

    Private Sub btnCalPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalPrint.Click
        ' The print form starts on the calendar's view and date, with employees as shown here.
        Dim frmPrint As New frmCalendarPrint(Me.SchedulerStorage1, calCalendar.ActiveViewType, calCalendar.Start, chkEmployees.Checked)

        Try
            frmPrint.ShowDialog(Me)
        Finally
            frmPrint.Dispose()
        End Try
    End Sub

#End Region

End Class
