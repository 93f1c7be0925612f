' A print-preview dialog for the scheduler's appointments. The constructor receives the storage,
' the calendar's view type and date, and whether to split by employee. On load the dialog fills
' the employee table, reads the working hours and sets default ranges. Changing the layout, the
' employee checkbox or the time pickers builds a new report with Set_Report_Type. Changing a date
' picker or the employee list only reruns Update_View, which passes storage, interval and employee
' ids to the shared print adapter and regenerates the preview. Set_Report_Type must run before
' Update_View, because Update_View does nothing while no report exists.
Imports DevExpress.XtraScheduler
Imports DevExpress.XtraScheduler.Reporting
Imports DevExpress.Utils
Imports DevExpress.XtraTab

Partial Public Class frmCalendarPrint
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' An equal start and end count as valid. The day and week end properties add their span to the
    ''' end picker, so equal pickers still give a one-day or one-week interval.
    ''' </summary>
    Protected Friend Overridable Function IsValidInterval(ByVal start As DateTime, ByVal [end] As DateTime) As Boolean
        Return start <= [end]
    End Function
#Region "private fields"
    Private fRowCount As Integer = 0
#End Region
    ''' <summary>
    ''' The interval last passed to the print adapter. Each Update_View recomputes it from the
    ''' pickers of the chosen layout.
    ''' </summary>
    Private printInterval As TimeInterval = TimeInterval.Empty
    ''' <summary>
    ''' Replaced by UpdateVisibleTime whenever a time picker changes, including when
    ''' Set_View_Defaults writes the working hours into those pickers.
    ''' </summary>
    Private visibleTime As TimeOfDayInterval = TimeOfDayInterval.Day

    ''' <summary>
    ''' The order matters: show the layout's options, then build its report, then fill it, since
    ''' Update_View needs the new report.
    ''' </summary>
    Private Sub grpViewType_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles grpViewType.SelectedIndexChanged
        Set_View()
        Set_Report_Type()
        Update_View()
    End Sub
    ''' <summary>
    ''' Setting chkEmployees may run its handler. Setting the layout inside Set_View_Defaults raises
    ''' grpViewType's handler. The two calls after it still build and preview the report when that
    ''' index did not change.
    ''' </summary>
    Private Sub frmCalendarPrint_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.PlResourcesTableAdapter.Fill(Me.CleanersmateDataSet.plResources)
        ' The tab headers are hidden because Set_View alone picks the page to match grpViewType.
        tabTopOptions.ShowTabHeader = DefaultBoolean.False
        sptMain.SplitterDistance = 125
        ' Only the time of day of these settings is used, once UpdateVisibleTime reads the time
        ' pickers.
        myStartDate = CDate(utils.Get_Settings_Value("tblSetCalWorkStart"))
        myEndDate = CDate(utils.Get_Settings_Value("tblSetCalWorkEnd"))
        chkEmployees.Checked = fShowResources
        Set_View_Defaults()
        Set_Report_Type()
        Update_View()
    End Sub
    ''' <summary>
    ''' Only stores the arguments. Pickers, report and preview are set up in the Load handler.
    ''' </summary>
    Public Sub New(ByVal schedStorage As SchedulerStorage, ByVal viewType As Integer, ByVal StartDate As Date, ByVal ShowResource As Boolean)
        InitializeComponent()
        fStorage = schedStorage
        fViewType = viewType
        fStartDate = StartDate
        fShowResources = ShowResource
    End Sub
#Region "ChangeInterval"
    Private Property StartDate() As DateTime
        Get
            Return dteDayStart.DateTime
        End Get
        Set(ByVal value As DateTime)
            dteDayStart.DateTime = value
        End Set
    End Property
    ''' <summary>
    ''' Exclusive end: the picker shows the last day printed and the property returns the following
    ''' midnight. A picker on 5 Mar gives 6 Mar 00:00, so all of 5 Mar prints. The setter subtracts
    ''' the day again.
    ''' </summary>
    Private Property EndDate() As DateTime
        Get
            Return dteDayEnd.DateTime.AddDays(1)

        End Get
        Set(ByVal value As DateTime)
            dteDayEnd.DateTime = value.AddDays(-1)
        End Set
    End Property

    Private Property StartWeek() As DateTime
        Get
            Return dteWeekStart.DateTime
        End Get
        Set(ByVal value As DateTime)
            dteWeekStart.DateTime = value
        End Set
    End Property
    ''' <summary>
    ''' The picker holds the first day of the last week printed. A picker on Monday 3 Mar gives
    ''' Monday 10 Mar as the exclusive end.
    ''' </summary>
    Private Property EndWeek() As DateTime
        Get
            Return dteWeekEnd.DateTime.AddDays(7)

        End Get
        Set(ByVal value As DateTime)
            dteWeekEnd.DateTime = value.AddDays(-7)
        End Set
    End Property
    ''' <summary>
    ''' Handlers are detached while the correction is written, so the other picker's handler does
    ''' not fire in turn. With the end picker on 5 Mar, a start of 7 Mar fails the check and the end
    ''' picker moves to 7 Mar, a one-day span.
    ''' </summary>
    Private Sub dteDayStart_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        UnsubscribeEvents()
        If Not IsValidInterval(StartDate, EndDate) Then
            dteDayEnd.EditValue = StartDate
        End If
        SubscribeEvents()
        Update_View()
    End Sub

    ''' <summary>
    ''' A failing end moves the start picker onto the end picker's own day (EndDate less one day),
    ''' giving one day.
    ''' </summary>
    Private Sub dteDayEnd_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        UnsubscribeEvents()
        If Not IsValidInterval(StartDate, EndDate) Then
            dteDayStart.EditValue = EndDate.AddDays(-1)
        End If
        SubscribeEvents()
        Update_View()
    End Sub

    ''' <summary>
    ''' A start week after the last week moves the end picker onto it, leaving a one-week span.
    ''' </summary>
    Private Sub dteWeekStart_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        UnsubscribeEvents()
        Try
            If Not IsValidInterval(StartWeek, EndWeek) Then
                dteWeekEnd.EditValue = StartWeek
            End If
        Catch ex As Exception
        End Try
        SubscribeEvents()
        Update_View()
    End Sub
    ''' <summary>
    ''' EndWeek less seven days is the end picker's week, so the start picker lands on it.
    ''' </summary>
    Private Sub dteWeekEnd_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        UnsubscribeEvents()
        Try
            If Not IsValidInterval(StartWeek, EndWeek) Then
                dteWeekStart.EditValue = EndWeek.AddDays(-7)
            End If
        Catch ex As Exception
        End Try
        SubscribeEvents()
        Update_View()
    End Sub

    ''' <summary>
    ''' Months compare the raw picker dates, with no added span. A later start moves the end picker
    ''' onto it.
    ''' </summary>
    Private Sub dteMonthStart_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        UnsubscribeEvents()
        Try
            If Not IsValidInterval(dteMonthStart.DateTime, dteMonthEnd.DateTime) Then
                dteMonthEnd.EditValue = dteMonthStart.DateTime
            End If
        Catch ex As Exception
        End Try
        SubscribeEvents()
        Update_View()
    End Sub

    Private Sub dteMonthEnd_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        UnsubscribeEvents()
        Try
            If Not IsValidInterval(dteMonthStart.DateTime, dteMonthEnd.DateTime) Then
                ' A start past the end is moved onto the end month, leaving a one-month range.
                dteMonthStart.EditValue = dteMonthEnd.DateTime
            End If
        Catch ex As Exception
        End Try
        SubscribeEvents()
        Update_View()
    End Sub

    ''' <summary>
    ''' The day report takes its hours in its constructor, so a time change must rebuild the report
    ''' rather than only refill it.
    ''' </summary>
    Private Sub tmeDayStart_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmeDayStart.EditValueChanged
        UpdateVisibleTime()
    End Sub

    Private Sub tmeDayEnd_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmeDayEnd.EditValueChanged
        UpdateVisibleTime()
    End Sub

    ''' <summary>
    ''' Releases the last report built by Set_Report_Type.
    ''' </summary>
    Private Sub frmCalendarPrint_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        If previewReport IsNot Nothing Then
            previewReport.Dispose()
        End If
    End Sub

#End Region

    Private Sub rdogrpWeekAppointments_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdogrpWeekAppointments.SelectedIndexChanged
        Try
            Select Case rdogrpWeekAppointments.SelectedIndex
                Case 0
                    Exit Sub
                Case 1
                    Exit Sub
            End Select
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Validates the form, ends the binding source's pending edit, and then writes changed employee
    ''' rows back through the table adapter.
    ''' </summary>
    Private Sub PlResourcesBindingNavigatorSaveItem_Click(ByVal sender As Object, ByVal e As EventArgs)
        Me.Validate()
        Me.PlResourcesBindingSource.EndEdit()
        Me.PlResourcesTableAdapter.Update(Me.CleanersmateDataSet.plResources)

    End Sub

    ''' <summary>
    ''' A new employee selection changes only the adapter's ids, so the existing report is refilled.
    ''' </summary>
    Private Sub cboResources_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboResources.EditValueChanged
        Update_View()

    End Sub

    ''' <summary>
    ''' Each report takes the by-employee flag in its constructor, so a toggle rebuilds the report
    ''' after ticking every employee.
    ''' </summary>
    Private Sub chkEmployees_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkEmployees.CheckedChanged
        fShowResources = chkEmployees.Checked
        cboResources.CheckAll()
        Set_Report_Type()
        Update_View()
    End Sub

#Region "View"
    ''' <summary>
    ''' Shows the options of the layout chosen in grpViewType: 0 day, 1 week, 2 month.
    ''' </summary>
    Private Sub Set_View()
        ' An index outside 0–2 leaves the current page shown.
        Select Case grpViewType.SelectedIndex
            Case 0
                tabTopOptions.SelectedTabPage = pgeDay
            Case 1
                tabTopOptions.SelectedTabPage = pgeWeek
            Case 2
                tabTopOptions.SelectedTabPage = pgeMonth
        End Select
    End Sub

    ''' <summary>
    ''' The pickers start on the calendar's date (its day, the week from the first day of its week,
    ''' its month) and the day's hours on the working hours. The layout follows the calendar's view;
    ''' a work week prints as a week. The layout is chosen last, so its handler previews the span set.
    ''' </summary>
    Private Sub Set_View_Defaults()
        UnsubscribeEvents()
        StartDate = fStartDate.Date
        ' Setting EndDate to the next day puts the same day in the end picker, so one day prints.
        EndDate = fStartDate.Date.AddDays(1)
        ' Steps back to the culture's first day of the week. With a Thursday (4) and Monday (1)
        ' first, (7+4-1) Mod 7 = 3 days back. With a Sunday (0), (7+0-1) Mod 7 = 6. The added 7
        ' keeps the operand non-negative.
        StartWeek = fStartDate.Date.AddDays(-((7 + fStartDate.DayOfWeek - Globalization.CultureInfo.CurrentCulture.DateTimeFormat.FirstDayOfWeek) Mod 7))
        EndWeek = StartWeek.AddDays(7)
        dteMonthStart.DateTime = New Date(fStartDate.Year, fStartDate.Month, 1)
        ' Both month pickers start on the same month, so one month prints.
        dteMonthEnd.DateTime = dteMonthStart.DateTime
        tmeDayStart.EditValue = myStartDate
        tmeDayEnd.EditValue = myEndDate
        SubscribeEvents()

        ' Any view other than day or month, such as a work week, selects the week layout.
        Select Case fViewType
            Case SchedulerViewType.Day
                grpViewType.SelectedIndex = 0
            Case SchedulerViewType.Month
                grpViewType.SelectedIndex = 2
            Case Else
                grpViewType.SelectedIndex = 1
        End Select
    End Sub

    ''' <summary>
    ''' Makes the report of the chosen layout, by employee when chkEmployees is ticked, and shows it
    ''' in the preview. The day layout prints the hours of visibleTime.
    ''' </summary>
    Private Sub Set_Report_Type()
        Dim newReport As XtraSchedulerReport
        Select Case grpViewType.SelectedIndex
            Case 0
                newReport = New repCalendarDay(visibleTime, fShowResources)
            Case 1
                newReport = New repCalendarWeek(fShowResources)
            Case 2
                newReport = New repCalendarMonth(fShowResources)
            Case Else
                Exit Sub
        End Select
        ' The old report is disposed only after a layout has been matched, so an unknown index
        ' keeps the current preview.
        If previewReport IsNot Nothing Then
            previewReport.Dispose()
        End If
        previewReport = newReport
        ' Every report reads its data through the same adapter. The preview control is pointed at
        ' the new report's printing system.
        previewReport.PrintAdapter = fPrintAdapter
        prvReport.PrintingSystem = previewReport.PrintingSystem
    End Sub

    ''' <summary>
    ''' Previews the report over the span of the chosen layout's pickers (whole months for the month
    ''' layout) and, by employee, over the employees ticked in cboResources (all when none is).
    ''' </summary>
    Private Sub Update_View()
        ' Before the first report is built, picker changes have nothing to refill.
        If previewReport Is Nothing Then
            Exit Sub
        End If
        Select Case grpViewType.SelectedIndex
            Case 0
                printInterval = New TimeInterval(StartDate, EndDate)
            Case 1
                printInterval = New TimeInterval(StartWeek, EndWeek)
            Case 2
                ' Both pickers are cut to the first of their month, and the end runs one month
                ' past the last. With 15 Jan and 10 Mar the interval is 1 Jan to 1 Apr.
                Dim firstMonth As New Date(dteMonthStart.DateTime.Year, dteMonthStart.DateTime.Month, 1)
                Dim lastMonth As New Date(dteMonthEnd.DateTime.Year, dteMonthEnd.DateTime.Month, 1)
                printInterval = New TimeInterval(firstMonth, lastMonth.AddMonths(1))
        End Select
        fPrintAdapter.SchedulerStorage = fStorage
        fPrintAdapter.TimeInterval = printInterval
        ' The checked list's value is read as a comma-separated string, so "3,7" becomes the ids
        ' "3" and "7".
        fPrintAdapter.ResourceIds = CStr(cboResources.EditValue).Split(","c)
        ' Regenerates the pages shown in the preview from the adapter's current settings.
        previewReport.CreateDocument()
    End Sub

    ''' <summary>
    ''' Attaches the date pickers' handlers, which keep each start before its end and refresh the
    ''' preview.
    ''' </summary>
    Private Sub SubscribeEvents()
        AddHandler dteDayStart.EditValueChanged, AddressOf dteDayStart_EditValueChanged
        AddHandler dteDayEnd.EditValueChanged, AddressOf dteDayEnd_EditValueChanged
        AddHandler dteWeekStart.EditValueChanged, AddressOf dteWeekStart_EditValueChanged
        AddHandler dteWeekEnd.EditValueChanged, AddressOf dteWeekEnd_EditValueChanged
        AddHandler dteMonthStart.EditValueChanged, AddressOf dteMonthStart_EditValueChanged
        AddHandler dteMonthEnd.EditValueChanged, AddressOf dteMonthEnd_EditValueChanged
    End Sub

    ''' <summary>
    ''' Detaches the handlers that SubscribeEvents attaches. RemoveHandler on an unattached handler
    ''' has no effect, so this may run before any subscription.
    ''' </summary>
    Private Sub UnsubscribeEvents()
        RemoveHandler dteDayStart.EditValueChanged, AddressOf dteDayStart_EditValueChanged
        RemoveHandler dteDayEnd.EditValueChanged, AddressOf dteDayEnd_EditValueChanged
        RemoveHandler dteWeekStart.EditValueChanged, AddressOf dteWeekStart_EditValueChanged
        RemoveHandler dteWeekEnd.EditValueChanged, AddressOf dteWeekEnd_EditValueChanged
        RemoveHandler dteMonthStart.EditValueChanged, AddressOf dteMonthStart_EditValueChanged
        RemoveHandler dteMonthEnd.EditValueChanged, AddressOf dteMonthEnd_EditValueChanged
    End Sub

    ''' <summary>
    ''' The day layout prints only the hours between the two time pickers, so its report is made
    ''' again for them.
    ''' </summary>
    Private Sub UpdateVisibleTime()
        ' Only the time of day of each picker is kept; their dates are ignored.
        visibleTime = New TimeOfDayInterval(CDate(tmeDayStart.EditValue).TimeOfDay, CDate(tmeDayEnd.EditValue).TimeOfDay)
        Set_Report_Type()
        Update_View()
    End Sub
#End Region

End Class
