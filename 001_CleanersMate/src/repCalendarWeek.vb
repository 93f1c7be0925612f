Imports DevExpress.XtraScheduler

''' <summary>
''' Builds a printable week calendar report from DevExpress scheduler reporting controls.
''' InitializeComponent lays out one detail band whose controls all use ReportWeekView1, either as
''' their View or through FullWeek1 as their TimeCells. The constructor then chooses whether that
''' view groups appointments by resource.
''' </summary>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Public Class repCalendarWeek
    Inherits DevExpress.XtraScheduler.Reporting.XtraSchedulerReport

    'Required by the Report Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Report Designer
    'It can be modified using the Report Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Releases the component container only on an explicit Dispose call, then lets the base
        ' class dispose the report.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand
        Me.HorizontalResourceHeaders1 = New DevExpress.XtraScheduler.Reporting.HorizontalResourceHeaders
        Me.ReportWeekView1 = New DevExpress.XtraScheduler.Reporting.ReportWeekView
        Me.CalendarControl1 = New DevExpress.XtraScheduler.Reporting.CalendarControl
        Me.FullWeek1 = New DevExpress.XtraScheduler.Reporting.FullWeek
        Me.TimeIntervalInfo1 = New DevExpress.XtraScheduler.Reporting.TimeIntervalInfo
        CType(Me.ReportWeekView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.HorizontalResourceHeaders1, Me.CalendarControl1, Me.TimeIntervalInfo1, Me.FullWeek1})
        Me.Detail.HeightF = 899.0!
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'HorizontalResourceHeaders1
        '
        Me.HorizontalResourceHeaders1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 158.0!)
        Me.HorizontalResourceHeaders1.Name = "HorizontalResourceHeaders1"
        Me.HorizontalResourceHeaders1.SizeF = New System.Drawing.SizeF(642.0001!, 25.0!)
        Me.HorizontalResourceHeaders1.View = Me.ReportWeekView1
        '
        'ReportWeekView1
        '
        '
        'CalendarControl1
        '
        Me.CalendarControl1.LocationFloat = New DevExpress.Utils.PointFloat(300.0!, 8.0!)
        Me.CalendarControl1.Name = "CalendarControl1"
        Me.CalendarControl1.SizeF = New System.Drawing.SizeF(350.0!, 150.0!)
        Me.CalendarControl1.TimeCells = Me.FullWeek1
        Me.CalendarControl1.View = Me.ReportWeekView1
        '
        'FullWeek1
        '
        Me.FullWeek1.AppointmentDisplayOptions.AppointmentAutoHeight = True
        Me.FullWeek1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 183.0!)
        Me.FullWeek1.Name = "FullWeek1"
        Me.FullWeek1.PrintColorSchemas.Content = DevExpress.XtraScheduler.Reporting.PrintColorSchema.GrayScale
        Me.FullWeek1.SizeF = New System.Drawing.SizeF(642.0!, 708.0!)
        Me.FullWeek1.View = Me.ReportWeekView1
        '
        'TimeIntervalInfo1
        '
        Me.TimeIntervalInfo1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TimeIntervalInfo1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 17.0!)
        Me.TimeIntervalInfo1.Name = "TimeIntervalInfo1"
        Me.TimeIntervalInfo1.SizeF = New System.Drawing.SizeF(292.0!, 100.0!)
        Me.TimeIntervalInfo1.TimeCells = Me.FullWeek1
        '
        'repCalendarWeek
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail})
        Me.Version = "11.2"
        Me.Views.AddRange(New DevExpress.XtraScheduler.Reporting.ReportViewBase() {Me.ReportWeekView1})
        CType(Me.ReportWeekView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    ''' <summary>
    ''' FullWeek1 starts at 183 = resource headers at 158 + 25, and 158 is just below the calendar
    ''' at 8 + 150.
    ''' </summary>
    Friend WithEvents FullWeek1 As DevExpress.XtraScheduler.Reporting.FullWeek
    ''' <summary>
    ''' The single view registered in Views; the calendar, resource headers and FullWeek1 all point
    ''' at it, so one GroupType change in the constructor reaches each of them.
    ''' </summary>
    Friend WithEvents ReportWeekView1 As DevExpress.XtraScheduler.Reporting.ReportWeekView
    ''' <summary>
    ''' Placed at x 300, past the 292-wide interval text at x 0, so the two sit side by side above
    ''' the resource headers.
    ''' </summary>
    Friend WithEvents CalendarControl1 As DevExpress.XtraScheduler.Reporting.CalendarControl
    Friend WithEvents TimeIntervalInfo1 As DevExpress.XtraScheduler.Reporting.TimeIntervalInfo
    Friend WithEvents HorizontalResourceHeaders1 As DevExpress.XtraScheduler.Reporting.HorizontalResourceHeaders

    Public Property VisibleTime() As DevExpress.XtraScheduler.TimeOfDayInterval
        Get
            Return Nothing
        End Get
        Set(ByVal value As DevExpress.XtraScheduler.TimeOfDayInterval)
        End Set
    End Property

    ''' <summary>
    ''' InitializeComponent must come first; ReportWeekView1 and the headers are Nothing until it
    ''' runs.
    ''' </summary>
    Public Sub New(ByVal ShowResource As Boolean)
        ' This call is required by the Report Designer.
        InitializeComponent()

        ' Add your initialization code after this line.
        If ShowResource Then
            ' Resource grouping gives each resource its own columns in the week grid, labelled by
            ' the visible headers; otherwise one ungrouped week prints and the headers are hidden.
            Me.ReportWeekView1.GroupType = DevExpress.XtraScheduler.SchedulerGroupType.Resource
            Me.HorizontalResourceHeaders1.Visible = True
        Else
            Me.ReportWeekView1.GroupType = DevExpress.XtraScheduler.SchedulerGroupType.None
            Me.HorizontalResourceHeaders1.Visible = False
        End If

    End Sub


End Class
