' Stand-in for DevExpress.XtraScheduler.UI of the DevExpress WinForms suite, which can't be had here: the
' appointment form with its standard editors and its controller, which fills the editors from the appointment and
' applies them to it (frmAppointment and MyAppointmentFormController inherit them), the recurrence dialog, the
' view navigator and view selector bar items, and the list that shows or hides the resources of a scheduler.
' Written from the program's calls; members that only set appearance are plain properties.
Imports System.ComponentModel
Imports DevExpress.XtraEditors

Namespace DevExpress.XtraScheduler.UI

    ''' <summary>
    ''' Edits an appointment through a copy: the form reads and writes EditedAppointmentCopy, and
    ''' ApplyChanges takes the copy's fields into SourceAppointment (a new one is then added to the
    ''' storage). The custom fields are taken over only by ApplyCustomFieldsValues.
    ''' </summary>
    Public Class AppointmentFormController
        Public Sub New(ByVal control As SchedulerControl, ByVal apt As Appointment)
            Me.Control = control
            SourceAppointment = apt
            EditedAppointmentCopy = apt.Copy()
            IsNewAppointment = Storage Is Nothing OrElse Not Storage.Appointments.Contains(apt)
        End Sub

        Public ReadOnly Property Control As SchedulerControl
        Public ReadOnly Property SourceAppointment As Appointment
        Public ReadOnly Property EditedAppointmentCopy As Appointment
        Public ReadOnly Property IsNewAppointment As Boolean

        Public ReadOnly Property Storage As SchedulerStorage
            Get
                Return Control?.Storage
            End Get
        End Property

        ''' <summary>True when a standard field of the copy differs from the appointment's.</summary>
        Public Overridable Function IsAppointmentChanged() As Boolean
            Return Not EditedAppointmentCopy.SameFields(SourceAppointment)
        End Function

        ''' <summary>Takes the copy's fields into the appointment; a new appointment is added to the storage.</summary>
        Public Sub ApplyChanges()
            SourceAppointment.BeginUpdate()
            Try
                SourceAppointment.Assign(EditedAppointmentCopy)
                ApplyCustomFieldsValues()
            Finally
                SourceAppointment.EndUpdate()
            End Try
            If IsNewAppointment AndAlso Storage IsNot Nothing Then Storage.Appointments.Add(SourceAppointment)
        End Sub

        ''' <summary>Takes the custom fields of the copy into the appointment; the standard controller keeps none.</summary>
        Protected Overridable Sub ApplyCustomFieldsValues()
        End Sub

        Public Sub DeleteAppointment()
            If Not IsNewAppointment Then Storage.Appointments.Remove(SourceAppointment)
        End Sub
    End Class

    ''' <summary>A reminder time that the reminder box offers.</summary>
    Friend Class ReminderChoice
        Public Sub New(ByVal time As TimeSpan)
            Me.Time = time
        End Sub

        Public ReadOnly Property Time As TimeSpan

        Public Overrides Function ToString() As String
            If Time.TotalDays >= 7 AndAlso Time.TotalDays Mod 7 = 0 Then Return Plural(CInt(Time.TotalDays / 7), "week")
            If Time.TotalDays >= 1 AndAlso Time.TotalHours Mod 24 = 0 Then Return Plural(CInt(Time.TotalDays), "day")
            If Time.TotalHours >= 1 AndAlso Time.TotalMinutes Mod 60 = 0 Then Return Plural(CInt(Time.TotalHours), "hour")
            Return Plural(CInt(Time.TotalMinutes), "minute")
        End Function

        Private Shared Function Plural(ByVal count As Integer, ByVal unit As String) As String
            Return count & " " & unit & If(count = 1, "", "s")
        End Function
    End Class

    ''' <summary>
    ''' The standard appointment form: subject, location, label, start and end, all day, show time as,
    ''' resource, reminder and description, with OK, Cancel, Delete and Recurrence. UpdateForm fills the
    ''' editors from the controller's copy (UpdateFormCore); OK writes them to the copy and applies it.
    ''' Closed any other way with changes made, it asks whether to save them.
    ''' </summary>
    Public Class AppointmentForm
        Inherits XtraForm

        Protected WithEvents lblSubject As LabelControl
        Protected WithEvents tbSubject As TextEdit
        Protected WithEvents lblLocation As LabelControl
        Protected WithEvents tbLocation As TextEdit
        Protected WithEvents panel1 As PanelControl
        Protected WithEvents chkAllDay As CheckEdit
        Protected WithEvents lblResource As LabelControl
        Protected WithEvents edtResource As ComboBoxEdit
        Protected WithEvents edtResources As CheckedComboBoxEdit
        Protected WithEvents chkReminder As CheckEdit
        Protected WithEvents cbReminder As ComboBoxEdit
        Protected WithEvents lblLabel As LabelControl
        Protected WithEvents edtLabel As ComboBoxEdit
        Protected WithEvents lblStartTime As LabelControl
        Protected WithEvents edtStartDate As DateEdit
        Protected WithEvents edtStartTime As TimeEdit
        Protected WithEvents lblEndTime As LabelControl
        Protected WithEvents edtEndDate As DateEdit
        Protected WithEvents edtEndTime As TimeEdit
        Protected WithEvents lblShowTimeAs As LabelControl
        Protected WithEvents edtShowTimeAs As ComboBoxEdit
        Protected WithEvents tbDescription As TextEdit
        Protected WithEvents btnOk As SimpleButton
        Protected WithEvents btnCancel As SimpleButton
        Protected WithEvents btnDelete As SimpleButton
        Protected WithEvents btnRecurrence As SimpleButton

        Private ReadOnly _openRecurrenceForm As Boolean
        Private _updated As Boolean
        Private _closingByButton As Boolean

        Private Shared ReadOnly ReminderTimes() As Integer = {0, 5, 10, 15, 30, 60, 120, 1440, 2880, 10080}

        Public Sub New()
            InitializeComponent()
        End Sub

        Public Sub New(ByVal control As SchedulerControl, ByVal apt As Appointment, ByVal openRecurrenceForm As Boolean)
            Me.New()
            Me.Controller = CreateController(control, apt)
            _openRecurrenceForm = openRecurrenceForm
        End Sub

        Public ReadOnly Property Controller As AppointmentFormController

        Protected Overridable Function CreateController(ByVal control As SchedulerControl, ByVal apt As Appointment) As AppointmentFormController
            Return New AppointmentFormController(control, apt)
        End Function

        Private Sub InitializeComponent()
            lblSubject = New LabelControl With {.Name = "lblSubject", .Text = "Subject:", .Location = New Point(16, 12)}
            tbSubject = New TextEdit With {.Name = "tbSubject", .Location = New Point(96, 9), .Size = New Size(428, 20)}
            lblLocation = New LabelControl With {.Name = "lblLocation", .Text = "Location:", .Location = New Point(16, 37)}
            tbLocation = New TextEdit With {.Name = "tbLocation", .Location = New Point(96, 34), .Size = New Size(428, 20)}
            chkAllDay = New CheckEdit With {.Name = "chkAllDay", .Location = New Point(0, 0), .Size = New Size(100, 20)}
            chkAllDay.Properties.Caption = "All day event"
            lblResource = New LabelControl With {.Name = "lblResource", .Text = "Resource:", .Location = New Point(260, 26)}
            edtResource = New ComboBoxEdit With {.Name = "edtResource", .Location = New Point(316, 23), .Size = New Size(112, 20), .DropDownStyle = ComboBoxStyle.DropDownList}
            edtResources = New CheckedComboBoxEdit With {.Name = "edtResources", .Location = New Point(316, 23), .Size = New Size(112, 20), .Visible = False}
            chkReminder = New CheckEdit With {.Name = "chkReminder", .Location = New Point(242, 50), .Size = New Size(72, 20)}
            chkReminder.Properties.Caption = "Reminder:"
            cbReminder = New ComboBoxEdit With {.Name = "cbReminder", .Location = New Point(316, 50), .Size = New Size(112, 20), .DropDownStyle = ComboBoxStyle.DropDownList}
            lblLabel = New LabelControl With {.Name = "lblLabel", .Text = "Label:", .Location = New Point(260, 85)}
            edtLabel = New ComboBoxEdit With {.Name = "edtLabel", .Location = New Point(316, 82), .Size = New Size(112, 20), .DropDownStyle = ComboBoxStyle.DropDownList}
            panel1 = New PanelControl With {.Name = "panel1", .Location = New Point(96, 62), .Size = New Size(433, 114)}
            panel1.Controls.AddRange(New Control() {chkAllDay, lblResource, edtResource, edtResources, chkReminder, cbReminder, lblLabel, edtLabel})
            lblStartTime = New LabelControl With {.Name = "lblStartTime", .Text = "Start time:", .Location = New Point(16, 90)}
            edtStartDate = New DateEdit With {.Name = "edtStartDate", .Location = New Point(96, 87), .Size = New Size(132, 20), .Format = DateTimePickerFormat.Short}
            edtStartTime = New TimeEdit With {.Name = "edtStartTime", .Location = New Point(236, 88), .Size = New Size(90, 20)}
            lblEndTime = New LabelControl With {.Name = "lblEndTime", .Text = "End time:", .Location = New Point(16, 115)}
            edtEndDate = New DateEdit With {.Name = "edtEndDate", .Location = New Point(96, 112), .Size = New Size(132, 20), .Format = DateTimePickerFormat.Short}
            edtEndTime = New TimeEdit With {.Name = "edtEndTime", .Location = New Point(236, 112), .Size = New Size(90, 20)}
            lblShowTimeAs = New LabelControl With {.Name = "lblShowTimeAs", .Text = "Show time as:", .Location = New Point(16, 152)}
            edtShowTimeAs = New ComboBoxEdit With {.Name = "edtShowTimeAs", .Location = New Point(96, 149), .Size = New Size(228, 20), .DropDownStyle = ComboBoxStyle.DropDownList}
            tbDescription = New TextEdit With {.Name = "tbDescription", .Location = New Point(16, 182), .Size = New Size(508, 193), .Multiline = True, .ScrollBars = ScrollBars.Vertical, .AcceptsReturn = True,
                                               .Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right}
            btnOk = New SimpleButton With {.Name = "btnOk", .Text = "OK", .Location = New Point(16, 387), .Size = New Size(80, 23)}
            btnCancel = New SimpleButton With {.Name = "btnCancel", .Text = "Cancel", .Location = New Point(104, 387), .Size = New Size(80, 23)}
            btnDelete = New SimpleButton With {.Name = "btnDelete", .Text = "Delete", .Location = New Point(192, 387), .Size = New Size(80, 23)}
            btnRecurrence = New SimpleButton With {.Name = "btnRecurrence", .Text = "Recurrence", .Location = New Point(280, 387), .Size = New Size(80, 23)}
            For Each button As SimpleButton In New SimpleButton() {btnOk, btnCancel, btnDelete, btnRecurrence}
                button.Anchor = AnchorStyles.Bottom Or AnchorStyles.Left
            Next

            For Each name As String In AppointmentColours.LabelNames
                edtLabel.Properties.Items.Add(name)
            Next
            For Each name As String In AppointmentColours.StatusNames
                edtShowTimeAs.Properties.Items.Add(name)
            Next
            For Each minutes As Integer In ReminderTimes
                cbReminder.Properties.Items.Add(New ReminderChoice(TimeSpan.FromMinutes(minutes)))
            Next

            ' The panel lies behind the date editors that overlap it.
            Controls.AddRange(New Control() {lblSubject, tbSubject, lblLocation, tbLocation, lblStartTime, edtStartDate, edtStartTime, lblEndTime, edtEndDate, edtEndTime,
                                             lblShowTimeAs, edtShowTimeAs, tbDescription, btnOk, btnCancel, btnDelete, btnRecurrence, panel1})
            CancelButton = btnCancel
            FormBorderStyle = FormBorderStyle.FixedDialog
            MaximizeBox = False
            MinimizeBox = False
            ShowInTaskbar = False
            StartPosition = FormStartPosition.CenterParent
            ClientSize = New Size(540, 421)
            Text = "Appointment"
        End Sub

        ''' <summary>Fills the editors from the appointment being edited.</summary>
        Public Sub UpdateForm()
            _updated = True
            UpdateFormCore()
        End Sub

        Protected Overridable Sub UpdateFormCore()
            Dim apt As Appointment = Controller.EditedAppointmentCopy
            tbSubject.Text = apt.Subject
            tbLocation.Text = apt.Location
            tbDescription.Text = apt.Description
            chkAllDay.Checked = apt.AllDay
            edtStartDate.EditValue = apt.Start.Date
            edtStartTime.EditValue = apt.Start
            edtEndDate.EditValue = If(apt.AllDay AndAlso apt.End > apt.Start, apt.End.AddDays(-1).Date, apt.End.Date)
            edtEndTime.EditValue = apt.End
            edtLabel.SelectedIndex = If(apt.LabelId >= 0 AndAlso apt.LabelId < edtLabel.Items.Count, apt.LabelId, -1)
            edtShowTimeAs.SelectedIndex = If(apt.StatusId >= 0 AndAlso apt.StatusId < edtShowTimeAs.Items.Count, apt.StatusId, -1)

            edtResource.Properties.Items.Clear()
            edtResource.Properties.Items.Add("(None)")
            Dim resources As List(Of Resource) = If(Controller.Storage Is Nothing, New List(Of Resource), Controller.Storage.Resources.Items)
            For Each res As Resource In resources
                edtResource.Properties.Items.Add(res)
            Next
            If apt.ResourceId Is Nothing Then
                edtResource.SelectedIndex = 0
            Else
                edtResource.SelectedIndex = resources.FindIndex(Function(r) r.Id.ToString() = apt.ResourceId.ToString()) + 1
                If edtResource.SelectedIndex = 0 Then edtResource.SelectedIndex = -1
            End If

            Dim reminderIndex As Integer = -1
            For i As Integer = 0 To cbReminder.Items.Count - 1
                If DirectCast(cbReminder.Items(i), ReminderChoice).Time = apt.ReminderTimeBeforeStart Then reminderIndex = i
            Next
            If reminderIndex < 0 Then
                cbReminder.Properties.Items.Add(New ReminderChoice(apt.ReminderTimeBeforeStart))
                reminderIndex = cbReminder.Items.Count - 1
            End If
            cbReminder.SelectedIndex = reminderIndex
            chkReminder.Checked = apt.HasReminder
            btnDelete.Enabled = Not Controller.IsNewAppointment
            ShowEnabled()
            Text = If(apt.Subject = "", "Untitled", apt.Subject) & " - Appointment"
        End Sub

        Private Sub ShowEnabled() Handles chkAllDay.CheckedChanged, chkReminder.CheckedChanged
            edtStartTime.Visible = Not chkAllDay.Checked
            edtEndTime.Visible = Not chkAllDay.Checked
            cbReminder.Enabled = chkReminder.Checked
        End Sub

        ''' <summary>Writes the editors to the copy; False, with a message when asked, if the end lies before the start.</summary>
        Private Function ApplyEditors(ByVal showError As Boolean) As Boolean
            Dim apt As Appointment = Controller.EditedAppointmentCopy
            Dim startTime As Date = edtStartDate.DateTime.Date
            Dim endTime As Date = edtEndDate.DateTime.Date
            If chkAllDay.Checked Then
                endTime = endTime.AddDays(1)
            Else
                startTime += edtStartTime.Value.TimeOfDay
                endTime += edtEndTime.Value.TimeOfDay
            End If
            If endTime < startTime Then
                If showError Then MessageBox.Show(Me, "The end date you entered occurs before the start date.", Text, MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Return False
            End If
            apt.BeginUpdate()
            apt.Subject = tbSubject.Text
            apt.Location = tbLocation.Text
            apt.Description = tbDescription.Text
            apt.AllDay = chkAllDay.Checked
            apt.Start = startTime
            apt.End = endTime
            If edtLabel.SelectedIndex >= 0 Then apt.LabelId = edtLabel.SelectedIndex
            If edtShowTimeAs.SelectedIndex >= 0 Then apt.StatusId = edtShowTimeAs.SelectedIndex
            If edtResource.SelectedIndex = 0 Then
                apt.ResourceId = Nothing
            ElseIf edtResource.SelectedIndex > 0 Then
                apt.ResourceId = DirectCast(edtResource.SelectedItem, Resource).Id
            End If
            apt.HasReminder = chkReminder.Checked
            If cbReminder.SelectedIndex >= 0 Then apt.ReminderTimeBeforeStart = DirectCast(cbReminder.SelectedItem, ReminderChoice).Time
            apt.EndUpdate()
            Return True
        End Function

        Protected Overrides Sub OnLoad(ByVal e As EventArgs)
            If Not _updated AndAlso Controller IsNot Nothing Then UpdateForm()
            ' An appointment has one resource, which the single resource box shows where the designer
            ' put either box.
            edtResource.Location = edtResources.Location
            ' The box for several resources is hidden whatever the storage allows; in the
            ' DevExpress form it replaces the single resource box when the storage shares
            ' resources among appointments.
            edtResources.Visible = False
            MyBase.OnLoad(e)
        End Sub

        Protected Overrides Sub OnShown(ByVal e As EventArgs)
            MyBase.OnShown(e)
            If _openRecurrenceForm Then btnRecurrence.PerformClick()
        End Sub

        Private Sub btnOk_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnOk.Click
            If Not ApplyEditors(True) Then Return
            If Controller.IsNewAppointment OrElse Controller.IsAppointmentChanged() Then Controller.ApplyChanges()
            CloseWith(DialogResult.OK)
        End Sub

        Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnCancel.Click
            CloseWith(DialogResult.Cancel)
        End Sub

        Private Sub btnDelete_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnDelete.Click
            Controller.DeleteAppointment()
            CloseWith(DialogResult.Abort)
        End Sub

        Private Sub btnRecurrence_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnRecurrence.Click
            Using form As New RecurrenceForm(Controller.EditedAppointmentCopy.RecurrenceInfo)
                If form.ShowDialog(Me) = DialogResult.OK Then Controller.EditedAppointmentCopy.RecurrenceInfo = form.RecurrenceInfo
            End Using
        End Sub

        Private Sub CloseWith(ByVal result As DialogResult)
            _closingByButton = True
            DialogResult = result
            If Not Modal Then Close()
        End Sub

        Protected Overrides Sub OnFormClosing(ByVal e As FormClosingEventArgs)
            If Not _closingByButton AndAlso Controller IsNot Nothing AndAlso ApplyEditors(False) AndAlso (Controller.IsNewAppointment OrElse Controller.IsAppointmentChanged()) Then
                Select Case MessageBox.Show(Me, "Do you want to save changes?", Text, MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question)
                    Case DialogResult.Yes
                        Controller.ApplyChanges()
                        DialogResult = DialogResult.OK
                    Case DialogResult.Cancel
                        e.Cancel = True
                End Select
            End If
            _closingByButton = False
            MyBase.OnFormClosing(e)
        End Sub
    End Class

    ''' <summary>Sets how a series repeats: every n days, weeks or months, for a number of occurrences (0: no end).</summary>
    Friend Class RecurrenceForm
        Inherits Form

        Private ReadOnly _type As New ComboBox With {.DropDownStyle = ComboBoxStyle.DropDownList, .Location = New Point(110, 12), .Width = 120}
        Private ReadOnly _every As New NumericUpDown With {.Minimum = 1, .Maximum = 99, .Location = New Point(110, 40), .Width = 60}
        Private ReadOnly _count As New NumericUpDown With {.Minimum = 0, .Maximum = 999, .Location = New Point(110, 68), .Width = 60}

        Public Sub New(ByVal info As RecurrenceInfo)
            Text = "Appointment Recurrence"
            FormBorderStyle = FormBorderStyle.FixedDialog
            StartPosition = FormStartPosition.CenterParent
            MaximizeBox = False
            MinimizeBox = False
            ShowInTaskbar = False
            ClientSize = New Size(250, 140)
            ' Only none, daily, weekly and monthly are offered, with a period and an occurrence
            ' count. The DevExpress recurrence dialog also offers yearly patterns, week days,
            ' month days and an end date.
            _type.Items.AddRange(New Object() {"None", "Daily", "Weekly", "Monthly"})
            _type.SelectedIndex = If(info Is Nothing, 0, CInt(info.Type) + 1)
            If info IsNot Nothing Then
                _every.Value = info.Periodicity
                _count.Value = info.OccurrenceCount
            End If
            Dim ok As New Button With {.Text = "OK", .DialogResult = DialogResult.OK, .Location = New Point(80, 105)}
            Dim cancel As New Button With {.Text = "Cancel", .DialogResult = DialogResult.Cancel, .Location = New Point(165, 105)}
            Controls.AddRange(New Control() {New Label With {.Text = "Repeat:", .Location = New Point(12, 15), .AutoSize = True}, _type,
                                             New Label With {.Text = "Every:", .Location = New Point(12, 43), .AutoSize = True}, _every,
                                             New Label With {.Text = "Occurrences:", .Location = New Point(12, 71), .AutoSize = True}, _count,
                                             New Label With {.Text = "(0: no end)", .Location = New Point(175, 71), .AutoSize = True}, ok, cancel})
            AcceptButton = ok
            CancelButton = cancel
        End Sub

        ''' <summary>The recurrence chosen, or Nothing for none.</summary>
        Public ReadOnly Property RecurrenceInfo As RecurrenceInfo
            Get
                If _type.SelectedIndex <= 0 Then Return Nothing
                Return New RecurrenceInfo With {.Type = CType(_type.SelectedIndex - 1, RecurrenceType), .Periodicity = CInt(_every.Value), .OccurrenceCount = CInt(_count.Value)}
            End Get
        End Property
    End Class

    ''' <summary>
    ''' A list of the resources of its SchedulerControl's storage with a check box each: unchecking
    ''' one hides it from the control's views grouped by resource.
    ''' </summary>
    Public Class ResourcesPopupCheckedListBoxControl
        Inherits CheckedListBox

        Private WithEvents _schedulerControl As SchedulerControl
        Private _filling As Boolean

        Public Sub New()
            CheckOnClick = True
        End Sub

        Public Property SchedulerControl As SchedulerControl
            Get
                Return _schedulerControl
            End Get
            Set(ByVal value As SchedulerControl)
                _schedulerControl = value
                FillResources()
            End Set
        End Property

        ''' <summary>Lists the storage's resources again, as they are now.</summary>
        Public Sub FillResources()
            _filling = True
            Try
                Items.Clear()
                If _schedulerControl?.Storage Is Nothing Then Return
                For Each res As Resource In _schedulerControl.Storage.Resources.Items
                    ' Checked once added: on Mono the item added with its check is drawn before it is checked, and not again.
                    SetItemChecked(Items.Add(res), res.Visible)
                Next
            Finally
                _filling = False
            End Try
        End Sub

        Protected Overrides Sub OnItemCheck(ByVal ice As ItemCheckEventArgs)
            MyBase.OnItemCheck(ice)
            If _filling OrElse _schedulerControl Is Nothing Then Return
            DirectCast(Items(ice.Index), Resource).Visible = (ice.NewValue = CheckState.Checked)
            _schedulerControl.Invalidate()
        End Sub

        Protected Overrides Sub OnEnter(ByVal e As EventArgs)
            FillResources()
            MyBase.OnEnter(e)
        End Sub
    End Class

#Region "Bars"
    ''' <summary>A bar button that acts on the SchedulerControl of its bar's navigator or selector.</summary>
    Public MustInherit Class SchedulerBarItem
        Inherits XtraBars.BarButtonItem

        Private _caption As String

        Public Overrides Property Caption As String
            Get
                Return If(_caption, DefaultCaption)
            End Get
            Set(ByVal value As String)
                _caption = value
            End Set
        End Property

        Public Property SchedulerControl As SchedulerControl

        Protected MustOverride ReadOnly Property DefaultCaption As String
        Protected MustOverride Sub Execute(ByVal control As SchedulerControl)

        Public Overrides Sub PerformClick()
            If SchedulerControl IsNot Nothing Then Execute(SchedulerControl)
        End Sub
    End Class

    Public Class ViewNavigatorBackwardItem
        Inherits SchedulerBarItem

        Protected Overrides ReadOnly Property DefaultCaption As String
            Get
                Return "<"
            End Get
        End Property

        Protected Overrides Sub Execute(ByVal control As SchedulerControl)
            control.NavigateBackward()
        End Sub
    End Class

    Public Class ViewNavigatorForwardItem
        Inherits SchedulerBarItem

        Protected Overrides ReadOnly Property DefaultCaption As String
            Get
                Return ">"
            End Get
        End Property

        Protected Overrides Sub Execute(ByVal control As SchedulerControl)
            control.NavigateForward()
        End Sub
    End Class

    Public Class ViewNavigatorTodayItem
        Inherits SchedulerBarItem

        Protected Overrides ReadOnly Property DefaultCaption As String
            Get
                Return "Today"
            End Get
        End Property

        Protected Overrides Sub Execute(ByVal control As SchedulerControl)
            control.GoToToday()
        End Sub
    End Class

    Public Class ViewNavigatorZoomInItem
        Inherits SchedulerBarItem

        Protected Overrides ReadOnly Property DefaultCaption As String
            Get
                Return "Zoom In"
            End Get
        End Property

        Protected Overrides Sub Execute(ByVal control As SchedulerControl)
            control.ZoomIn()
        End Sub
    End Class

    Public Class ViewNavigatorZoomOutItem
        Inherits SchedulerBarItem

        Protected Overrides ReadOnly Property DefaultCaption As String
            Get
                Return "Zoom Out"
            End Get
        End Property

        Protected Overrides Sub Execute(ByVal control As SchedulerControl)
            control.ZoomOut()
        End Sub
    End Class

    ''' <summary>Switches the control to its View; shown checked while that view is active.</summary>
    Public Class ViewSelectorItem
        Inherits SchedulerBarItem

        Public Property View As SchedulerViewType

        Protected Overrides ReadOnly Property DefaultCaption As String
            Get
                Return If(View = SchedulerViewType.WorkWeek, "Work Week", View.ToString()) & " View"
            End Get
        End Property

        Protected Overrides Sub Execute(ByVal control As SchedulerControl)
            control.ActiveViewType = View
        End Sub
    End Class

    ''' <summary>
    ''' A tool bar of scheduler items: set DockControl (a StandaloneBarDockControl or any control)
    ''' and it shows there, a button for each of its Items.
    ''' </summary>
    Public MustInherit Class SchedulerBar
        Inherits XtraBars.Bar

        Private WithEvents _items As New XtraEditors.Controls.NotifyingCollection(Of SchedulerBarItem)
        Private WithEvents _schedulerControl As SchedulerControl
        Private ReadOnly _toolStrip As New ToolStrip With {.GripStyle = ToolStripGripStyle.Hidden, .Dock = DockStyle.None, .AutoSize = True}
        Private _dockControl As Control

        Public Property BarName As String = ""

        Public ReadOnly Property Items As XtraEditors.Controls.NotifyingCollection(Of SchedulerBarItem)
            Get
                Return _items
            End Get
        End Property

        Public Property DockControl As Control
            Get
                Return _dockControl
            End Get
            Set(ByVal value As Control)
                _dockControl?.Controls.Remove(_toolStrip)
                _dockControl = value
                If value IsNot Nothing Then
                    ' Each bar follows the bars already docked there.
                    Dim left As Integer = 0
                    For Each other As Control In value.Controls
                        left = Math.Max(left, other.Right)
                    Next
                    _toolStrip.Location = New Point(left, 0)
                    value.Controls.Add(_toolStrip)
                End If
            End Set
        End Property

        Friend Property SchedulerControl As SchedulerControl
            Get
                Return _schedulerControl
            End Get
            Set(ByVal value As SchedulerControl)
                _schedulerControl = value
                ShowItems()
            End Set
        End Property

        Private Sub ShowItems() Handles _items.CollectionChanged, _schedulerControl.ActiveViewChanged
            _toolStrip.Items.Clear()
            For Each item As SchedulerBarItem In _items
                item.SchedulerControl = _schedulerControl
                Dim button As New ToolStripButton(item.Caption) With {.Tag = item}
                If TypeOf item Is ViewSelectorItem AndAlso _schedulerControl IsNot Nothing Then button.Checked = (DirectCast(item, ViewSelectorItem).View = _schedulerControl.ActiveViewType)
                AddHandler button.Click, Sub(sender, e) DirectCast(DirectCast(sender, ToolStripItem).Tag, SchedulerBarItem).PerformClick()
                _toolStrip.Items.Add(button)
            Next
        End Sub
    End Class

    Public Class ViewNavigatorBar
        Inherits SchedulerBar
    End Class

    Public Class ViewSelectorBar
        Inherits SchedulerBar
    End Class

    ''' <summary>Links a bar of items to the SchedulerControl they act on.</summary>
    Public MustInherit Class SchedulerBarHolder
        Inherits Component

        Private _schedulerControl As SchedulerControl
        Private _bar As SchedulerBar

        Public Sub New()
        End Sub

        Public Sub New(ByVal container As IContainer)
            container.Add(Me)
        End Sub

        Public Property SchedulerControl As SchedulerControl
            Get
                Return _schedulerControl
            End Get
            Set(ByVal value As SchedulerControl)
                _schedulerControl = value
                If _bar IsNot Nothing Then _bar.SchedulerControl = value
            End Set
        End Property

        Public Property Bar As SchedulerBar
            Get
                Return _bar
            End Get
            Set(ByVal value As SchedulerBar)
                _bar = value
                If value IsNot Nothing Then value.SchedulerControl = _schedulerControl
            End Set
        End Property
    End Class

    ''' <summary>Moves its SchedulerControl back, forward and to today, and zooms its time slots.</summary>
    Public Class ViewNavigator
        Inherits SchedulerBarHolder

        Public Sub New()
        End Sub

        Public Sub New(ByVal container As IContainer)
            MyBase.New(container)
        End Sub
    End Class

    ''' <summary>Switches its SchedulerControl between the day, work week, week and month views.</summary>
    Public Class ViewSelector
        Inherits SchedulerBarHolder

        Public Sub New()
        End Sub

        Public Sub New(ByVal container As IContainer)
            MyBase.New(container)
        End Sub
    End Class
#End Region

End Namespace
