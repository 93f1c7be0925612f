<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCalendar
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.CleanersmateDataSet = New CleanersMate.cleanersmateDataSet
        Me.TblAppointmentBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TblAppointmentTableAdapter = New CleanersMate.cleanersmateDataSetTableAdapters.tblAppointmentTableAdapter
        Me.PlResourcesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PlResourcesTableAdapter = New CleanersMate.cleanersmateDataSetTableAdapters.plResourcesTableAdapter
        Me.SchedulerStorage1 = New DevExpress.XtraScheduler.SchedulerStorage(Me.components)
        Me.calCalendar = New DevExpress.XtraScheduler.SchedulerControl
        Me.calBarDock = New DevExpress.XtraBars.StandaloneBarDockControl
        Me.calVewNavigatorBar = New DevExpress.XtraScheduler.UI.ViewNavigatorBar
        Me.ViewNavigatorBackwardItem1 = New DevExpress.XtraScheduler.UI.ViewNavigatorBackwardItem
        Me.ViewNavigatorForwardItem1 = New DevExpress.XtraScheduler.UI.ViewNavigatorForwardItem
        Me.ViewNavigatorTodayItem1 = New DevExpress.XtraScheduler.UI.ViewNavigatorTodayItem
        Me.ViewNavigatorZoomInItem1 = New DevExpress.XtraScheduler.UI.ViewNavigatorZoomInItem
        Me.ViewNavigatorZoomOutItem1 = New DevExpress.XtraScheduler.UI.ViewNavigatorZoomOutItem
        Me.calViewSelectorBar = New DevExpress.XtraScheduler.UI.ViewSelectorBar
        Me.ViewSelectorItem1 = New DevExpress.XtraScheduler.UI.ViewSelectorItem
        Me.ViewSelectorItem2 = New DevExpress.XtraScheduler.UI.ViewSelectorItem
        Me.ViewSelectorItem3 = New DevExpress.XtraScheduler.UI.ViewSelectorItem
        Me.ViewSelectorItem4 = New DevExpress.XtraScheduler.UI.ViewSelectorItem
        Me.ViewNavigator1 = New DevExpress.XtraScheduler.UI.ViewNavigator(Me.components)
        Me.ViewSelector1 = New DevExpress.XtraScheduler.UI.ViewSelector(Me.components)
        Me.pnlCalendarLeft = New System.Windows.Forms.Panel
        Me.calDateNavigator = New DevExpress.XtraScheduler.DateNavigator
        Me.pnlEmployees = New DevExpress.XtraEditors.PanelControl
        Me.chkEmployees = New DevExpress.XtraEditors.CheckEdit
        Me.ResourcesPopupCheckedListBoxControl1 = New DevExpress.XtraScheduler.UI.ResourcesPopupCheckedListBoxControl
        Me.btnCalEditResources = New DevExpress.XtraEditors.SimpleButton
        Me.btnCalPrint = New DevExpress.XtraEditors.SimpleButton
        CType(Me.CleanersmateDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblAppointmentBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PlResourcesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SchedulerStorage1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlCalendarLeft.SuspendLayout()
        CType(Me.pnlEmployees, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlEmployees.SuspendLayout()
        CType(Me.chkEmployees.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'CleanersmateDataSet
        '
        Me.CleanersmateDataSet.DataSetName = "cleanersmateDataSet"
        Me.CleanersmateDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TblAppointmentBindingSource
        '
        Me.TblAppointmentBindingSource.DataMember = "tblAppointment"
        Me.TblAppointmentBindingSource.DataSource = Me.CleanersmateDataSet
        '
        'TblAppointmentTableAdapter
        '
        Me.TblAppointmentTableAdapter.ClearBeforeFill = True
        '
        'PlResourcesBindingSource
        '
        Me.PlResourcesBindingSource.DataMember = "plResources"
        Me.PlResourcesBindingSource.DataSource = Me.CleanersmateDataSet
        '
        'PlResourcesTableAdapter
        '
        Me.PlResourcesTableAdapter.ClearBeforeFill = True
        '
        'SchedulerStorage1
        '
        Me.SchedulerStorage1.Appointments.CustomFieldMappings.Add(New DevExpress.XtraScheduler.AppointmentCustomFieldMapping("AppClientID", "appClientID"))
        Me.SchedulerStorage1.Appointments.CustomFieldMappings.Add(New DevExpress.XtraScheduler.AppointmentCustomFieldMapping("AppInvoiceID", "appInvoiceID"))
        Me.SchedulerStorage1.Appointments.DataSource = Me.TblAppointmentBindingSource
        Me.SchedulerStorage1.Appointments.Mappings.AllDay = "appAllDay"
        Me.SchedulerStorage1.Appointments.Mappings.Description = "appDescription"
        Me.SchedulerStorage1.Appointments.Mappings.End = "appEndDate"
        Me.SchedulerStorage1.Appointments.Mappings.Label = "appLabel"
        Me.SchedulerStorage1.Appointments.Mappings.Location = "appLocation"
        Me.SchedulerStorage1.Appointments.Mappings.RecurrenceInfo = "appRecurrenceInfo"
        Me.SchedulerStorage1.Appointments.Mappings.ReminderInfo = "appReminderInfo"
        Me.SchedulerStorage1.Appointments.Mappings.ResourceId = "appResourceID"
        Me.SchedulerStorage1.Appointments.Mappings.Start = "appStartDate"
        Me.SchedulerStorage1.Appointments.Mappings.Status = "appStatus"
        Me.SchedulerStorage1.Appointments.Mappings.Subject = "appSubject"
        Me.SchedulerStorage1.Appointments.Mappings.Type = "appType"
        Me.SchedulerStorage1.Resources.DataSource = Me.PlResourcesBindingSource
        Me.SchedulerStorage1.Resources.Mappings.Caption = "resResourceName"
        Me.SchedulerStorage1.Resources.Mappings.Color = "resColour"
        Me.SchedulerStorage1.Resources.Mappings.Id = "resResourceID"
        Me.SchedulerStorage1.Resources.Mappings.Image = "resImage"
        '
        'calCalendar
        '
        Me.calCalendar.Dock = System.Windows.Forms.DockStyle.Fill
        Me.calCalendar.Location = New System.Drawing.Point(230, 28)
        Me.calCalendar.Name = "calCalendar"
        Me.calCalendar.Size = New System.Drawing.Size(762, 638)
        Me.calCalendar.Storage = Me.SchedulerStorage1
        Me.calCalendar.TabIndex = 0
        Me.calCalendar.Text = "Calendar"
        '
        'calBarDock
        '
        Me.calBarDock.Dock = System.Windows.Forms.DockStyle.Top
        Me.calBarDock.Location = New System.Drawing.Point(0, 0)
        Me.calBarDock.Name = "calBarDock"
        Me.calBarDock.Size = New System.Drawing.Size(992, 28)
        Me.calBarDock.Text = "calBarDock"
        '
        'calVewNavigatorBar
        '
        Me.calVewNavigatorBar.BarName = "ViewNavigator"
        Me.calVewNavigatorBar.Items.AddRange(New DevExpress.XtraScheduler.UI.SchedulerBarItem() {Me.ViewNavigatorBackwardItem1, Me.ViewNavigatorForwardItem1, Me.ViewNavigatorTodayItem1, Me.ViewNavigatorZoomInItem1, Me.ViewNavigatorZoomOutItem1})
        Me.calVewNavigatorBar.DockControl = Me.calBarDock
        '
        'calViewSelectorBar
        '
        Me.calViewSelectorBar.BarName = "ViewSelector"
        Me.calViewSelectorBar.Items.AddRange(New DevExpress.XtraScheduler.UI.SchedulerBarItem() {Me.ViewSelectorItem1, Me.ViewSelectorItem2, Me.ViewSelectorItem3, Me.ViewSelectorItem4})
        Me.calViewSelectorBar.DockControl = Me.calBarDock
        '
        'ViewSelectorItem1
        '
        Me.ViewSelectorItem1.Caption = "Day"
        Me.ViewSelectorItem1.View = DevExpress.XtraScheduler.SchedulerViewType.Day
        '
        'ViewSelectorItem2
        '
        Me.ViewSelectorItem2.Caption = "Work Week"
        Me.ViewSelectorItem2.View = DevExpress.XtraScheduler.SchedulerViewType.WorkWeek
        '
        'ViewSelectorItem3
        '
        Me.ViewSelectorItem3.Caption = "Week"
        Me.ViewSelectorItem3.View = DevExpress.XtraScheduler.SchedulerViewType.Week
        '
        'ViewSelectorItem4
        '
        Me.ViewSelectorItem4.Caption = "Month"
        Me.ViewSelectorItem4.View = DevExpress.XtraScheduler.SchedulerViewType.Month
        '
        'ViewNavigator1
        '
        Me.ViewNavigator1.Bar = Me.calVewNavigatorBar
        Me.ViewNavigator1.SchedulerControl = Me.calCalendar
        '
        'ViewSelector1
        '
        Me.ViewSelector1.Bar = Me.calViewSelectorBar
        Me.ViewSelector1.SchedulerControl = Me.calCalendar
        '
        'pnlCalendarLeft
        '
        Me.pnlCalendarLeft.Controls.Add(Me.pnlEmployees)
        Me.pnlCalendarLeft.Controls.Add(Me.calDateNavigator)
        Me.pnlCalendarLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.pnlCalendarLeft.Location = New System.Drawing.Point(0, 28)
        Me.pnlCalendarLeft.Name = "pnlCalendarLeft"
        Me.pnlCalendarLeft.Size = New System.Drawing.Size(230, 638)
        Me.pnlCalendarLeft.TabIndex = 1
        '
        'calDateNavigator
        '
        Me.calDateNavigator.Location = New System.Drawing.Point(8, 6)
        Me.calDateNavigator.Name = "calDateNavigator"
        Me.calDateNavigator.SchedulerControl = Me.calCalendar
        Me.calDateNavigator.TabIndex = 0
        '
        'pnlEmployees
        '
        Me.pnlEmployees.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pnlEmployees.Controls.Add(Me.btnCalPrint)
        Me.pnlEmployees.Controls.Add(Me.btnCalEditResources)
        Me.pnlEmployees.Controls.Add(Me.ResourcesPopupCheckedListBoxControl1)
        Me.pnlEmployees.Controls.Add(Me.chkEmployees)
        Me.pnlEmployees.Location = New System.Drawing.Point(8, 180)
        Me.pnlEmployees.Name = "pnlEmployees"
        Me.pnlEmployees.Size = New System.Drawing.Size(214, 450)
        Me.pnlEmployees.TabIndex = 1
        '
        'chkEmployees
        '
        Me.chkEmployees.Location = New System.Drawing.Point(8, 8)
        Me.chkEmployees.Name = "chkEmployees"
        Me.chkEmployees.Properties.Caption = "Show Employees"
        Me.chkEmployees.Size = New System.Drawing.Size(196, 19)
        Me.chkEmployees.TabIndex = 0
        '
        'ResourcesPopupCheckedListBoxControl1
        '
        Me.ResourcesPopupCheckedListBoxControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ResourcesPopupCheckedListBoxControl1.Enabled = False
        Me.ResourcesPopupCheckedListBoxControl1.Location = New System.Drawing.Point(8, 33)
        Me.ResourcesPopupCheckedListBoxControl1.Name = "ResourcesPopupCheckedListBoxControl1"
        Me.ResourcesPopupCheckedListBoxControl1.SchedulerControl = Me.calCalendar
        Me.ResourcesPopupCheckedListBoxControl1.Size = New System.Drawing.Size(196, 330)
        Me.ResourcesPopupCheckedListBoxControl1.TabIndex = 1
        '
        'btnCalEditResources
        '
        Me.btnCalEditResources.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnCalEditResources.Location = New System.Drawing.Point(8, 375)
        Me.btnCalEditResources.Name = "btnCalEditResources"
        Me.btnCalEditResources.Size = New System.Drawing.Size(196, 28)
        Me.btnCalEditResources.TabIndex = 2
        Me.btnCalEditResources.Text = "Edit Employees"
        '
        'btnCalPrint
        '
        Me.btnCalPrint.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnCalPrint.Location = New System.Drawing.Point(8, 411)
        Me.btnCalPrint.Name = "btnCalPrint"
        Me.btnCalPrint.Size = New System.Drawing.Size(196, 28)
        Me.btnCalPrint.TabIndex = 3
        Me.btnCalPrint.Text = "Print Calendar"
        '
        'frmCalendar
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(992, 666)
        Me.Controls.Add(Me.calCalendar)
        Me.Controls.Add(Me.pnlCalendarLeft)
        Me.Controls.Add(Me.calBarDock)
        Me.MinimizeBox = False
        Me.Name = "frmCalendar"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Calendar"
        CType(Me.CleanersmateDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblAppointmentBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PlResourcesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SchedulerStorage1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlCalendarLeft.ResumeLayout(False)
        CType(Me.pnlEmployees, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlEmployees.ResumeLayout(False)
        CType(Me.chkEmployees.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents CleanersmateDataSet As CleanersMate.cleanersmateDataSet
    Friend WithEvents TblAppointmentBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblAppointmentTableAdapter As CleanersMate.cleanersmateDataSetTableAdapters.tblAppointmentTableAdapter
    Friend WithEvents PlResourcesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PlResourcesTableAdapter As CleanersMate.cleanersmateDataSetTableAdapters.plResourcesTableAdapter
    Friend WithEvents SchedulerStorage1 As DevExpress.XtraScheduler.SchedulerStorage
    Friend WithEvents calCalendar As DevExpress.XtraScheduler.SchedulerControl
    Friend WithEvents calBarDock As DevExpress.XtraBars.StandaloneBarDockControl
    Friend WithEvents calVewNavigatorBar As DevExpress.XtraScheduler.UI.ViewNavigatorBar
    Friend WithEvents ViewNavigatorBackwardItem1 As DevExpress.XtraScheduler.UI.ViewNavigatorBackwardItem
    Friend WithEvents ViewNavigatorForwardItem1 As DevExpress.XtraScheduler.UI.ViewNavigatorForwardItem
    Friend WithEvents ViewNavigatorTodayItem1 As DevExpress.XtraScheduler.UI.ViewNavigatorTodayItem
    Friend WithEvents ViewNavigatorZoomInItem1 As DevExpress.XtraScheduler.UI.ViewNavigatorZoomInItem
    Friend WithEvents ViewNavigatorZoomOutItem1 As DevExpress.XtraScheduler.UI.ViewNavigatorZoomOutItem
    Friend WithEvents calViewSelectorBar As DevExpress.XtraScheduler.UI.ViewSelectorBar
    Friend WithEvents ViewSelectorItem1 As DevExpress.XtraScheduler.UI.ViewSelectorItem
    Friend WithEvents ViewSelectorItem2 As DevExpress.XtraScheduler.UI.ViewSelectorItem
    Friend WithEvents ViewSelectorItem3 As DevExpress.XtraScheduler.UI.ViewSelectorItem
    Friend WithEvents ViewSelectorItem4 As DevExpress.XtraScheduler.UI.ViewSelectorItem
    Friend WithEvents ViewNavigator1 As DevExpress.XtraScheduler.UI.ViewNavigator
    Friend WithEvents ViewSelector1 As DevExpress.XtraScheduler.UI.ViewSelector
    Friend WithEvents pnlCalendarLeft As System.Windows.Forms.Panel
    Friend WithEvents calDateNavigator As DevExpress.XtraScheduler.DateNavigator
    Friend WithEvents pnlEmployees As DevExpress.XtraEditors.PanelControl
    Friend WithEvents chkEmployees As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents ResourcesPopupCheckedListBoxControl1 As DevExpress.XtraScheduler.UI.ResourcesPopupCheckedListBoxControl
    Friend WithEvents btnCalEditResources As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnCalPrint As DevExpress.XtraEditors.SimpleButton
End Class
