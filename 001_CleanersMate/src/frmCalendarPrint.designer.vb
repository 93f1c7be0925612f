Imports DevExpress.XtraScheduler
Imports DevExpress.XtraScheduler.Reporting

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCalendarPrint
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
        Me.sptMain = New System.Windows.Forms.SplitContainer
        Me.tabTopOptions = New DevExpress.XtraTab.XtraTabControl
        Me.pgeDay = New DevExpress.XtraTab.XtraTabPage
        Me.grpDayOptions = New DevExpress.XtraEditors.GroupControl
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl
        Me.tmeDayEnd = New DevExpress.XtraEditors.TimeEdit
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl
        Me.tmeDayStart = New DevExpress.XtraEditors.TimeEdit
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl
        Me.dteDayEnd = New DevExpress.XtraEditors.DateEdit
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl
        Me.dteDayStart = New DevExpress.XtraEditors.DateEdit
        Me.pgeWeek = New DevExpress.XtraTab.XtraTabPage
        Me.grpWeekOptions = New DevExpress.XtraEditors.GroupControl
        Me.rdogrpWeekAppointments = New DevExpress.XtraEditors.RadioGroup
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl
        Me.dteWeekEnd = New DevExpress.XtraEditors.DateEdit
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl
        Me.dteWeekStart = New DevExpress.XtraEditors.DateEdit
        Me.pgeMonth = New DevExpress.XtraTab.XtraTabPage
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl
        Me.dteMonthEnd = New DevExpress.XtraEditors.DateEdit
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl
        Me.dteMonthStart = New DevExpress.XtraEditors.DateEdit
        Me.pnlEmployees = New DevExpress.XtraEditors.PanelControl
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl
        Me.cboResources = New DevExpress.XtraEditors.CheckedComboBoxEdit
        Me.PlResourcesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CleanersmateDataSet = New CleanersMate.cleanersmateDataSet
        Me.chkEmployees = New DevExpress.XtraEditors.CheckEdit
        Me.grpViewType = New DevExpress.XtraEditors.RadioGroup
        Me.prvReport = New DevExpress.XtraPrinting.Control.PrintControl
        Me.StandaloneBarDockControl1 = New DevExpress.XtraBars.StandaloneBarDockControl
        Me.PrintBarManager1 = New DevExpress.XtraPrinting.Preview.PrintBarManager(Me.components)
        Me.PreviewBar1 = New DevExpress.XtraPrinting.Preview.PreviewBar
        Me.PreviewBar2 = New DevExpress.XtraPrinting.Preview.PreviewBar
        Me.PreviewBar3 = New DevExpress.XtraPrinting.Preview.PreviewBar
        Me.PrintPreviewBarItem1 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
        Me.PrintPreviewBarItem2 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
        Me.PrintPreviewBarItem3 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
        Me.PrintPreviewBarItem4 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
        Me.PrintPreviewBarItem5 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
        Me.PrintPreviewBarItem6 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
        Me.PrintPreviewBarItem7 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
        Me.PrintPreviewBarItem8 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
        Me.PrintPreviewBarItem9 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
        Me.PrintPreviewBarItem10 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
        Me.PrintPreviewBarItem11 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
        Me.PrintPreviewBarItem12 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
        Me.PrintPreviewBarItem13 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
        Me.PrintPreviewBarItem14 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
        Me.PrintPreviewBarItem15 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
        Me.PrintPreviewBarItem16 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
        Me.PrintPreviewBarItem17 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
        Me.PrintPreviewBarItem18 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
        Me.PrintPreviewBarItem19 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
        Me.PrintPreviewBarItem20 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
        Me.PrintPreviewBarItem21 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
        Me.PrintPreviewBarItem22 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
        Me.PrintPreviewBarItem23 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
        Me.PrintPreviewBarItem24 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
        Me.PrintPreviewBarItem25 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
        Me.PrintPreviewBarItem26 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
        Me.PrintPreviewBarItem27 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
        Me.PrintPreviewBarItem28 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
        Me.PrintPreviewBarCheckItem1 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarCheckItem
        Me.PrintPreviewBarCheckItem2 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarCheckItem
        Me.PrintPreviewBarCheckItem3 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarCheckItem
        Me.PrintPreviewBarCheckItem4 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarCheckItem
        Me.PrintPreviewBarCheckItem5 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarCheckItem
        Me.PrintPreviewBarCheckItem6 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarCheckItem
        Me.PrintPreviewBarCheckItem7 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarCheckItem
        Me.PrintPreviewBarCheckItem8 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarCheckItem
        Me.PrintPreviewBarCheckItem9 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarCheckItem
        Me.PrintPreviewBarCheckItem10 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarCheckItem
        Me.PrintPreviewBarCheckItem11 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarCheckItem
        Me.PrintPreviewBarCheckItem12 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarCheckItem
        Me.PrintPreviewBarCheckItem13 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarCheckItem
        Me.PrintPreviewBarCheckItem14 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarCheckItem
        Me.PrintPreviewBarCheckItem15 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarCheckItem
        Me.PrintPreviewSubItem1 = New DevExpress.XtraPrinting.Preview.PrintPreviewSubItem
        Me.PrintPreviewSubItem2 = New DevExpress.XtraPrinting.Preview.PrintPreviewSubItem
        Me.PrintPreviewSubItem3 = New DevExpress.XtraPrinting.Preview.PrintPreviewSubItem
        Me.PrintPreviewSubItem4 = New DevExpress.XtraPrinting.Preview.PrintPreviewSubItem
        Me.PrintPreviewStaticItem1 = New DevExpress.XtraPrinting.Preview.PrintPreviewStaticItem
        Me.PrintPreviewStaticItem2 = New DevExpress.XtraPrinting.Preview.PrintPreviewStaticItem
        Me.BarStaticItem1 = New DevExpress.XtraBars.BarStaticItem
        Me.ProgressBarEditItem1 = New DevExpress.XtraPrinting.Preview.ProgressBarEditItem
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem
        Me.BarToolbarsListItem1 = New DevExpress.XtraBars.BarToolbarsListItem
        Me.ZoomBarEditItem1 = New DevExpress.XtraPrinting.Preview.ZoomBarEditItem
        Me.PrintPreviewRepositoryItemComboBox1 = New DevExpress.XtraPrinting.Preview.PrintPreviewRepositoryItemComboBox
        Me.RepositoryItemProgressBar1 = New DevExpress.XtraEditors.Repository.RepositoryItemProgressBar
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl
        Me.PlResourcesTableAdapter = New CleanersMate.cleanersmateDataSetTableAdapters.plResourcesTableAdapter
        Me.fPrintAdapter = New DevExpress.XtraScheduler.Reporting.SchedulerStoragePrintAdapter
        Me.sptMain.Panel1.SuspendLayout()
        Me.sptMain.Panel2.SuspendLayout()
        Me.sptMain.SuspendLayout()
        CType(Me.tabTopOptions, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabTopOptions.SuspendLayout()
        Me.pgeDay.SuspendLayout()
        Me.grpDayOptions.SuspendLayout()
        CType(Me.tmeDayEnd.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tmeDayStart.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dteDayEnd.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dteDayStart.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pgeWeek.SuspendLayout()
        Me.grpWeekOptions.SuspendLayout()
        CType(Me.rdogrpWeekAppointments.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.dteWeekEnd.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dteWeekStart.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pgeMonth.SuspendLayout()
        Me.GroupControl2.SuspendLayout()
        CType(Me.dteMonthEnd.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dteMonthStart.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pnlEmployees, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlEmployees.SuspendLayout()
        CType(Me.cboResources.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PlResourcesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CleanersmateDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkEmployees.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpViewType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PrintPreviewRepositoryItemComboBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemProgressBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'sptMain
        '
        Me.sptMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.sptMain.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.sptMain.Location = New System.Drawing.Point(0, 0)
        Me.sptMain.Name = "sptMain"
        Me.sptMain.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'sptMain.Panel1
        '
        Me.sptMain.Panel1.Controls.Add(Me.tabTopOptions)
        Me.sptMain.Panel1.Controls.Add(Me.pnlEmployees)
        Me.sptMain.Panel1.Controls.Add(Me.grpViewType)
        '
        'sptMain.Panel2
        '
        Me.sptMain.Panel2.Controls.Add(Me.prvReport)
        Me.sptMain.Panel2.Controls.Add(Me.StandaloneBarDockControl1)
        Me.sptMain.Size = New System.Drawing.Size(934, 712)
        Me.sptMain.SplitterDistance = 125
        Me.sptMain.TabIndex = 0
        '
        'tabTopOptions
        '
        Me.tabTopOptions.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tabTopOptions.Location = New System.Drawing.Point(110, 0)
        Me.tabTopOptions.Name = "tabTopOptions"
        Me.tabTopOptions.SelectedTabPage = Me.pgeDay
        Me.tabTopOptions.Size = New System.Drawing.Size(594, 125)
        Me.tabTopOptions.TabIndex = 1
        Me.tabTopOptions.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.pgeDay, Me.pgeWeek, Me.pgeMonth})
        '
        'pgeDay
        '
        Me.pgeDay.Controls.Add(Me.grpDayOptions)
        Me.pgeDay.Name = "pgeDay"
        Me.pgeDay.Size = New System.Drawing.Size(588, 119)
        Me.pgeDay.Text = "Day"
        '
        'grpDayOptions
        '
        Me.grpDayOptions.Controls.Add(Me.LabelControl4)
        Me.grpDayOptions.Controls.Add(Me.tmeDayEnd)
        Me.grpDayOptions.Controls.Add(Me.LabelControl3)
        Me.grpDayOptions.Controls.Add(Me.tmeDayStart)
        Me.grpDayOptions.Controls.Add(Me.LabelControl2)
        Me.grpDayOptions.Controls.Add(Me.dteDayEnd)
        Me.grpDayOptions.Controls.Add(Me.LabelControl1)
        Me.grpDayOptions.Controls.Add(Me.dteDayStart)
        Me.grpDayOptions.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grpDayOptions.Location = New System.Drawing.Point(0, 0)
        Me.grpDayOptions.Name = "grpDayOptions"
        Me.grpDayOptions.Size = New System.Drawing.Size(588, 119)
        Me.grpDayOptions.TabIndex = 0
        Me.grpDayOptions.Text = "Days to Print"
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(12, 34)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Text = "Start Date:"
        '
        'dteDayStart
        '
        Me.dteDayStart.Location = New System.Drawing.Point(80, 30)
        Me.dteDayStart.Name = "dteDayStart"
        Me.dteDayStart.Size = New System.Drawing.Size(130, 20)
        Me.dteDayStart.TabIndex = 0
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(12, 70)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Text = "End Date:"
        '
        'dteDayEnd
        '
        Me.dteDayEnd.Location = New System.Drawing.Point(80, 66)
        Me.dteDayEnd.Name = "dteDayEnd"
        Me.dteDayEnd.Size = New System.Drawing.Size(130, 20)
        Me.dteDayEnd.TabIndex = 1
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(240, 34)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Text = "Start Time:"
        '
        'tmeDayStart
        '
        Me.tmeDayStart.Location = New System.Drawing.Point(310, 30)
        Me.tmeDayStart.Name = "tmeDayStart"
        Me.tmeDayStart.Size = New System.Drawing.Size(100, 20)
        Me.tmeDayStart.TabIndex = 2
        '
        'LabelControl4
        '
        Me.LabelControl4.Location = New System.Drawing.Point(240, 70)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Text = "End Time:"
        '
        'tmeDayEnd
        '
        Me.tmeDayEnd.Location = New System.Drawing.Point(310, 66)
        Me.tmeDayEnd.Name = "tmeDayEnd"
        Me.tmeDayEnd.Size = New System.Drawing.Size(100, 20)
        Me.tmeDayEnd.TabIndex = 3
        '
        'pgeWeek
        '
        Me.pgeWeek.Controls.Add(Me.grpWeekOptions)
        Me.pgeWeek.Controls.Add(Me.GroupControl1)
        Me.pgeWeek.Name = "pgeWeek"
        Me.pgeWeek.Size = New System.Drawing.Size(588, 119)
        Me.pgeWeek.Text = "Week"
        '
        'grpWeekOptions
        '
        Me.grpWeekOptions.Controls.Add(Me.rdogrpWeekAppointments)
        Me.grpWeekOptions.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grpWeekOptions.Location = New System.Drawing.Point(260, 0)
        Me.grpWeekOptions.Name = "grpWeekOptions"
        Me.grpWeekOptions.Size = New System.Drawing.Size(328, 119)
        Me.grpWeekOptions.TabIndex = 1
        Me.grpWeekOptions.Text = "Appointments"
        Me.grpWeekOptions.Visible = False
        '
        'rdogrpWeekAppointments
        '
        Me.rdogrpWeekAppointments.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rdogrpWeekAppointments.Location = New System.Drawing.Point(2, 20)
        Me.rdogrpWeekAppointments.Name = "rdogrpWeekAppointments"
        Me.rdogrpWeekAppointments.Size = New System.Drawing.Size(324, 97)
        Me.rdogrpWeekAppointments.TabIndex = 0
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.LabelControl7)
        Me.GroupControl1.Controls.Add(Me.dteWeekEnd)
        Me.GroupControl1.Controls.Add(Me.LabelControl8)
        Me.GroupControl1.Controls.Add(Me.dteWeekStart)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl1.Location = New System.Drawing.Point(0, 0)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(260, 119)
        Me.GroupControl1.TabIndex = 0
        Me.GroupControl1.Text = "Weeks to Print"
        '
        'LabelControl8
        '
        Me.LabelControl8.Location = New System.Drawing.Point(12, 34)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Text = "First Week:"
        '
        'dteWeekStart
        '
        Me.dteWeekStart.Location = New System.Drawing.Point(80, 30)
        Me.dteWeekStart.Name = "dteWeekStart"
        Me.dteWeekStart.Size = New System.Drawing.Size(130, 20)
        Me.dteWeekStart.TabIndex = 0
        '
        'LabelControl7
        '
        Me.LabelControl7.Location = New System.Drawing.Point(12, 70)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Text = "Last Week:"
        '
        'dteWeekEnd
        '
        Me.dteWeekEnd.Location = New System.Drawing.Point(80, 66)
        Me.dteWeekEnd.Name = "dteWeekEnd"
        Me.dteWeekEnd.Size = New System.Drawing.Size(130, 20)
        Me.dteWeekEnd.TabIndex = 1
        '
        'pgeMonth
        '
        Me.pgeMonth.Controls.Add(Me.GroupControl2)
        Me.pgeMonth.Name = "pgeMonth"
        Me.pgeMonth.Size = New System.Drawing.Size(588, 119)
        Me.pgeMonth.Text = "Month"
        '
        'GroupControl2
        '
        Me.GroupControl2.Controls.Add(Me.LabelControl5)
        Me.GroupControl2.Controls.Add(Me.LabelControl11)
        Me.GroupControl2.Controls.Add(Me.dteMonthEnd)
        Me.GroupControl2.Controls.Add(Me.LabelControl12)
        Me.GroupControl2.Controls.Add(Me.dteMonthStart)
        Me.GroupControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl2.Location = New System.Drawing.Point(0, 0)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(588, 119)
        Me.GroupControl2.TabIndex = 0
        Me.GroupControl2.Text = "Months to Print"
        '
        'LabelControl12
        '
        Me.LabelControl12.Location = New System.Drawing.Point(12, 34)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Text = "First Month:"
        '
        'dteMonthStart
        '
        Me.dteMonthStart.Location = New System.Drawing.Point(80, 30)
        Me.dteMonthStart.Name = "dteMonthStart"
        Me.dteMonthStart.Size = New System.Drawing.Size(130, 20)
        Me.dteMonthStart.TabIndex = 0
        '
        'LabelControl11
        '
        Me.LabelControl11.Location = New System.Drawing.Point(12, 70)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Text = "Last Month:"
        '
        'dteMonthEnd
        '
        Me.dteMonthEnd.Location = New System.Drawing.Point(80, 66)
        Me.dteMonthEnd.Name = "dteMonthEnd"
        Me.dteMonthEnd.Size = New System.Drawing.Size(130, 20)
        Me.dteMonthEnd.TabIndex = 1
        '
        'LabelControl5
        '
        Me.LabelControl5.Location = New System.Drawing.Point(240, 34)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Text = "Each month prints on a page of its own."
        '
        'pnlEmployees
        '
        Me.pnlEmployees.Controls.Add(Me.LabelControl6)
        Me.pnlEmployees.Controls.Add(Me.cboResources)
        Me.pnlEmployees.Controls.Add(Me.chkEmployees)
        Me.pnlEmployees.Dock = System.Windows.Forms.DockStyle.Right
        Me.pnlEmployees.Location = New System.Drawing.Point(704, 0)
        Me.pnlEmployees.Name = "pnlEmployees"
        Me.pnlEmployees.Size = New System.Drawing.Size(230, 125)
        Me.pnlEmployees.TabIndex = 2
        '
        'chkEmployees
        '
        Me.chkEmployees.Location = New System.Drawing.Point(10, 28)
        Me.chkEmployees.Name = "chkEmployees"
        Me.chkEmployees.Properties.Caption = "Print by Employee"
        Me.chkEmployees.Size = New System.Drawing.Size(200, 19)
        Me.chkEmployees.TabIndex = 0
        '
        'LabelControl6
        '
        Me.LabelControl6.Location = New System.Drawing.Point(12, 70)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Text = "Employees:"
        '
        'cboResources
        '
        Me.cboResources.Location = New System.Drawing.Point(80, 66)
        Me.cboResources.Name = "cboResources"
        Me.cboResources.Properties.DataSource = Me.PlResourcesBindingSource
        Me.cboResources.Properties.DisplayMember = "resResourceName"
        Me.cboResources.Properties.ValueMember = "resResourceID"
        Me.cboResources.Size = New System.Drawing.Size(140, 20)
        Me.cboResources.TabIndex = 1
        '
        'PlResourcesBindingSource
        '
        Me.PlResourcesBindingSource.DataMember = "plResources"
        Me.PlResourcesBindingSource.DataSource = Me.CleanersmateDataSet
        '
        'CleanersmateDataSet
        '
        Me.CleanersmateDataSet.DataSetName = "cleanersmateDataSet"
        Me.CleanersmateDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'grpViewType
        '
        Me.grpViewType.Dock = System.Windows.Forms.DockStyle.Left
        Me.grpViewType.Location = New System.Drawing.Point(0, 0)
        Me.grpViewType.Name = "grpViewType"
        Me.grpViewType.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(0, "Day"), New DevExpress.XtraEditors.Controls.RadioGroupItem(1, "Week"), New DevExpress.XtraEditors.Controls.RadioGroupItem(2, "Month")})
        Me.grpViewType.Size = New System.Drawing.Size(110, 125)
        Me.grpViewType.TabIndex = 0
        '
        'prvReport
        '
        Me.prvReport.Dock = System.Windows.Forms.DockStyle.Fill
        Me.prvReport.Location = New System.Drawing.Point(0, 28)
        Me.prvReport.Name = "prvReport"
        Me.prvReport.Size = New System.Drawing.Size(934, 555)
        Me.prvReport.TabIndex = 1
        '
        'StandaloneBarDockControl1
        '
        Me.StandaloneBarDockControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.StandaloneBarDockControl1.Location = New System.Drawing.Point(0, 0)
        Me.StandaloneBarDockControl1.Name = "StandaloneBarDockControl1"
        Me.StandaloneBarDockControl1.Size = New System.Drawing.Size(934, 28)
        Me.StandaloneBarDockControl1.Text = "StandaloneBarDockControl1"
        '
        'PrintBarManager1
        '
        Me.PrintBarManager1.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.PreviewBar1, Me.PreviewBar2, Me.PreviewBar3})
        Me.PrintBarManager1.PrintControl = Me.prvReport
        '
        'PreviewBar1
        '
        Me.PreviewBar1.BarName = "Toolbar"
        Me.PreviewBar1.AddItems(New DevExpress.XtraBars.BarItem() {Me.PrintPreviewBarItem2, Me.PrintPreviewBarItem3, Me.PrintPreviewBarItem11, Me.PrintPreviewBarItem5, Me.PrintPreviewBarItem6, Me.PrintPreviewBarItem7, Me.PrintPreviewBarItem8, Me.PrintPreviewBarItem9, Me.PrintPreviewBarItem10, Me.PrintPreviewBarItem13})
        Me.PreviewBar1.StandaloneBarDockControl = Me.StandaloneBarDockControl1
        Me.PreviewBar1.Text = "Toolbar"
        '
        'PreviewBar2
        '
        Me.PreviewBar2.BarName = "Status Bar"
        Me.PreviewBar2.AddItems(New DevExpress.XtraBars.BarItem() {Me.PrintPreviewStaticItem1, Me.BarStaticItem1, Me.ProgressBarEditItem1, Me.PrintPreviewBarItem1, Me.BarButtonItem1, Me.PrintPreviewStaticItem2})
        Me.PreviewBar2.Text = "Status Bar"
        '
        'PreviewBar3
        '
        Me.PreviewBar3.BarName = "Main Menu"
        Me.PreviewBar3.AddItems(New DevExpress.XtraBars.BarItem() {Me.PrintPreviewSubItem1, Me.PrintPreviewSubItem2, Me.PrintPreviewSubItem3, Me.PrintPreviewSubItem4})
        Me.PreviewBar3.Text = "Main Menu"
        '
        'PrintPreviewBarItem1
        '
        Me.PrintPreviewBarItem1.Caption = "Stop"
        '
        'PrintPreviewBarItem2
        '
        Me.PrintPreviewBarItem2.Caption = "Print..."
        Me.PrintPreviewBarItem2.Command = DevExpress.XtraPrinting.PrintingSystemCommand.Print
        '
        'PrintPreviewBarItem3
        '
        Me.PrintPreviewBarItem3.Caption = "Quick Print"
        Me.PrintPreviewBarItem3.Command = DevExpress.XtraPrinting.PrintingSystemCommand.PrintDirect
        '
        'PrintPreviewBarItem4
        '
        Me.PrintPreviewBarItem4.Caption = "Page Setup..."
        Me.PrintPreviewBarItem4.Command = DevExpress.XtraPrinting.PrintingSystemCommand.PageSetup
        '
        'PrintPreviewBarItem5
        '
        Me.PrintPreviewBarItem5.Caption = "Zoom Out"
        Me.PrintPreviewBarItem5.Command = DevExpress.XtraPrinting.PrintingSystemCommand.ZoomOut
        '
        'PrintPreviewBarItem6
        '
        Me.PrintPreviewBarItem6.Caption = "Zoom In"
        Me.PrintPreviewBarItem6.Command = DevExpress.XtraPrinting.PrintingSystemCommand.ZoomIn
        '
        'PrintPreviewBarItem7
        '
        Me.PrintPreviewBarItem7.Caption = "First Page"
        Me.PrintPreviewBarItem7.Command = DevExpress.XtraPrinting.PrintingSystemCommand.ShowFirstPage
        '
        'PrintPreviewBarItem8
        '
        Me.PrintPreviewBarItem8.Caption = "Previous Page"
        Me.PrintPreviewBarItem8.Command = DevExpress.XtraPrinting.PrintingSystemCommand.ShowPrevPage
        '
        'PrintPreviewBarItem9
        '
        Me.PrintPreviewBarItem9.Caption = "Next Page"
        Me.PrintPreviewBarItem9.Command = DevExpress.XtraPrinting.PrintingSystemCommand.ShowNextPage
        '
        'PrintPreviewBarItem10
        '
        Me.PrintPreviewBarItem10.Caption = "Last Page"
        Me.PrintPreviewBarItem10.Command = DevExpress.XtraPrinting.PrintingSystemCommand.ShowLastPage
        '
        'PrintPreviewBarItem11
        '
        Me.PrintPreviewBarItem11.Caption = "Export to PDF..."
        Me.PrintPreviewBarItem11.Command = DevExpress.XtraPrinting.PrintingSystemCommand.ExportPdf
        '
        'PrintPreviewBarItem12
        '
        Me.PrintPreviewBarItem12.Caption = "Watermark..."
        Me.PrintPreviewBarItem12.Command = DevExpress.XtraPrinting.PrintingSystemCommand.Watermark
        '
        'PrintPreviewBarItem13
        '
        Me.PrintPreviewBarItem13.Caption = "Close"
        Me.PrintPreviewBarItem13.Command = DevExpress.XtraPrinting.PrintingSystemCommand.ClosePreview
        '
        'PrintPreviewBarItem14
        '
        Me.PrintPreviewBarItem14.Caption = "Find"
        '
        'PrintPreviewBarItem15
        '
        Me.PrintPreviewBarItem15.Caption = "Open"
        '
        'PrintPreviewBarItem16
        '
        Me.PrintPreviewBarItem16.Caption = "Save"
        '
        'PrintPreviewBarItem17
        '
        Me.PrintPreviewBarItem17.Caption = "Header And Footer"
        '
        'PrintPreviewBarItem18
        '
        Me.PrintPreviewBarItem18.Caption = "Scale"
        '
        'PrintPreviewBarItem19
        '
        Me.PrintPreviewBarItem19.Caption = "Hand Tool"
        '
        'PrintPreviewBarItem20
        '
        Me.PrintPreviewBarItem20.Caption = "Magnifier"
        '
        'PrintPreviewBarItem21
        '
        Me.PrintPreviewBarItem21.Caption = "Multiple Pages"
        '
        'PrintPreviewBarItem22
        '
        Me.PrintPreviewBarItem22.Caption = "Background Color"
        '
        'PrintPreviewBarItem23
        '
        Me.PrintPreviewBarItem23.Caption = "Export Document..."
        '
        'PrintPreviewBarItem24
        '
        Me.PrintPreviewBarItem24.Caption = "Send via E-Mail..."
        '
        'PrintPreviewBarItem25
        '
        Me.PrintPreviewBarItem25.Caption = "Exit"
        '
        'PrintPreviewBarItem26
        '
        Me.PrintPreviewBarItem26.Caption = "Customize"
        '
        'PrintPreviewBarItem27
        '
        Me.PrintPreviewBarItem27.Caption = "Single Page"
        '
        'PrintPreviewBarItem28
        '
        Me.PrintPreviewBarItem28.Caption = "Facing"
        '
        'PrintPreviewBarCheckItem1
        '
        Me.PrintPreviewBarCheckItem1.Caption = "PDF File"
        Me.PrintPreviewBarCheckItem1.Checked = True
        '
        'PrintPreviewBarCheckItem2
        '
        Me.PrintPreviewBarCheckItem2.Caption = "HTML File"
        '
        'PrintPreviewBarCheckItem3
        '
        Me.PrintPreviewBarCheckItem3.Caption = "MHT File"
        '
        'PrintPreviewBarCheckItem4
        '
        Me.PrintPreviewBarCheckItem4.Caption = "RTF File"
        '
        'PrintPreviewBarCheckItem5
        '
        Me.PrintPreviewBarCheckItem5.Caption = "XLS File"
        '
        'PrintPreviewBarCheckItem6
        '
        Me.PrintPreviewBarCheckItem6.Caption = "XLSX File"
        '
        'PrintPreviewBarCheckItem7
        '
        Me.PrintPreviewBarCheckItem7.Caption = "CSV File"
        '
        'PrintPreviewBarCheckItem8
        '
        Me.PrintPreviewBarCheckItem8.Caption = "Text File"
        '
        'PrintPreviewBarCheckItem9
        '
        Me.PrintPreviewBarCheckItem9.Caption = "Image File"
        '
        'PrintPreviewBarCheckItem10
        '
        Me.PrintPreviewBarCheckItem10.Caption = "PDF File"
        '
        'PrintPreviewBarCheckItem11
        '
        Me.PrintPreviewBarCheckItem11.Caption = "MHT File"
        '
        'PrintPreviewBarCheckItem12
        '
        Me.PrintPreviewBarCheckItem12.Caption = "RTF File"
        '
        'PrintPreviewBarCheckItem13
        '
        Me.PrintPreviewBarCheckItem13.Caption = "XLS File"
        '
        'PrintPreviewBarCheckItem14
        '
        Me.PrintPreviewBarCheckItem14.Caption = "CSV File"
        '
        'PrintPreviewBarCheckItem15
        '
        Me.PrintPreviewBarCheckItem15.Caption = "Image File"
        '
        'PrintPreviewSubItem1
        '
        Me.PrintPreviewSubItem1.Caption = "&File"
        '
        'PrintPreviewSubItem2
        '
        Me.PrintPreviewSubItem2.Caption = "&View"
        '
        'PrintPreviewSubItem3
        '
        Me.PrintPreviewSubItem3.Caption = "&Background"
        '
        'PrintPreviewSubItem4
        '
        Me.PrintPreviewSubItem4.Caption = "&Page Layout"
        '
        'PrintPreviewStaticItem1
        '
        Me.PrintPreviewStaticItem1.Caption = "Nothing"
        '
        'PrintPreviewStaticItem2
        '
        Me.PrintPreviewStaticItem2.Caption = "100%"
        '
        'ZoomBarEditItem1
        '
        Me.ZoomBarEditItem1.EditValue = "100%"
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Size = New System.Drawing.Size(934, 0)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 712)
        Me.barDockControlBottom.Size = New System.Drawing.Size(934, 0)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 712)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(934, 0)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 712)
        '
        'PlResourcesTableAdapter
        '
        Me.PlResourcesTableAdapter.ClearBeforeFill = True
        '
        'frmCalendarPrint
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(934, 712)
        Me.Controls.Add(Me.sptMain)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.MinimizeBox = False
        Me.Name = "frmCalendarPrint"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Print Calendar"
        Me.sptMain.Panel1.ResumeLayout(False)
        Me.sptMain.Panel2.ResumeLayout(False)
        Me.sptMain.ResumeLayout(False)
        CType(Me.tabTopOptions, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabTopOptions.ResumeLayout(False)
        Me.pgeDay.ResumeLayout(False)
        Me.grpDayOptions.ResumeLayout(False)
        Me.grpDayOptions.PerformLayout()
        CType(Me.tmeDayEnd.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tmeDayStart.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dteDayEnd.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dteDayStart.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pgeWeek.ResumeLayout(False)
        Me.grpWeekOptions.ResumeLayout(False)
        CType(Me.rdogrpWeekAppointments.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.dteWeekEnd.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dteWeekStart.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pgeMonth.ResumeLayout(False)
        Me.GroupControl2.ResumeLayout(False)
        Me.GroupControl2.PerformLayout()
        CType(Me.dteMonthEnd.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dteMonthStart.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pnlEmployees, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlEmployees.ResumeLayout(False)
        Me.pnlEmployees.PerformLayout()
        CType(Me.cboResources.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PlResourcesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CleanersmateDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkEmployees.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpViewType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PrintPreviewRepositoryItemComboBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemProgressBar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents sptMain As System.Windows.Forms.SplitContainer
    Friend WithEvents prvReport As DevExpress.XtraPrinting.Control.PrintControl
    Friend WithEvents grpViewType As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents PrintBarManager1 As DevExpress.XtraPrinting.Preview.PrintBarManager
    Friend WithEvents PreviewBar1 As DevExpress.XtraPrinting.Preview.PreviewBar
    Friend WithEvents PrintPreviewBarItem2 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem3 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem4 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem5 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem6 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem7 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem8 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem9 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem10 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem11 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem12 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem13 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem14 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem15 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents ZoomBarEditItem1 As DevExpress.XtraPrinting.Preview.ZoomBarEditItem
    Friend WithEvents PrintPreviewRepositoryItemComboBox1 As DevExpress.XtraPrinting.Preview.PrintPreviewRepositoryItemComboBox
    Friend WithEvents PrintPreviewBarItem16 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem17 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem18 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem19 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem20 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem21 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem22 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem23 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem24 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem25 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem26 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PreviewBar2 As DevExpress.XtraPrinting.Preview.PreviewBar
    Friend WithEvents PrintPreviewStaticItem1 As DevExpress.XtraPrinting.Preview.PrintPreviewStaticItem
    Friend WithEvents BarStaticItem1 As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents ProgressBarEditItem1 As DevExpress.XtraPrinting.Preview.ProgressBarEditItem
    Friend WithEvents RepositoryItemProgressBar1 As DevExpress.XtraEditors.Repository.RepositoryItemProgressBar
    Friend WithEvents PrintPreviewBarItem1 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents PrintPreviewStaticItem2 As DevExpress.XtraPrinting.Preview.PrintPreviewStaticItem
    Friend WithEvents PreviewBar3 As DevExpress.XtraPrinting.Preview.PreviewBar
    Friend WithEvents PrintPreviewSubItem1 As DevExpress.XtraPrinting.Preview.PrintPreviewSubItem
    Friend WithEvents PrintPreviewSubItem2 As DevExpress.XtraPrinting.Preview.PrintPreviewSubItem
    Friend WithEvents PrintPreviewSubItem4 As DevExpress.XtraPrinting.Preview.PrintPreviewSubItem
    Friend WithEvents PrintPreviewBarItem27 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem28 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents BarToolbarsListItem1 As DevExpress.XtraBars.BarToolbarsListItem
    Friend WithEvents PrintPreviewSubItem3 As DevExpress.XtraPrinting.Preview.PrintPreviewSubItem
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents PrintPreviewBarCheckItem1 As DevExpress.XtraPrinting.Preview.PrintPreviewBarCheckItem
    Friend WithEvents PrintPreviewBarCheckItem2 As DevExpress.XtraPrinting.Preview.PrintPreviewBarCheckItem
    Friend WithEvents PrintPreviewBarCheckItem3 As DevExpress.XtraPrinting.Preview.PrintPreviewBarCheckItem
    Friend WithEvents PrintPreviewBarCheckItem4 As DevExpress.XtraPrinting.Preview.PrintPreviewBarCheckItem
    Friend WithEvents PrintPreviewBarCheckItem5 As DevExpress.XtraPrinting.Preview.PrintPreviewBarCheckItem
    Friend WithEvents PrintPreviewBarCheckItem6 As DevExpress.XtraPrinting.Preview.PrintPreviewBarCheckItem
    Friend WithEvents PrintPreviewBarCheckItem7 As DevExpress.XtraPrinting.Preview.PrintPreviewBarCheckItem
    Friend WithEvents PrintPreviewBarCheckItem8 As DevExpress.XtraPrinting.Preview.PrintPreviewBarCheckItem
    Friend WithEvents PrintPreviewBarCheckItem9 As DevExpress.XtraPrinting.Preview.PrintPreviewBarCheckItem
    Friend WithEvents PrintPreviewBarCheckItem10 As DevExpress.XtraPrinting.Preview.PrintPreviewBarCheckItem
    Friend WithEvents PrintPreviewBarCheckItem11 As DevExpress.XtraPrinting.Preview.PrintPreviewBarCheckItem
    Friend WithEvents PrintPreviewBarCheckItem12 As DevExpress.XtraPrinting.Preview.PrintPreviewBarCheckItem
    Friend WithEvents PrintPreviewBarCheckItem13 As DevExpress.XtraPrinting.Preview.PrintPreviewBarCheckItem
    Friend WithEvents PrintPreviewBarCheckItem14 As DevExpress.XtraPrinting.Preview.PrintPreviewBarCheckItem
    Friend WithEvents PrintPreviewBarCheckItem15 As DevExpress.XtraPrinting.Preview.PrintPreviewBarCheckItem
    Friend WithEvents StandaloneBarDockControl1 As DevExpress.XtraBars.StandaloneBarDockControl
    Friend WithEvents tabTopOptions As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents pgeDay As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents pgeWeek As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents pgeMonth As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents grpDayOptions As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents tmeDayEnd As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents tmeDayStart As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dteDayEnd As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dteDayStart As DevExpress.XtraEditors.DateEdit
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dteWeekEnd As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dteWeekStart As DevExpress.XtraEditors.DateEdit
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dteMonthEnd As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LabelControl12 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dteMonthStart As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents grpWeekOptions As DevExpress.XtraEditors.GroupControl
    Friend WithEvents rdogrpWeekAppointments As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents previewReport As DevExpress.XtraScheduler.Reporting.XtraSchedulerReport
    Friend WithEvents cboResources As DevExpress.XtraEditors.CheckedComboBoxEdit
    Friend WithEvents PlResourcesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CleanersmateDataSet As CleanersMate.cleanersmateDataSet
    Friend WithEvents PlResourcesTableAdapter As CleanersMate.cleanersmateDataSetTableAdapters.plResourcesTableAdapter
    Friend WithEvents pnlEmployees As DevExpress.XtraEditors.PanelControl
    Friend WithEvents chkEmployees As DevExpress.XtraEditors.CheckEdit

    Friend WithEvents fPrintAdapter As SchedulerStoragePrintAdapter

    Private fStorage As SchedulerStorage

    Private fViewType As Integer

    Private fTimeInterval As TimeInterval

    Private fStartDate As Date
    Private fShowResources As Boolean

    Private myStartDate As Date
    Private myEndDate As Date
End Class
