' Stand-in for the DevExpress XtraScheduler controls of the DevExpress WinForms suite, which can't be had here:
' SchedulerControl, which shows the appointments of its storage for the days of its view (day, work week and week
' as columns of time slots, month as a grid of day boxes), grouped by resource when asked, and opens the
' appointment form for a new or an existing appointment; and DateNavigator, the month calendar that moves it.
' The drawing (ViewPainter) is shared with the report views of XtraScheduler.Reporting.vb. Written from the
' program's calls; members that only set appearance are plain properties.
Imports System.ComponentModel
Imports System.Globalization

Namespace DevExpress.XtraScheduler

    ''' <summary>
    ''' The appointment whose form is about to open. A handler that shows its own form sets Handled
    ''' (and DialogResult); otherwise the standard form opens.
    ''' </summary>
    Public Class AppointmentFormEventArgs
        Inherits EventArgs

        Public Sub New(ByVal apt As Appointment, ByVal openRecurrenceForm As Boolean)
            Appointment = apt
            Me.OpenRecurrenceForm = openRecurrenceForm
        End Sub

        Public ReadOnly Property Appointment As Appointment
        Public ReadOnly Property OpenRecurrenceForm As Boolean
        Public Property Handled As Boolean
        Public Property DialogResult As DialogResult = DialogResult.None
    End Class

    Public Delegate Sub AppointmentFormEventHandler(ByVal sender As Object, ByVal e As AppointmentFormEventArgs)

    ''' <summary>
    ''' The colours of the appointment labels and statuses, which the views paint and the appointment
    ''' form offers; an appointment keeps the number of each.
    ''' </summary>
    Friend Module AppointmentColours
        Friend ReadOnly LabelNames() As String = {"None", "Important", "Business", "Personal", "Holiday", "Must Attend", "Travel", "Preparation", "Follow-up", "Phone Call"}
        Friend ReadOnly LabelColours() As Color = {Color.White, Color.FromArgb(255, 194, 190), Color.FromArgb(168, 213, 255), Color.FromArgb(193, 244, 156), Color.FromArgb(243, 228, 199),
                                                   Color.FromArgb(244, 206, 147), Color.FromArgb(199, 244, 255), Color.FromArgb(207, 219, 152), Color.FromArgb(224, 207, 233), Color.FromArgb(255, 247, 165)}
        Friend ReadOnly StatusNames() As String = {"Free", "Tentative", "Busy", "Out Of Office"}
        Friend ReadOnly StatusColours() As Color = {Color.White, Color.LightSteelBlue, Color.RoyalBlue, Color.Purple}

        Friend Function LabelColour(ByVal id As Integer) As Color
            Return If(id >= 0 AndAlso id < LabelColours.Length, LabelColours(id), Color.White)
        End Function

        Friend Function StatusColour(ByVal id As Integer) As Color
            Return If(id >= 0 AndAlso id < StatusColours.Length, StatusColours(id), Color.RoyalBlue)
        End Function
    End Module

    ''' <summary>A cell of a view: the time it stands for, for which resource, and where it is drawn.</summary>
    Friend Class ViewCell
        Public Bounds As Rectangle
        Public Interval As TimeInterval
        Public Resource As Resource
        Public AllDayArea As Boolean
    End Class

    ''' <summary>The parts of a view that a painter draws.</summary>
    <Flags()>
    Friend Enum ViewParts
        ResourceHeaders = 1
        DateHeaders = 2
        Ruler = 4
        Cells = 8
        All = 15
    End Enum

    ''' <summary>What a view is drawn on: the screen, or the bricks of a report.</summary>
    Friend MustInherit Class ViewCanvas
        Public MustOverride Sub FillRect(ByVal colour As Color, ByVal rect As Rectangle)
        Public MustOverride Sub DrawRect(ByVal colour As Color, ByVal width As Single, ByVal rect As Rectangle)
        Public MustOverride Sub DrawLine(ByVal colour As Color, ByVal x1 As Integer, ByVal y1 As Integer, ByVal x2 As Integer, ByVal y2 As Integer)
        ''' <summary>Black text in the box, centred or from its top left, wrapped when asked; what does not fit is left out.</summary>
        Public MustOverride Sub DrawText(ByVal text As String, ByVal font As Font, ByVal rect As Rectangle, ByVal centred As Boolean, ByVal wrap As Boolean)
        Public MustOverride Function LineHeight(ByVal font As Font) As Integer
    End Class

    Friend Class GraphicsViewCanvas
        Inherits ViewCanvas

        Private ReadOnly _graphics As Graphics

        Public Sub New(ByVal graphics As Graphics)
            _graphics = graphics
        End Sub

        Public Overrides Sub FillRect(ByVal colour As Color, ByVal rect As Rectangle)
            Using brush As New SolidBrush(colour)
                _graphics.FillRectangle(brush, rect)
            End Using
        End Sub

        Public Overrides Sub DrawRect(ByVal colour As Color, ByVal width As Single, ByVal rect As Rectangle)
            Using pen As New Pen(colour, width)
                _graphics.DrawRectangle(pen, rect)
            End Using
        End Sub

        Public Overrides Sub DrawLine(ByVal colour As Color, ByVal x1 As Integer, ByVal y1 As Integer, ByVal x2 As Integer, ByVal y2 As Integer)
            Using pen As New Pen(colour)
                _graphics.DrawLine(pen, x1, y1, x2, y2)
            End Using
        End Sub

        Public Overrides Sub DrawText(ByVal text As String, ByVal font As Font, ByVal rect As Rectangle, ByVal centred As Boolean, ByVal wrap As Boolean)
            Using format As New StringFormat With {.Trimming = StringTrimming.EllipsisCharacter}
                If centred Then
                    format.Alignment = StringAlignment.Center
                    format.LineAlignment = StringAlignment.Center
                End If
                If Not wrap Then format.FormatFlags = StringFormatFlags.NoWrap
                _graphics.DrawString(text, font, Brushes.Black, rect, format)
            End Using
        End Sub

        Public Overrides Function LineHeight(ByVal font As Font) As Integer
            Return font.Height
        End Function
    End Class

    ''' <summary>
    ''' Lays out and draws the appointments of some days: as columns of time slots under a time ruler
    ''' (the day views), or as day boxes seven to a row (the month view, week and month prints). Grouped
    ''' by resource, the columns repeat for each resource under its header. Parts says which of the
    ''' headers, the ruler and the cells are drawn, so that each report control draws its own.
    ''' </summary>
    Friend Class ViewPainter
        Public Storage As SchedulerStorage
        Public Days As New List(Of Date)
        Public Resources As List(Of Resource)
        Public Boxes As Boolean
        ''' <summary>The day boxes a row: 7 (a month), or 2 (a week, its days down two columns).</summary>
        Public BoxColumns As Integer = 7
        Public VisibleTime As TimeOfDayInterval = TimeOfDayInterval.Day
        Public SlotMinutes As Integer = 30
        ''' <summary>In a month, the month whose days are not greyed.</summary>
        Public Month As Integer
        Public Font As Font = SystemFonts.DefaultFont
        Public Parts As ViewParts = ViewParts.All
        ''' <summary>The colour a label or header colour is drawn in (a print may turn it grey or white).</summary>
        Public Colouring As Func(Of Color, Color) = Function(c) c
        Public Selected As Appointment
        Public SelectedCell As ViewCell

        Public ReadOnly Cells As New List(Of ViewCell)
        Public ReadOnly Shapes As New List(Of KeyValuePair(Of Rectangle, Appointment))

        Private Const RULER As Integer = 50
        Private Const HEADER As Integer = 20

        ' The layout of the drawing under way.
        Private _canvas As ViewCanvas
        Private _groups As List(Of Resource)
        Private _dayColumns As Integer
        Private _left As Integer
        Private _top As Integer
        Private _columnWidth As Single

        Private ReadOnly Property Grouped As Boolean
            Get
                Return Resources IsNot Nothing AndAlso Resources.Count > 0
            End Get
        End Property

        Private Function Has(ByVal part As ViewParts) As Boolean
            Return (Parts And part) = part
        End Function

        Private Function AppointmentsOf(ByVal interval As TimeInterval, ByVal res As Resource) As List(Of Appointment)
            If Storage Is Nothing Then Return New List(Of Appointment)
            Return Storage.GetAppointments(interval, If(res Is Nothing, Nothing, New Resource() {res}))
        End Function

        Private Shared Function IsAllDayShape(ByVal apt As Appointment) As Boolean
            Return apt.AllDay OrElse apt.Duration >= TimeSpan.FromDays(1)
        End Function

        Private Function ColumnLeft(ByVal column As Integer) As Integer
            Return _left + CInt(column * _columnWidth)
        End Function

        Public Sub Draw(ByVal canvas As ViewCanvas, ByVal bounds As Rectangle)
            Cells.Clear()
            Shapes.Clear()
            _canvas = canvas
            canvas.FillRect(Color.White, bounds)
            If Days.Count = 0 OrElse bounds.Width < 10 OrElse bounds.Height < 10 Then Return
            _groups = If(Grouped, Resources, New List(Of Resource) From {Nothing})
            _dayColumns = If(Boxes, Math.Min(BoxColumns, Days.Count), Days.Count)
            Dim rulerWidth As Integer = If(Boxes OrElse Not Has(ViewParts.Ruler), 0, If(Parts = ViewParts.Ruler, bounds.Width, RULER))
            Dim resourceHeader As Integer = If(Grouped AndAlso Has(ViewParts.ResourceHeaders), If(Parts = ViewParts.ResourceHeaders, bounds.Height, HEADER), 0)
            Dim dateHeader As Integer = If(Has(ViewParts.DateHeaders), If(Parts = ViewParts.DateHeaders, bounds.Height, HEADER), 0)
            _left = bounds.Left + rulerWidth
            _top = bounds.Top + resourceHeader + dateHeader
            _columnWidth = CSng(bounds.Right - _left) / (_groups.Count * _dayColumns)

            For g As Integer = 0 To _groups.Count - 1
                If resourceHeader > 0 Then
                    Dim groupLeft As Integer = ColumnLeft(g * _dayColumns)
                    DrawHeader(_groups(g).Caption, New Rectangle(groupLeft, bounds.Top, ColumnLeft((g + 1) * _dayColumns) - groupLeft, resourceHeader), _groups(g).Color)
                End If
                For d As Integer = 0 To _dayColumns - 1
                    If dateHeader = 0 OrElse (Boxes AndAlso _dayColumns <> 7) Then Exit For
                    Dim c As Integer = g * _dayColumns + d
                    Dim width As Integer = ColumnLeft(c + 1) - ColumnLeft(c)
                    Dim caption As String = If(Boxes, Days(d).ToString(If(width > 80, "dddd", "ddd")), DayCaption(Days(d), width))
                    DrawHeader(caption, New Rectangle(ColumnLeft(c), bounds.Top + resourceHeader, width, dateHeader), Color.Empty)
                Next
            Next
            If Not Has(ViewParts.Cells) AndAlso Not Has(ViewParts.Ruler) Then Return
            If Boxes Then DrawBoxes(bounds) Else DrawColumns(bounds, rulerWidth)
            canvas.DrawRect(Color.Gray, 1, bounds)
        End Sub

#Region "Columns of time slots"
        Private Sub DrawColumns(ByVal bounds As Rectangle, ByVal rulerWidth As Integer)
            Dim columnCount As Integer = _groups.Count * _dayColumns
            Dim lineHeight As Integer = _canvas.LineHeight(Font) + 4

            ' The all-day strip holds the appointments of a day or more, one line each.
            Dim allDay As New List(Of List(Of Appointment))
            Dim allDayLines As Integer = 1
            For c As Integer = 0 To columnCount - 1
                Dim day As Date = Days(c Mod _dayColumns)
                allDay.Add(AppointmentsOf(New TimeInterval(day, day.AddDays(1)), _groups(c \ _dayColumns)).FindAll(AddressOf IsAllDayShape))
                allDayLines = Math.Max(allDayLines, allDay(c).Count)
            Next
            Dim allDayHeight As Integer = Math.Min(allDayLines * lineHeight + 4, (bounds.Bottom - _top) \ 3)
            Dim slotTop As Integer = _top + allDayHeight
            Dim slots As Integer = Math.Max(1, CInt(Math.Ceiling(VisibleTime.Duration.TotalMinutes / SlotMinutes)))
            Dim slotHeight As Single = CSng(bounds.Bottom - slotTop) / slots

            ' The ruler: one label an hour.
            For s As Integer = 0 To slots - 1
                If rulerWidth = 0 Then Exit For
                Dim time As TimeSpan = VisibleTime.Start + TimeSpan.FromMinutes(s * SlotMinutes)
                Dim y As Integer = slotTop + CInt(s * slotHeight)
                If time.Minutes = 0 OrElse s = 0 Then
                    _canvas.DrawText(New Date(1, 1, 1).Add(time).ToString("HH:mm"), Font, New Rectangle(bounds.Left + 2, y + 1, rulerWidth - 4, lineHeight), False, False)
                    _canvas.DrawLine(Color.Gray, bounds.Left, y, bounds.Left + rulerWidth, y)
                End If
            Next
            If Not Has(ViewParts.Cells) Then Return

            For c As Integer = 0 To columnCount - 1
                Dim day As Date = Days(c Mod _dayColumns)
                Dim res As Resource = _groups(c \ _dayColumns)
                Dim left As Integer = ColumnLeft(c)
                Dim right As Integer = ColumnLeft(c + 1)

                ' The cells: the all-day strip, then a cell a time slot.
                AddCell(New ViewCell With {.Bounds = New Rectangle(left, _top, right - left, allDayHeight), .Interval = New TimeInterval(day, day.AddDays(1)), .Resource = res, .AllDayArea = True})
                For s As Integer = 0 To slots - 1
                    Dim slotStart As Date = day + VisibleTime.Start + TimeSpan.FromMinutes(s * SlotMinutes)
                    Dim y As Integer = slotTop + CInt(s * slotHeight)
                    AddCell(New ViewCell With {.Bounds = New Rectangle(left, y, right - left, slotTop + CInt((s + 1) * slotHeight) - y), .Interval = New TimeInterval(slotStart, slotStart.AddMinutes(SlotMinutes)), .Resource = res})
                    _canvas.DrawLine(If(slotStart.Minute = 0, Color.Gray, Color.Gainsboro), left, y, right, y)
                Next
                _canvas.DrawLine(Color.Gray, left, _top, left, bounds.Bottom)
                _canvas.DrawLine(Color.Gray, left, slotTop, right, slotTop)

                For i As Integer = 0 To allDay(c).Count - 1
                    Dim y As Integer = _top + 2 + i * lineHeight
                    If y + lineHeight > slotTop Then Exit For
                    DrawAppointment(allDay(c)(i), New Rectangle(left + 2, y, right - left - 4, lineHeight - 2), False)
                Next
                DrawTimedAppointments(day, res, left, right, slotTop, slotHeight)
            Next
        End Sub

        ''' <summary>
        ''' The appointments of less than a day: each from its start to its end within the visible
        ''' time, side by side in lanes where they overlap.
        ''' </summary>
        Private Sub DrawTimedAppointments(ByVal day As Date, ByVal res As Resource, ByVal left As Integer, ByVal right As Integer, ByVal slotTop As Integer, ByVal slotHeight As Single)
            Dim shown As New TimeInterval(day + VisibleTime.Start, day + VisibleTime.End)
            Dim cluster As New List(Of KeyValuePair(Of Appointment, Integer))
            Dim laneEnds As New List(Of Date)
            Dim clusterEnd As Date
            For Each apt As Appointment In AppointmentsOf(New TimeInterval(day, day.AddDays(1)), res)
                If IsAllDayShape(apt) Then Continue For
                If cluster.Count > 0 AndAlso apt.Start >= clusterEnd Then
                    DrawCluster(cluster, laneEnds.Count, shown, left, right, slotTop, slotHeight)
                    cluster.Clear()
                    laneEnds.Clear()
                End If
                Dim lane As Integer = laneEnds.FindIndex(Function(laneEnd) laneEnd <= apt.Start)
                If lane < 0 Then
                    lane = laneEnds.Count
                    laneEnds.Add(apt.End)
                Else
                    laneEnds(lane) = apt.End
                End If
                cluster.Add(New KeyValuePair(Of Appointment, Integer)(apt, lane))
                If cluster.Count = 1 OrElse apt.End > clusterEnd Then clusterEnd = apt.End
            Next
            If cluster.Count > 0 Then DrawCluster(cluster, laneEnds.Count, shown, left, right, slotTop, slotHeight)
        End Sub

        Private Sub DrawCluster(ByVal cluster As List(Of KeyValuePair(Of Appointment, Integer)), ByVal lanes As Integer, ByVal shown As TimeInterval, ByVal left As Integer, ByVal right As Integer, ByVal slotTop As Integer, ByVal slotHeight As Single)
            Dim minuteHeight As Single = slotHeight / SlotMinutes
            Dim laneWidth As Single = CSng(right - left - 6) / lanes
            Dim lineHeight As Integer = _canvas.LineHeight(Font) + 2
            Dim bottom As Integer = slotTop + CInt(shown.Duration.TotalMinutes * minuteHeight)
            For Each placed As KeyValuePair(Of Appointment, Integer) In cluster
                Dim apt As Appointment = placed.Key
                Dim startTime As Date = If(apt.Start < shown.Start, shown.Start, If(apt.Start > shown.End, shown.End, apt.Start))
                Dim endTime As Date = If(apt.End > shown.End, shown.End, If(apt.End < shown.Start, shown.Start, apt.End))
                ' An appointment outside the visible time still shows, at the edge it lies beyond.
                Dim y1 As Integer = Math.Min(slotTop + CInt((startTime - shown.Start).TotalMinutes * minuteHeight), bottom - lineHeight)
                Dim y2 As Integer = Math.Max(y1 + lineHeight, slotTop + CInt((endTime - shown.Start).TotalMinutes * minuteHeight))
                DrawAppointment(apt, New Rectangle(left + 2 + CInt(placed.Value * laneWidth), y1, CInt(laneWidth) - 1, y2 - y1), True)
            Next
        End Sub

        Private Shared Function DayCaption(ByVal day As Date, ByVal width As Integer) As String
            Return day.ToString(If(width > 160, "dddd d MMMM", If(width > 80, "ddd d MMM", "d/M")))
        End Function
#End Region

#Region "Day boxes"
        ''' <summary>
        ''' Seven boxes a row, a row a week (a month); or, with BoxColumns 2, the days down two columns
        ''' (a week at a glance).
        ''' </summary>
        Private Sub DrawBoxes(ByVal bounds As Rectangle)
            Dim byWeek As Boolean = (_dayColumns = 7)
            Dim rows As Integer = CInt(Math.Ceiling(Days.Count / CDbl(_dayColumns)))
            Dim rowHeight As Single = CSng(bounds.Bottom - _top) / rows
            Dim lineHeight As Integer = _canvas.LineHeight(Font) + 2
            Using bold As New Font(Font, FontStyle.Bold)
                For g As Integer = 0 To _groups.Count - 1
                    For index As Integer = 0 To Days.Count - 1
                        Dim day As Date = Days(index)
                        Dim row As Integer = If(byWeek, index \ 7, index Mod rows)
                        Dim c As Integer = g * _dayColumns + If(byWeek, index Mod 7, index \ rows)
                        Dim top As Integer = _top + CInt(row * rowHeight)
                        Dim cell As New ViewCell With {.Interval = New TimeInterval(day, day.AddDays(1)), .Resource = _groups(g), .AllDayArea = True,
                                                       .Bounds = New Rectangle(ColumnLeft(c), top, ColumnLeft(c + 1) - ColumnLeft(c), _top + CInt((row + 1) * rowHeight) - top)}
                        If Month <> 0 AndAlso day.Month <> Month Then _canvas.FillRect(Color.WhiteSmoke, cell.Bounds)
                        AddCell(cell)
                        _canvas.DrawRect(Color.Gray, 1, cell.Bounds)
                        Dim caption As String = day.ToString(If(Not byWeek, "dddd d MMMM", If(day.Day = 1 OrElse index = 0, "d MMM", "%d")))
                        _canvas.DrawText(caption, bold, New Rectangle(cell.Bounds.Left + 2, cell.Bounds.Top + 1, cell.Bounds.Width - 4, lineHeight), False, False)
                        Dim y As Integer = cell.Bounds.Top + lineHeight + 2
                        For Each apt As Appointment In AppointmentsOf(cell.Interval, cell.Resource)
                            If y + lineHeight > cell.Bounds.Bottom Then
                                _canvas.DrawText("...", Font, New Rectangle(cell.Bounds.Right - 16, cell.Bounds.Bottom - lineHeight, 14, lineHeight), False, False)
                                Exit For
                            End If
                            DrawAppointment(apt, New Rectangle(cell.Bounds.Left + 2, y, cell.Bounds.Width - 4, lineHeight - 1), False)
                            y += lineHeight
                        Next
                    Next
                Next
            End Using
        End Sub
#End Region

        Private Sub AddCell(ByVal cell As ViewCell)
            Cells.Add(cell)
            If SelectedCell IsNot Nothing AndAlso SameCell(cell, SelectedCell) Then _canvas.FillRect(Color.LightBlue, cell.Bounds)
        End Sub

        Private Sub DrawHeader(ByVal text As String, ByVal bounds As Rectangle, ByVal colour As Color)
            _canvas.FillRect(Colouring(If(colour.IsEmpty, Color.Gainsboro, colour)), bounds)
            _canvas.DrawRect(Color.Gray, 1, bounds)
            _canvas.DrawText(text, Font, bounds, True, False)
        End Sub

        ''' <summary>An appointment: its label colour, its status as a stripe, its time, subject and (when there is room) location.</summary>
        Private Sub DrawAppointment(ByVal apt As Appointment, ByVal bounds As Rectangle, ByVal wrap As Boolean)
            If bounds.Width < 4 OrElse bounds.Height < 2 Then Return
            Shapes.Add(New KeyValuePair(Of Rectangle, Appointment)(bounds, apt))
            _canvas.FillRect(Colouring(LabelColour(apt.LabelId)), bounds)
            _canvas.FillRect(Colouring(StatusColour(apt.StatusId)), New Rectangle(bounds.Left, bounds.Top, 4, bounds.Height))
            Dim isSelected As Boolean = Selected IsNot Nothing AndAlso (apt Is Selected OrElse (apt.RecurrencePattern IsNot Nothing AndAlso apt.RecurrencePattern Is Selected.RecurrencePattern AndAlso apt.RecurrenceIndex = Selected.RecurrenceIndex))
            _canvas.DrawRect(Color.Black, If(isSelected, 2, 1), bounds)
            Dim text As String = apt.Subject
            Dim wide As Boolean = wrap OrElse bounds.Width > 200
            If Not apt.AllDay Then text = apt.Start.ToString("HH:mm") & If(wide, "-" & apt.End.ToString("HH:mm"), "") & " " & text
            If wide AndAlso apt.Location <> "" Then text &= If(wrap, vbLf, " - ") & apt.Location
            _canvas.DrawText(text, Font, New Rectangle(bounds.Left + 5, bounds.Top + 1, bounds.Width - 6, bounds.Height - 1), False, wrap)
        End Sub

        Private Shared Function SameCell(ByVal a As ViewCell, ByVal b As ViewCell) As Boolean
            Return a.Interval.Start = b.Interval.Start AndAlso a.Interval.End = b.Interval.End AndAlso a.AllDayArea = b.AllDayArea AndAlso a.Resource Is b.Resource
        End Function

        ''' <summary>The appointment drawn at the point, the one drawn last where shapes overlap.</summary>
        Public Function AppointmentAt(ByVal pt As Point) As Appointment
            For i As Integer = Shapes.Count - 1 To 0 Step -1
                If Shapes(i).Key.Contains(pt) Then Return Shapes(i).Value
            Next
            Return Nothing
        End Function

        Public Function CellAt(ByVal pt As Point) As ViewCell
            Return Cells.Find(Function(c) c.Bounds.Contains(pt))
        End Function
    End Class

    ''' <summary>
    ''' The scheduler: the appointments of its Storage for the days of its view around Start. A double
    ''' click on an appointment opens it in the appointment form, on an empty time a new one; Delete
    ''' removes the chosen appointment. EditAppointmentFormShowing lets the program show its own form.
    ''' </summary>
    Public Class SchedulerControl
        Inherits Control

        Private WithEvents _storage As SchedulerStorage
        Private _activeViewType As SchedulerViewType = SchedulerViewType.Day
        Private _groupType As SchedulerGroupType = SchedulerGroupType.None
        Private _start As Date = Date.Today
        Private _workTime As New TimeOfDayInterval(TimeSpan.FromHours(8), TimeSpan.FromHours(18))
        Private _timeScale As Integer = 30
        Private ReadOnly _painter As New ViewPainter

        Private Shared ReadOnly TimeScales() As Integer = {60, 30, 15, 10, 5}

        Public Sub New()
            SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw Or ControlStyles.Selectable Or ControlStyles.UserPaint, True)
            BackColor = Color.White
        End Sub

        Public Event EditAppointmentFormShowing As AppointmentFormEventHandler
        Public Event ActiveViewChanged As EventHandler
        Public Event VisibleIntervalChanged As EventHandler
        Public Event SelectionChanged As EventHandler

        Public Property Storage As SchedulerStorage
            Get
                Return _storage
            End Get
            Set(ByVal value As SchedulerStorage)
                _storage = value
                Invalidate()
            End Set
        End Property

        Public Property ActiveViewType As SchedulerViewType
            Get
                Return _activeViewType
            End Get
            Set(ByVal value As SchedulerViewType)
                If value = _activeViewType Then Return
                _activeViewType = value
                _painter.SelectedCell = Nothing
                Invalidate()
                RaiseEvent ActiveViewChanged(Me, EventArgs.Empty)
                RaiseEvent VisibleIntervalChanged(Me, EventArgs.Empty)
            End Set
        End Property

        ''' <summary>Resource: the views show a column (or row) for each visible resource of the storage.</summary>
        Public Property GroupType As SchedulerGroupType
            Get
                Return _groupType
            End Get
            Set(ByVal value As SchedulerGroupType)
                _groupType = value
                Invalidate()
            End Set
        End Property

        ''' <summary>A day the view shows: the day, its week or its month.</summary>
        Public Property Start As Date
            Get
                Return _start
            End Get
            Set(ByVal value As Date)
                If value.Date = _start Then Return
                _start = value.Date
                Invalidate()
                RaiseEvent VisibleIntervalChanged(Me, EventArgs.Empty)
            End Set
        End Property

        ''' <summary>The span of the day that the day, work week and week views show.</summary>
        Public Property WorkTime As TimeOfDayInterval
            Get
                Return _workTime
            End Get
            Set(ByVal value As TimeOfDayInterval)
                _workTime = If(value Is Nothing OrElse value.Duration <= TimeSpan.Zero, TimeOfDayInterval.Day, value)
                Invalidate()
            End Set
        End Property

        ''' <summary>The minutes of one time slot in the day views.</summary>
        Public Property TimeScale As Integer
            Get
                Return _timeScale
            End Get
            Set(ByVal value As Integer)
                _timeScale = Math.Max(1, value)
                Invalidate()
            End Set
        End Property

        ''' <summary>The appointment chosen by a click (for a series, the occurrence clicked), or Nothing.</summary>
        Public ReadOnly Property SelectedAppointment As Appointment
            Get
                Return _painter.Selected
            End Get
        End Property

        ''' <summary>The time chosen by a click, or the first day shown.</summary>
        Public ReadOnly Property SelectedInterval As TimeInterval
            Get
                If _painter.SelectedCell IsNot Nothing Then Return _painter.SelectedCell.Interval
                Return New TimeInterval(VisibleDays()(0), VisibleDays()(0).AddDays(1))
            End Get
        End Property

        ''' <summary>The resource of the chosen time when grouped by resource, or Nothing.</summary>
        Public ReadOnly Property SelectedResource As Resource
            Get
                Return _painter.SelectedCell?.Resource
            End Get
        End Property

        ''' <summary>The days the view shows, from the first to the day after the last.</summary>
        Public ReadOnly Property VisibleInterval As TimeInterval
            Get
                Dim days As List(Of Date) = VisibleDays()
                Return New TimeInterval(days(0), days(days.Count - 1).AddDays(1))
            End Get
        End Property

        Friend Shared Function FirstDayOfWeek(ByVal day As Date) As Date
            Dim first As DayOfWeek = CultureInfo.CurrentCulture.DateTimeFormat.FirstDayOfWeek
            Return day.Date.AddDays(-((7 + day.DayOfWeek - first) Mod 7))
        End Function

        Private Function VisibleDays() As List(Of Date)
            Dim days As New List(Of Date)
            Select Case _activeViewType
                Case SchedulerViewType.Day
                    days.Add(_start)
                Case SchedulerViewType.WorkWeek
                    Dim monday As Date = _start.AddDays(-((7 + _start.DayOfWeek - DayOfWeek.Monday) Mod 7))
                    For i As Integer = 0 To 4
                        days.Add(monday.AddDays(i))
                    Next
                Case SchedulerViewType.Week
                    For i As Integer = 0 To 6
                        days.Add(FirstDayOfWeek(_start).AddDays(i))
                    Next
                Case SchedulerViewType.Month
                    Dim first As New Date(_start.Year, _start.Month, 1)
                    Dim day As Date = FirstDayOfWeek(first)
                    Do
                        days.Add(day)
                        day = day.AddDays(1)
                    Loop Until day > first.AddMonths(1).AddDays(-1) AndAlso day.DayOfWeek = CultureInfo.CurrentCulture.DateTimeFormat.FirstDayOfWeek
            End Select
            Return days
        End Function

        Friend Function VisibleResources() As List(Of Resource)
            If _groupType <> SchedulerGroupType.Resource OrElse _storage Is Nothing Then Return Nothing
            Return _storage.Resources.Items.FindAll(Function(r) r.Visible)
        End Function

#Region "Navigation"
        Public Sub GoToToday()
            Start = Date.Today
        End Sub

        Public Sub GoToDate(ByVal day As Date)
            Start = day
        End Sub

        ''' <summary>Moves on by the span of the view: a day, a week or a month.</summary>
        Public Sub NavigateForward()
            Start = Moved(1)
        End Sub

        Public Sub NavigateBackward()
            Start = Moved(-1)
        End Sub

        Private Function Moved(ByVal direction As Integer) As Date
            Select Case _activeViewType
                Case SchedulerViewType.Day : Return _start.AddDays(direction)
                Case SchedulerViewType.Month : Return _start.AddMonths(direction)
                Case Else : Return _start.AddDays(7 * direction)
            End Select
        End Function

        ''' <summary>Shorter time slots in the day views.</summary>
        Public Sub ZoomIn()
            Dim shorter As Integer = Array.Find(TimeScales, Function(s) s < _timeScale)
            If shorter > 0 Then TimeScale = shorter
        End Sub

        Public Sub ZoomOut()
            Dim longer As Integer = Array.FindLast(TimeScales, Function(s) s > _timeScale)
            If longer > 0 Then TimeScale = longer
        End Sub
#End Region

#Region "Appointment form"
        ''' <summary>
        ''' Opens the appointment form for the appointment (for an occurrence, its series): the form of
        ''' an EditAppointmentFormShowing handler, or the standard one.
        ''' </summary>
        Public Function ShowEditAppointmentForm(ByVal apt As Appointment) As DialogResult
            If apt.Type = AppointmentType.Occurrence AndAlso apt.RecurrencePattern IsNot Nothing Then apt = apt.RecurrencePattern
            Dim e As New AppointmentFormEventArgs(apt, False)
            RaiseEvent EditAppointmentFormShowing(Me, e)
            If Not e.Handled Then
                Using form As New UI.AppointmentForm(Me, apt, False)
                    e.DialogResult = form.ShowDialog(FindForm())
                End Using
            End If
            Invalidate()
            Return e.DialogResult
        End Function

        ''' <summary>Opens the appointment form for a new appointment at the chosen time (and resource).</summary>
        Public Function ShowNewAppointmentForm() As DialogResult
            If _storage Is Nothing Then Return DialogResult.None
            Dim apt As Appointment = _storage.CreateAppointment(AppointmentType.Normal)
            Dim cell As ViewCell = _painter.SelectedCell
            Dim interval As TimeInterval = SelectedInterval
            apt.Start = interval.Start
            apt.End = interval.End
            apt.AllDay = cell Is Nothing OrElse cell.AllDayArea
            If cell IsNot Nothing AndAlso cell.Resource IsNot Nothing Then apt.ResourceId = cell.Resource.Id
            Return ShowEditAppointmentForm(apt)
        End Function
#End Region

#Region "Drawing and mouse"
        Private Sub PreparePainter()
            With _painter
                .Storage = _storage
                .Days = VisibleDays()
                .Resources = VisibleResources()
                .Boxes = (_activeViewType = SchedulerViewType.Month)
                .Month = If(.Boxes, _start.Month, 0)
                .VisibleTime = _workTime
                .SlotMinutes = _timeScale
                .Font = Font
            End With
        End Sub

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            PreparePainter()
            _painter.Draw(New GraphicsViewCanvas(e.Graphics), ClientRectangle)
            If Focused Then ControlPaint.DrawFocusRectangle(e.Graphics, ClientRectangle)
        End Sub

        Protected Overrides Sub OnMouseDown(ByVal e As MouseEventArgs)
            MyBase.OnMouseDown(e)
            Focus()
            _painter.Selected = _painter.AppointmentAt(e.Location)
            _painter.SelectedCell = _painter.CellAt(e.Location)
            Invalidate()
            RaiseEvent SelectionChanged(Me, EventArgs.Empty)
        End Sub

        Protected Overrides Sub OnMouseDoubleClick(ByVal e As MouseEventArgs)
            MyBase.OnMouseDoubleClick(e)
            If e.Button <> MouseButtons.Left Then Return
            If _painter.Selected IsNot Nothing Then
                ShowEditAppointmentForm(_painter.Selected)
            ElseIf _painter.SelectedCell IsNot Nothing Then
                ShowNewAppointmentForm()
            End If
        End Sub

        Protected Overrides Sub OnKeyDown(ByVal e As KeyEventArgs)
            MyBase.OnKeyDown(e)
            If _painter.Selected Is Nothing OrElse _storage Is Nothing Then Return
            If e.KeyCode = Keys.Delete Then
                _storage.Appointments.Remove(_painter.Selected)
                _painter.Selected = Nothing
            ElseIf e.KeyCode = Keys.Enter Then
                ShowEditAppointmentForm(_painter.Selected)
            End If
        End Sub

        Protected Overrides Sub OnGotFocus(ByVal e As EventArgs)
            MyBase.OnGotFocus(e)
            Invalidate()
        End Sub

        Protected Overrides Sub OnLostFocus(ByVal e As EventArgs)
            MyBase.OnLostFocus(e)
            Invalidate()
        End Sub

        Private Sub _storage_DataChanged(ByVal sender As Object, ByVal e As EventArgs) Handles _storage.DataChanged
            If _painter.Selected IsNot Nothing AndAlso _painter.Selected.Storage Is Nothing AndAlso _painter.Selected.Type <> AppointmentType.Occurrence Then _painter.Selected = Nothing
            Invalidate()
        End Sub
#End Region
    End Class

    ''' <summary>
    ''' A month calendar that moves its SchedulerControl to the day chosen, follows the control's
    ''' days and shows in bold the days that have appointments.
    ''' </summary>
    Public Class DateNavigator
        Inherits MonthCalendar

        Private WithEvents _schedulerControl As SchedulerControl
        Private WithEvents _storage As SchedulerStorage
        Private _following As Boolean

        Public Property SchedulerControl As SchedulerControl
            Get
                Return _schedulerControl
            End Get
            Set(ByVal value As SchedulerControl)
                _schedulerControl = value
                _storage = value?.Storage
                FollowControl()
            End Set
        End Property

        Protected Overrides Sub OnDateChanged(ByVal drevent As DateRangeEventArgs)
            MyBase.OnDateChanged(drevent)
            If _schedulerControl IsNot Nothing AndAlso Not _following Then _schedulerControl.Start = drevent.Start
        End Sub

        Private Sub FollowControl() Handles _schedulerControl.VisibleIntervalChanged
            If _schedulerControl Is Nothing Then Return
            _following = True
            Try
                SetDate(_schedulerControl.Start)
            Finally
                _following = False
            End Try
            MarkAppointments()
        End Sub

        Private Sub MarkAppointments() Handles _storage.DataChanged
            If _storage Is Nothing Then Return
            Dim around As New TimeInterval(_schedulerControl.Start.AddMonths(-2), _schedulerControl.Start.AddMonths(3))
            Dim days As New List(Of Date)
            For Each apt As Appointment In _storage.GetAppointments(around)
                If Not days.Contains(apt.Start.Date) Then days.Add(apt.Start.Date)
            Next
            BoldedDates = days.ToArray()
        End Sub

        Protected Overrides Sub OnEnter(ByVal e As EventArgs)
            ' The control's storage may have been set after the control was given to the navigator.
            If _schedulerControl IsNot Nothing AndAlso _storage IsNot _schedulerControl.Storage Then
                _storage = _schedulerControl.Storage
                MarkAppointments()
            End If
            MyBase.OnEnter(e)
        End Sub
    End Class

End Namespace
