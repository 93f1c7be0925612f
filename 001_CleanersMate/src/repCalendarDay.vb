' Builds a one-day scheduler report whose Detail band holds a calendar, an interval caption,
' resource and date headers, a time ruler and time cells, all bound to one ReportDayView. The
' constructor lays this out and then sets the visible hours and whether appointments are grouped
' by resource.
Imports System.Drawing.Printing

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Public Class repCalendarDay
    Inherits DevExpress.XtraScheduler.Reporting.XtraSchedulerReport

    'Required by the Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Designer
    'It can be modified using the Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Designer-owned components are released only on explicit disposal, and the base report
        ' then frees its own resources.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Do not modify the procedure using code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.HorizontalResourceHeaders1 = New DevExpress.XtraScheduler.Reporting.HorizontalResourceHeaders()
        Me.HorizontalDateHeaders1 = New DevExpress.XtraScheduler.Reporting.HorizontalDateHeaders()
        Me.ReportDayView1 = New DevExpress.XtraScheduler.Reporting.ReportDayView()
        Me.TimeIntervalInfo1 = New DevExpress.XtraScheduler.Reporting.TimeIntervalInfo()
        Me.DayViewTimeCells1 = New DevExpress.XtraScheduler.Reporting.DayViewTimeCells()
        Me.CalendarControl1 = New DevExpress.XtraScheduler.Reporting.CalendarControl()
        Me.DayViewTimeRuler1 = New DevExpress.XtraScheduler.Reporting.DayViewTimeRuler()
        CType(Me.ReportDayView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.HorizontalResourceHeaders1, Me.TimeIntervalInfo1, Me.CalendarControl1, Me.DayViewTimeRuler1, Me.HorizontalDateHeaders1, Me.DayViewTimeCells1})
        Me.Detail.HeightF = 950.0!
        Me.Detail.KeepTogether = True
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'HorizontalResourceHeaders1
        '
        Me.HorizontalResourceHeaders1.HorizontalHeaders = Me.HorizontalDateHeaders1
        Me.HorizontalResourceHeaders1.LocationFloat = New DevExpress.Utils.PointFloat(50.0!, 150.0!)
        Me.HorizontalResourceHeaders1.Name = "HorizontalResourceHeaders1"
        Me.HorizontalResourceHeaders1.SizeF = New System.Drawing.SizeF(667.0!, 25.0!)
        Me.HorizontalResourceHeaders1.View = Me.ReportDayView1
        '
        'HorizontalDateHeaders1
        '
        Me.HorizontalDateHeaders1.LocationFloat = New DevExpress.Utils.PointFloat(50.0!, 175.0!)
        Me.HorizontalDateHeaders1.Name = "HorizontalDateHeaders1"
        Me.HorizontalDateHeaders1.SizeF = New System.Drawing.SizeF(667.0!, 25.0!)
        Me.HorizontalDateHeaders1.View = Me.ReportDayView1
        '
        'ReportDayView1
        '
        Me.ReportDayView1.Appearance.Appointment.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReportDayView1.Appearance.Appointment.Options.UseFont = True
        '
        'TimeIntervalInfo1
        '
        Me.TimeIntervalInfo1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TimeIntervalInfo1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 8.0!)
        Me.TimeIntervalInfo1.Name = "TimeIntervalInfo1"
        Me.TimeIntervalInfo1.SizeF = New System.Drawing.SizeF(300.0!, 117.0!)
        Me.TimeIntervalInfo1.TimeCells = Me.DayViewTimeCells1
        '
        'DayViewTimeCells1
        '
        Me.DayViewTimeCells1.LocationFloat = New DevExpress.Utils.PointFloat(50.0!, 200.0!)
        Me.DayViewTimeCells1.Name = "DayViewTimeCells1"
        Me.DayViewTimeCells1.PrintColorSchemas.Content = DevExpress.XtraScheduler.Reporting.PrintColorSchema.GrayScale
        Me.DayViewTimeCells1.SizeF = New System.Drawing.SizeF(667.0!, 745.0!)
        Me.DayViewTimeCells1.View = Me.ReportDayView1
        '
        'CalendarControl1
        '
        Me.CalendarControl1.LocationFloat = New DevExpress.Utils.PointFloat(367.0!, 0.0!)
        Me.CalendarControl1.Name = "CalendarControl1"
        Me.CalendarControl1.SizeF = New System.Drawing.SizeF(350.0!, 150.0!)
        Me.CalendarControl1.TimeCells = Me.DayViewTimeCells1
        Me.CalendarControl1.View = Me.ReportDayView1
        '
        'DayViewTimeRuler1
        '
        Me.DayViewTimeRuler1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 200.0!)
        Me.DayViewTimeRuler1.Name = "DayViewTimeRuler1"
        Me.DayViewTimeRuler1.SizeF = New System.Drawing.SizeF(50.0!, 745.0!)
        Me.DayViewTimeRuler1.TimeCells = Me.DayViewTimeCells1
        Me.DayViewTimeRuler1.View = Me.ReportDayView1
        '
        'repCalendarDay
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail})
        Me.Margins = New System.Drawing.Printing.Margins(65, 65, 75, 75)
        Me.Version = "9.3"
        Me.Views.AddRange(New DevExpress.XtraScheduler.Reporting.ReportViewBase() {Me.ReportDayView1})
        CType(Me.ReportDayView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents TimeIntervalInfo1 As DevExpress.XtraScheduler.Reporting.TimeIntervalInfo
    Friend WithEvents DayViewTimeCells1 As DevExpress.XtraScheduler.Reporting.DayViewTimeCells
    Friend WithEvents ReportDayView1 As DevExpress.XtraScheduler.Reporting.ReportDayView
    Friend WithEvents CalendarControl1 As DevExpress.XtraScheduler.Reporting.CalendarControl
    Friend WithEvents DayViewTimeRuler1 As DevExpress.XtraScheduler.Reporting.DayViewTimeRuler
    Friend WithEvents HorizontalDateHeaders1 As DevExpress.XtraScheduler.Reporting.HorizontalDateHeaders
    Friend WithEvents HorizontalResourceHeaders1 As DevExpress.XtraScheduler.Reporting.HorizontalResourceHeaders

    Public Sub New(ByVal VisibleTime As DevExpress.XtraScheduler.TimeOfDayInterval, ByVal ShowResource As Boolean)

        ' This call is required by the designer.
        InitializeComponent()

        ' Only the time cells take the interval. The ruler, caption and calendar follow it through
        ' their TimeCells links set in InitializeComponent.
        DayViewTimeCells1.VisibleTime = VisibleTime

        ' Grouping and the resource header row are switched together, so headers never appear
        ' without resource grouping, nor grouping without headers.
        If ShowResource = True Then
            ReportDayView1.GroupType = DevExpress.XtraScheduler.SchedulerGroupType.Resource
            HorizontalResourceHeaders1.Visible = True
        Else
            ReportDayView1.GroupType = DevExpress.XtraScheduler.SchedulerGroupType.None
            HorizontalResourceHeaders1.Visible = False
        End If
    End Sub

End Class
