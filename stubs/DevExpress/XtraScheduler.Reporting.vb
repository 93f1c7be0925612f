' Stand-in for DevExpress.XtraScheduler.Reporting of the DevExpress WinForms suite, which can't be had here: the
' scheduler reports (XtraSchedulerReport, which repCalendarDay, repCalendarWeek and repCalendarMonth inherit), their
' views and controls, and the print adapter that hands them a storage, a time interval and resources. The report
' prints a page for each day, week or month of the adapter's interval; each control draws its part of the view
' (headers, time ruler, time cells or day boxes, the interval's caption, a small calendar) as bricks of the report
' stand-in, with the drawing the SchedulerControl uses. Written from the program's calls.
Imports System.ComponentModel
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraReports.UI

Namespace DevExpress.XtraScheduler.Reporting

    ''' <summary>How the appointments' colours print.</summary>
    Public Enum PrintColorSchema
        FullColor
        GrayScale
        BlackAndWhite
    End Enum

    Public Class PrintColorSchemaOptions
        Public Property Content As PrintColorSchema = PrintColorSchema.FullColor

        Friend Function Colouring() As Func(Of Color, Color)
            Select Case Content
                Case PrintColorSchema.GrayScale
                    Return Function(c)
                               Dim grey As Integer = CInt(c.R * 0.3 + c.G * 0.59 + c.B * 0.11)
                               Return Color.FromArgb(grey, grey, grey)
                           End Function
                Case PrintColorSchema.BlackAndWhite
                    Return Function(c) Color.White
                Case Else
                    Return Function(c) c
            End Select
        End Function
    End Class

    Public Class AppointmentDisplayOptions
        Public Property AppointmentAutoHeight As Boolean
    End Class

    Public Class ReportViewAppearance
        Public ReadOnly Property Appointment As New Utils.AppearanceObject
    End Class

    ''' <summary>
    ''' What a scheduler report prints: the appointments of SchedulerStorage in TimeInterval (the whole
    ''' of each day, week or month it touches) and, for views grouped by resource, the resources whose
    ''' Ids ResourceIds lists (all the visible resources of the storage when it lists none).
    ''' </summary>
    Public Class SchedulerStoragePrintAdapter
        Inherits Component

        Public Sub New()
        End Sub

        Public Sub New(ByVal storage As SchedulerStorage)
            SchedulerStorage = storage
        End Sub

        Public Property SchedulerStorage As SchedulerStorage
        Public Property TimeInterval As TimeInterval = TimeInterval.Empty
        Public Property ResourceIds As IList

        Friend Function GetResources() As List(Of Resource)
            If SchedulerStorage Is Nothing Then Return New List(Of Resource)
            Dim ids As New List(Of String)
            If ResourceIds IsNot Nothing Then
                For Each id As Object In ResourceIds
                    If id IsNot Nothing AndAlso Convert.ToString(id).Trim() <> "" Then ids.Add(Convert.ToString(id).Trim())
                Next
            End If
            Return SchedulerStorage.Resources.Items.FindAll(Function(r) If(ids.Count = 0, r.Visible, ids.Contains(r.Id.ToString())))
        End Function
    End Class

#Region "Views"
    ''' <summary>The layout a scheduler report prints: the span of a page and the days it shows.</summary>
    Public MustInherit Class ReportViewBase
        Inherits Component
        Implements ISupportInitialize

        Public Property GroupType As SchedulerGroupType = SchedulerGroupType.None
        Public ReadOnly Property Appearance As New ReportViewAppearance

        ''' <summary>The start of the page that shows the day.</summary>
        Friend Overridable Function PeriodStart(ByVal day As Date) As Date
            Return day.Date
        End Function

        Friend MustOverride Function PeriodEnd(ByVal start As Date) As Date
        Friend MustOverride ReadOnly Property Boxes As Boolean

        Friend Overridable ReadOnly Property BoxColumns As Integer
            Get
                Return 7
            End Get
        End Property

        ''' <summary>The days the page of a period shows.</summary>
        Friend Overridable Function DaysOf(ByVal period As TimeInterval) As List(Of Date)
            Dim days As New List(Of Date)
            Dim day As Date = period.Start.Date
            Do
                days.Add(day)
                day = day.AddDays(1)
            Loop While day < period.End
            Return days
        End Function

        Friend Overridable Function MonthOf(ByVal period As TimeInterval) As Integer
            Return 0
        End Function

        Friend ReadOnly Property AppointmentFont As Font
            Get
                Return If(Appearance.Appointment.Options.UseFont, Appearance.Appointment.Font, New Font("Tahoma", 8.25!))
            End Get
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>A day a page, as columns of time slots.</summary>
    Public Class ReportDayView
        Inherits ReportViewBase

        Friend Overrides Function PeriodEnd(ByVal start As Date) As Date
            Return start.AddDays(1)
        End Function

        Friend Overrides ReadOnly Property Boxes As Boolean
            Get
                Return False
            End Get
        End Property
    End Class

    ''' <summary>A week a page (seven days from the interval's start), as day boxes down two columns.</summary>
    Public Class ReportWeekView
        Inherits ReportViewBase

        Friend Overrides ReadOnly Property BoxColumns As Integer
            Get
                Return 2
            End Get
        End Property

        Friend Overrides Function PeriodEnd(ByVal start As Date) As Date
            Return start.AddDays(7)
        End Function

        Friend Overrides ReadOnly Property Boxes As Boolean
            Get
                Return True
            End Get
        End Property
    End Class

    ''' <summary>A month a page, as the day boxes of the weeks it touches.</summary>
    Public Class ReportMonthView
        Inherits ReportViewBase

        Friend Overrides Function PeriodStart(ByVal day As Date) As Date
            Return New Date(day.Year, day.Month, 1)
        End Function

        Friend Overrides Function PeriodEnd(ByVal start As Date) As Date
            Return start.AddMonths(1)
        End Function

        Friend Overrides ReadOnly Property Boxes As Boolean
            Get
                Return True
            End Get
        End Property

        Friend Overrides Function DaysOf(ByVal period As TimeInterval) As List(Of Date)
            Dim first As Date = SchedulerControl.FirstDayOfWeek(period.Start)
            Dim last As Date = period.End.AddDays(-1)
            Return MyBase.DaysOf(New TimeInterval(first, first.AddDays(7 * (((last - first).Days \ 7) + 1))))
        End Function

        Friend Overrides Function MonthOf(ByVal period As TimeInterval) As Integer
            Return period.Start.Month
        End Function
    End Class

    Public Class ReportViewCollection
        Inherits System.Collections.ObjectModel.Collection(Of ReportViewBase)

        Public Sub AddRange(ByVal views() As ReportViewBase)
            For Each view As ReportViewBase In views
                Add(view)
            Next
        End Sub
    End Class
#End Region

    ''' <summary>
    ''' A report of the appointments its PrintAdapter gives: its rows are the periods of its view (each
    ''' day, week or month of the adapter's interval), so the detail band prints one for each.
    ''' </summary>
    Public Class XtraSchedulerReport
        Inherits XtraReport

        Public ReadOnly Property Views As New ReportViewCollection
        Public Property PrintAdapter As SchedulerStoragePrintAdapter

        Friend ReadOnly Property ActiveView As ReportViewBase
            Get
                Return If(Views.Count > 0, Views(0), New ReportDayView)
            End Get
        End Property

        Protected Overrides Function GetReportRows() As IList
            Dim interval As TimeInterval = If(PrintAdapter Is Nothing, TimeInterval.Empty, PrintAdapter.TimeInterval)
            If interval.IsEmpty Then interval = New TimeInterval(Date.Today, Date.Today.AddDays(1))
            Dim periods As New List(Of Object)
            Dim start As Date = ActiveView.PeriodStart(interval.Start)
            Do
                Dim [end] As Date = ActiveView.PeriodEnd(start)
                periods.Add(New TimeInterval(start, [end]))
                start = [end]
            Loop While start < interval.End
            Return periods
        End Function

        ''' <summary>The period being printed.</summary>
        Friend ReadOnly Property CurrentPeriod As TimeInterval
            Get
                Dim period As TimeInterval = TryCast(GetCurrentRow(), TimeInterval)
                Return If(period, New TimeInterval(Date.Today, ActiveView.PeriodEnd(Date.Today)))
            End Get
        End Property
    End Class

#Region "Controls"
    ''' <summary>Draws the parts of a view as bricks of a report.</summary>
    Friend Class BrickViewCanvas
        Inherits ViewCanvas

        Private ReadOnly _graph As IBrickGraphics

        Public Sub New(ByVal graph As IBrickGraphics)
            _graph = graph
        End Sub

        Public Overrides Sub FillRect(ByVal colour As Color, ByVal rect As Rectangle)
            _graph.DrawBrick(New VisualBrick With {.BackColor = colour}, rect)
        End Sub

        Public Overrides Sub DrawRect(ByVal colour As Color, ByVal width As Single, ByVal rect As Rectangle)
            _graph.DrawBrick(New VisualBrick With {.Sides = BorderSide.All, .BorderColor = colour, .BorderWidth = width}, rect)
        End Sub

        Public Overrides Sub DrawLine(ByVal colour As Color, ByVal x1 As Integer, ByVal y1 As Integer, ByVal x2 As Integer, ByVal y2 As Integer)
            _graph.DrawBrick(New VisualBrick With {.Sides = If(y1 = y2, BorderSide.Top, BorderSide.Left), .BorderColor = colour}, New RectangleF(x1, y1, x2 - x1, y2 - y1))
        End Sub

        Public Overrides Sub DrawText(ByVal text As String, ByVal font As Font, ByVal rect As Rectangle, ByVal centred As Boolean, ByVal wrap As Boolean)
            ' Only the lines, and the part of each line, that fit in the box.
            Dim lines As List(Of String) = TextLayout.WrapLines(text, font, rect.Width, wrap)
            Dim fitting As Integer = Math.Max(1, CInt(Math.Floor(rect.Height / TextLayout.LineHeight(font))))
            If lines.Count > fitting Then lines.RemoveRange(fitting, lines.Count - fitting)
            For i As Integer = 0 To lines.Count - 1
                While lines(i).Length > 1 AndAlso TextLayout.MeasureWidth(lines(i), font) > rect.Width
                    lines(i) = lines(i).Substring(0, lines(i).Length - 1)
                End While
            Next
            Dim brick As New TextBrick With {.Text = String.Join(vbLf, lines)}
            brick.Style.Font = font
            brick.Style.Padding = New PaddingInfo(0, 0, 0, 0, 100.0!)
            brick.Style.WordWrap = False
            brick.Style.TextAlignment = If(centred, TextAlignment.MiddleCenter, TextAlignment.TopLeft)
            _graph.DrawBrick(brick, rect)
        End Sub

        Public Overrides Function LineHeight(ByVal font As Font) As Integer
            Return CInt(Math.Ceiling(TextLayout.LineHeight(font)))
        End Function
    End Class

    ''' <summary>
    ''' A control of a scheduler report tied to a view; it prints its part of the view for the report's
    ''' current period.
    ''' </summary>
    Public MustInherit Class ReportRelatedControlBase
        Inherits XRControl

        Public Property View As ReportViewBase

        Friend MustOverride ReadOnly Property Parts As ViewParts

        ''' <summary>The time cells whose days, hours and colours this control follows.</summary>
        Protected Friend Overridable ReadOnly Property Cells As TimeCellsControlBase
            Get
                Return Nothing
            End Get
        End Property

        Friend Function CreatePainter() As ViewPainter
            Dim report As XtraSchedulerReport = TryCast(RootReport, XtraSchedulerReport)
            Dim reportView As ReportViewBase = If(View, If(Cells?.View, If(report Is Nothing, New ReportDayView, report.ActiveView)))
            Dim period As TimeInterval = If(report Is Nothing, New TimeInterval(Date.Today, reportView.PeriodEnd(Date.Today)), report.CurrentPeriod)
            Dim adapter As SchedulerStoragePrintAdapter = report?.PrintAdapter
            Dim painter As New ViewPainter With {.Parts = Parts, .Storage = adapter?.SchedulerStorage, .Days = reportView.DaysOf(period),
                                                 .Boxes = reportView.Boxes, .BoxColumns = reportView.BoxColumns, .Month = reportView.MonthOf(period), .Font = reportView.AppointmentFont}
            If reportView.GroupType = SchedulerGroupType.Resource AndAlso adapter IsNot Nothing Then painter.Resources = adapter.GetResources()
            Dim timeCells As TimeCellsControlBase = If(TryCast(Me, TimeCellsControlBase), Cells)
            If timeCells IsNot Nothing Then
                painter.VisibleTime = timeCells.VisibleTimeOfDay
                painter.SlotMinutes = If(painter.VisibleTime.Duration.TotalHours > 12, 60, 30)
                painter.Colouring = timeCells.PrintColorSchemas.Colouring()
            End If
            Return painter
        End Function

        Protected Friend Overrides Sub PrintBricks(ByVal graph As IBrickGraphics, ByVal bounds As RectangleF)
            CreatePainter().Draw(New BrickViewCanvas(graph), Rectangle.Round(bounds))
        End Sub
    End Class

    ''' <summary>The cells of a view, with the appointments in them.</summary>
    Public MustInherit Class TimeCellsControlBase
        Inherits ReportRelatedControlBase

        Public ReadOnly Property PrintColorSchemas As New PrintColorSchemaOptions
        ''' <summary>The headers printed above the cells (for the record; the painter lines them up by themselves).</summary>
        Public Property HorizontalHeaders As ReportRelatedControlBase

        Friend Overridable ReadOnly Property VisibleTimeOfDay As TimeOfDayInterval
            Get
                Return TimeOfDayInterval.Day
            End Get
        End Property

        Friend Overrides ReadOnly Property Parts As ViewParts
            Get
                Return ViewParts.Cells
            End Get
        End Property
    End Class

    ''' <summary>The day's columns of time slots, for the hours of VisibleTime.</summary>
    Public Class DayViewTimeCells
        Inherits TimeCellsControlBase

        Public Property VisibleTime As TimeOfDayInterval = TimeOfDayInterval.Day

        Friend Overrides ReadOnly Property VisibleTimeOfDay As TimeOfDayInterval
            Get
                Return If(VisibleTime, TimeOfDayInterval.Day)
            End Get
        End Property
    End Class

    ''' <summary>The week's day boxes.</summary>
    Public Class FullWeek
        Inherits TimeCellsControlBase

        Public ReadOnly Property AppointmentDisplayOptions As New AppointmentDisplayOptions
    End Class

    ''' <summary>The month's day boxes, a row a week.</summary>
    Public Class HorizontalWeek
        Inherits TimeCellsControlBase
    End Class

    ''' <summary>A control that follows the time cells it is given.</summary>
    Public MustInherit Class TimeCellsRelatedControl
        Inherits ReportRelatedControlBase

        Public Property TimeCells As TimeCellsControlBase

        Protected Friend Overrides ReadOnly Property Cells As TimeCellsControlBase
            Get
                Return TimeCells
            End Get
        End Property
    End Class

    ''' <summary>The hours beside the day's time cells.</summary>
    Public Class DayViewTimeRuler
        Inherits TimeCellsRelatedControl

        Friend Overrides ReadOnly Property Parts As ViewParts
            Get
                Return ViewParts.Ruler
            End Get
        End Property
    End Class

    ''' <summary>The names of the days of the week above the day boxes.</summary>
    Public Class DayOfWeekHeaders
        Inherits TimeCellsRelatedControl

        Friend Overrides ReadOnly Property Parts As ViewParts
            Get
                Return ViewParts.DateHeaders
            End Get
        End Property
    End Class

    ''' <summary>The dates above the day's columns.</summary>
    Public Class HorizontalDateHeaders
        Inherits ReportRelatedControlBase

        Friend Overrides ReadOnly Property Parts As ViewParts
            Get
                Return ViewParts.DateHeaders
            End Get
        End Property
    End Class

    ''' <summary>The names of the resources above their columns, when the view is grouped by resource.</summary>
    Public Class HorizontalResourceHeaders
        Inherits ReportRelatedControlBase

        Public Property HorizontalHeaders As ReportRelatedControlBase

        Friend Overrides ReadOnly Property Parts As ViewParts
            Get
                Return ViewParts.ResourceHeaders
            End Get
        End Property
    End Class

    ''' <summary>The span the page prints: the day, the week's first and last days, or the month.</summary>
    Public Class TimeIntervalInfo
        Inherits XRControl

        Public Property TimeCells As TimeCellsControlBase

        Protected Friend Overrides Sub PrintBricks(ByVal graph As IBrickGraphics, ByVal bounds As RectangleF)
            Dim report As XtraSchedulerReport = TryCast(RootReport, XtraSchedulerReport)
            If report Is Nothing Then Return
            Dim period As TimeInterval = report.CurrentPeriod
            Dim last As Date = period.End.AddDays(-1)
            Dim text As String
            If TypeOf If(TimeCells?.View, report.ActiveView) Is ReportMonthView Then
                text = period.Start.ToString("MMMM yyyy")
            ElseIf last = period.Start Then
                text = period.Start.ToString("d MMMM yyyy") & vbLf & period.Start.ToString("dddd")
            Else
                text = period.Start.ToString("d MMMM") & " -" & vbLf & last.ToString("d MMMM yyyy")
            End If
            graph.DrawBrick(New TextBrick With {.Text = text, .Style = CreateStyle()}, bounds)
        End Sub
    End Class

    ''' <summary>A small calendar of the month (or two) of the page's span, with the span's days shaded.</summary>
    Public Class CalendarControl
        Inherits TimeCellsRelatedControl

        Friend Overrides ReadOnly Property Parts As ViewParts
            Get
                Return ViewParts.Cells
            End Get
        End Property

        Protected Friend Overrides Sub PrintBricks(ByVal graph As IBrickGraphics, ByVal bounds As RectangleF)
            Dim report As XtraSchedulerReport = TryCast(RootReport, XtraSchedulerReport)
            If report Is Nothing Then Return
            Dim period As TimeInterval = report.CurrentPeriod
            Dim canvas As New BrickViewCanvas(graph)
            Dim months As New List(Of Date) From {New Date(period.Start.Year, period.Start.Month, 1)}
            Dim last As Date = period.End.AddDays(-1)
            If last.Month <> period.Start.Month OrElse last.Year <> period.Start.Year Then months.Add(New Date(last.Year, last.Month, 1))
            Dim font As New Font("Tahoma", 7.0!)
            Dim monthWidth As Single = bounds.Width / months.Count
            For m As Integer = 0 To months.Count - 1
                Dim area As New RectangleF(bounds.Left + m * monthWidth + 4, bounds.Top, monthWidth - 8, bounds.Height)
                Dim cellWidth As Single = area.Width / 7
                Dim cellHeight As Single = area.Height / 8
                canvas.DrawText(months(m).ToString("MMMM yyyy"), font, Rectangle.Round(New RectangleF(area.Left, area.Top, area.Width, cellHeight)), True, False)
                Dim first As Date = SchedulerControl.FirstDayOfWeek(months(m))
                For d As Integer = 0 To 6
                    canvas.DrawText(first.AddDays(d).ToString("ddd").Substring(0, 2), font, Rectangle.Round(New RectangleF(area.Left + d * cellWidth, area.Top + cellHeight, cellWidth, cellHeight)), True, False)
                Next
                For i As Integer = 0 To 41
                    Dim day As Date = first.AddDays(i)
                    If day.Month <> months(m).Month Then Continue For
                    Dim cell As Rectangle = Rectangle.Round(New RectangleF(area.Left + (i Mod 7) * cellWidth, area.Top + (2 + i \ 7) * cellHeight, cellWidth, cellHeight))
                    If day >= period.Start AndAlso day < period.End Then canvas.FillRect(Color.LightGray, cell)
                    canvas.DrawText(day.Day.ToString(), font, cell, True, False)
                Next
            Next
        End Sub
    End Class
#End Region

End Namespace
