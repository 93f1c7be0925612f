''' <summary>
''' Builds a printable month calendar report from DevExpress scheduler reporting controls.
''' InitializeComponent places every control in one detail band and ties each to ReportMonthView1,
''' either directly as its View or through HorizontalWeek1 as its TimeCells. The constructor must
''' run InitializeComponent first, then decides whether that shared view groups appointments by
''' resource.
''' </summary>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Public Class repCalendarMonth
    Inherits DevExpress.XtraScheduler.Reporting.XtraSchedulerReport

    'Required by the Report Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Report Designer
    'It can be modified using the Report Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Only the component container is released here, and only on an explicit Dispose call; the
        ' base class then disposes the report itself.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand
        Me.HorizontalResourceHeaders1 = New DevExpress.XtraScheduler.Reporting.HorizontalResourceHeaders
        Me.ReportMonthView1 = New DevExpress.XtraScheduler.Reporting.ReportMonthView
        Me.TimeIntervalInfo1 = New DevExpress.XtraScheduler.Reporting.TimeIntervalInfo
        Me.HorizontalWeek1 = New DevExpress.XtraScheduler.Reporting.HorizontalWeek
        Me.CalendarControl1 = New DevExpress.XtraScheduler.Reporting.CalendarControl
        Me.DayOfWeekHeaders1 = New DevExpress.XtraScheduler.Reporting.DayOfWeekHeaders
        Me.XrPageBreak1 = New DevExpress.XtraReports.UI.XRPageBreak
        CType(Me.ReportMonthView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPageBreak1, Me.HorizontalResourceHeaders1, Me.TimeIntervalInfo1, Me.CalendarControl1, Me.DayOfWeekHeaders1, Me.HorizontalWeek1})
        Me.Detail.HeightF = 900.0!
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'HorizontalResourceHeaders1
        '
        Me.HorizontalResourceHeaders1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 142.0!)
        Me.HorizontalResourceHeaders1.Name = "HorizontalResourceHeaders1"
        Me.HorizontalResourceHeaders1.SizeF = New System.Drawing.SizeF(642.0!, 25.70834!)
        Me.HorizontalResourceHeaders1.View = Me.ReportMonthView1
        '
        'ReportMonthView1
        '
        '
        'TimeIntervalInfo1
        '
        Me.TimeIntervalInfo1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TimeIntervalInfo1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 17.0!)
        Me.TimeIntervalInfo1.Name = "TimeIntervalInfo1"
        Me.TimeIntervalInfo1.SizeF = New System.Drawing.SizeF(275.0!, 100.0!)
        Me.TimeIntervalInfo1.TimeCells = Me.HorizontalWeek1
        '
        'HorizontalWeek1
        '
        Me.HorizontalWeek1.HorizontalHeaders = Me.HorizontalResourceHeaders1
        Me.HorizontalWeek1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 192.7083!)
        Me.HorizontalWeek1.Name = "HorizontalWeek1"
        Me.HorizontalWeek1.PrintColorSchemas.Content = DevExpress.XtraScheduler.Reporting.PrintColorSchema.BlackAndWhite
        Me.HorizontalWeek1.SizeF = New System.Drawing.SizeF(642.0!, 697.2917!)
        Me.HorizontalWeek1.View = Me.ReportMonthView1
        '
        'CalendarControl1
        '
        Me.CalendarControl1.LocationFloat = New DevExpress.Utils.PointFloat(283.0!, 0.0!)
        Me.CalendarControl1.Name = "CalendarControl1"
        Me.CalendarControl1.SizeF = New System.Drawing.SizeF(358.0!, 142.0!)
        Me.CalendarControl1.TimeCells = Me.HorizontalWeek1
        Me.CalendarControl1.View = Me.ReportMonthView1
        '
        'DayOfWeekHeaders1
        '
        Me.DayOfWeekHeaders1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 167.7083!)
        Me.DayOfWeekHeaders1.Name = "DayOfWeekHeaders1"
        Me.DayOfWeekHeaders1.SizeF = New System.Drawing.SizeF(642.0!, 25.0!)
        Me.DayOfWeekHeaders1.TimeCells = Me.HorizontalWeek1
        Me.DayOfWeekHeaders1.View = Me.ReportMonthView1
        '
        'XrPageBreak1
        '
        Me.XrPageBreak1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 890.0!)
        Me.XrPageBreak1.Name = "XrPageBreak1"
        '
        'repCalendarMonth
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail})
        Me.Version = "9.3"
        Me.Views.AddRange(New DevExpress.XtraScheduler.Reporting.ReportViewBase() {Me.ReportMonthView1})
        CType(Me.ReportMonthView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    ''' <summary>
    ''' Vertical stack: resource headers at 142, day headers at 142 + 25.70834 = 167.7083, week
    ''' cells at 167.7083 + 25 = 192.7083, ending at 192.7083 + 697.2917 = 890, where the page break
    ''' sits.
    ''' </summary>
    Friend WithEvents HorizontalWeek1 As DevExpress.XtraScheduler.Reporting.HorizontalWeek
    Friend WithEvents TimeIntervalInfo1 As DevExpress.XtraScheduler.Reporting.TimeIntervalInfo
    Friend WithEvents CalendarControl1 As DevExpress.XtraScheduler.Reporting.CalendarControl
    Friend WithEvents DayOfWeekHeaders1 As DevExpress.XtraScheduler.Reporting.DayOfWeekHeaders
    ''' <summary>
    ''' The only view added to Views; every scheduler control links to it directly or through
    ''' HorizontalWeek1, so the GroupType set in the constructor applies to all of them.
    ''' </summary>
    Friend WithEvents ReportMonthView1 As DevExpress.XtraScheduler.Reporting.ReportMonthView
    Friend WithEvents HorizontalResourceHeaders1 As DevExpress.XtraScheduler.Reporting.HorizontalResourceHeaders
    ''' <summary>
    ''' Sits at 890, where the week cells end and inside the 900-high band, so each printed month
    ''' grid is followed by a page break.
    ''' </summary>
    Friend WithEvents XrPageBreak1 As DevExpress.XtraReports.UI.XRPageBreak

    Public Property VisibleTime() As DevExpress.XtraScheduler.TimeOfDayInterval
        Get
            Return Nothing
        End Get
        Set(ByVal value As DevExpress.XtraScheduler.TimeOfDayInterval)
        End Set
    End Property

    ''' <summary>
    ''' InitializeComponent must run first; ReportMonthView1 and the headers are Nothing until it
    ''' does.
    ''' </summary>
    Public Sub New(ByVal ShowResource As Boolean)
        ' This call is required by the Report Designer.
        InitializeComponent()

        ' Add your initialization code after this line.
        If ShowResource Then
            ' Resource grouping splits the week cells by resource, and the resource headers above
            ' them label each group.
            Me.ReportMonthView1.GroupType = DevExpress.XtraScheduler.SchedulerGroupType.Resource
            Me.HorizontalResourceHeaders1.Visible = True
        Else
            ' Without grouping the month prints as one grid, so the resource header strip is
            ' hidden.
            Me.ReportMonthView1.GroupType = DevExpress.XtraScheduler.SchedulerGroupType.None
            Me.HorizontalResourceHeaders1.Visible = False
        End If

    End Sub
End Class
