Imports DevExpress.XtraScheduler
Imports DevExpress.XtraScheduler.Reporting
Imports DevExpress.Utils
Imports DevExpress.XtraTab

Partial Public Class frmCalendarPrint
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Equal start and end count as valid, so a single-day or single-period range is accepted;
    ''' range handlers may override this rule.
    ''' </summary>
    Protected Friend Overridable Function IsValidInterval(ByVal start As DateTime, ByVal [end] As DateTime) As Boolean
        Return start <= [end]
    End Function
#Region "private fields"
    Private fRowCount As Integer = 0
#End Region
    Private printInterval As TimeInterval = TimeInterval.Empty
    Private visibleTime As TimeOfDayInterval = TimeOfDayInterval.Day

    Private Sub grpViewType_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Order matters: the view is set, then the report type, then the preview is refreshed.
        Set_View()
        Set_Report_Type()
        Update_View()
    End Sub
    Private Sub frmCalendarPrint_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' The employee table is filled first, so it has rows before the view defaults and report
        ' are set up.
        Me.PlResourcesTableAdapter.Fill(Me.CleanersmateDataSet.plResources)
        tabTopOptions.ShowTabHeader = DefaultBoolean.False
        sptMain.SplitterDistance = 125
        ' CDate throws if the stored working-hours setting is not a date.
        myStartDate = CDate(utils.Get_Settings_Value("tblSetCalWorkStart"))
        myEndDate = CDate(utils.Get_Settings_Value("tblSetCalWorkEnd"))
        chkEmployees.Checked = fShowResources
        Set_View_Defaults()
        Set_Report_Type()
        Update_View()
    End Sub
    ''' <summary>
    ''' The arguments are only stored here and are applied to the controls when the form loads.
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
    ''' The end picker shows the last day included, while this property is the exclusive end. For
    ''' example, a picker showing 5 March gives 6 March 00:00; setting 6 March shows 5 March again.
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
    ''' The end picker shows the first day of the last included week, and this property adds seven
    ''' days to make an exclusive end. For example, a picker showing 4 March gives 11 March.
    ''' </summary>
    Private Property EndWeek() As DateTime
        Get
            Return dteWeekEnd.DateTime.AddDays(7)

        End Get
        Set(ByVal value As DateTime)
            dteWeekEnd.DateTime = value.AddDays(-7)
        End Set
    End Property
    Private Sub dteDayStart_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Handlers are detached while the other picker is corrected so the correction does not
        ' re-enter these handlers. They are re-attached before the preview refresh.
        UnsubscribeEvents()
        If Not IsValidInterval(StartDate, EndDate) Then
            ' A start past the end pulls the end picker to the start, leaving a one-day range.
            dteDayEnd.EditValue = StartDate
        End If
        SubscribeEvents()
        Update_View()
    End Sub

    Private Sub dteDayEnd_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        UnsubscribeEvents()
        If Not IsValidInterval(StartDate, EndDate) Then
            ' Subtracting the day added by EndDate moves the start onto the day shown in the end
            ' picker.
            dteDayStart.EditValue = EndDate.AddDays(-1)
        End If
        SubscribeEvents()
        Update_View()
    End Sub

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
    Private Sub dteWeekEnd_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        UnsubscribeEvents()
        Try
            If Not IsValidInterval(StartWeek, EndWeek) Then
                ' Subtracting the week added by EndWeek moves the start onto the week shown in the
                ' end picker.
                dteWeekStart.EditValue = EndWeek.AddDays(-7)
            End If
        Catch ex As Exception
        End Try
        SubscribeEvents()
        Update_View()
    End Sub

    Private Sub dteMonthStart_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        UnsubscribeEvents()
        Try
            ' Month pickers are compared as shown, with no exclusive-end offset, unlike the day
            ' and week pickers.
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
                ' A start past the end is moved back to one month before the end.
                dteMonthStart.EditValue = dteMonthEnd.DateTime.AddMonths(-1)
            End If
        Catch ex As Exception
        End Try
        SubscribeEvents()
        Update_View()
    End Sub

    Private Sub tmeDayStart_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        UpdateVisibleTime()
    End Sub

    Private Sub tmeDayEnd_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        UpdateVisibleTime()
    End Sub

    Private Sub frmCalendarPrint_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        If previewReport IsNot Nothing Then
            previewReport.Dispose()
        End If
    End Sub

#End Region

    Private Sub rdogrpWeekAppointments_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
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

    Private Sub PlResourcesBindingNavigatorSaveItem_Click(ByVal sender As Object, ByVal e As EventArgs)
        ' Pending edits are committed to the table before Update writes the rows back.
        Me.Validate()
        Me.PlResourcesBindingSource.EndEdit()
        Me.PlResourcesTableAdapter.Update(Me.CleanersmateDataSet.plResources)

    End Sub

    Private Sub cboResources_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Update_View()

    End Sub

    Private Sub chkEmployees_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        fShowResources = chkEmployees.Checked
        ' Toggling the employee option resets the selection to all employees.
        cboResources.CheckAll()
        ' The report type is chosen before the refresh, so the preview uses the layout for the new
        ' setting.
        Set_Report_Type()
        Update_View()
    End Sub

End Class
