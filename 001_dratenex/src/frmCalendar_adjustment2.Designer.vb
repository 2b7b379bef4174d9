Partial Class frmCalendar_adjustment2
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim TimeRuler1 As DevExpress.XtraScheduler.TimeRuler = New DevExpress.XtraScheduler.TimeRuler()
        Dim TimeRuler2 As DevExpress.XtraScheduler.TimeRuler = New DevExpress.XtraScheduler.TimeRuler()
        Dim TimeRuler3 As DevExpress.XtraScheduler.TimeRuler = New DevExpress.XtraScheduler.TimeRuler()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCalendar_adjustment2))
        Me.tabCalendar = New System.Windows.Forms.TabControl()
        Me.tabpCalendar = New System.Windows.Forms.TabPage()
        Me.scCalendar = New DevExpress.XtraScheduler.SchedulerControl()
        Me.ssCalendar_storeage = New DevExpress.XtraScheduler.SchedulerStorage(Me.components)
        Me.tabpStandard = New System.Windows.Forms.TabPage()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.gcCalendar = New DevExpress.XtraGrid.GridControl()
        Me.gvCalendar = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.ceStandard = New DevExpress.XtraEditors.CheckEdit()
        Me.tabpAdmin = New System.Windows.Forms.TabPage()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.cmbLine = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.lblLine = New DevExpress.XtraEditors.LabelControl()
        Me.cmbCalendar = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.lblCalendar = New DevExpress.XtraEditors.LabelControl()
        Me.gcAdmin = New DevExpress.XtraGrid.GridControl()
        Me.gvAdmin = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.cbxMachine = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.cbxCategory = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.ceAdmin = New DevExpress.XtraEditors.CheckEdit()
        Me.cbxZone = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.lblCategory = New DevExpress.XtraEditors.LabelControl()
        Me.lblObject_type = New DevExpress.XtraEditors.LabelControl()
        Me.cbxDepartment = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.lblZone = New DevExpress.XtraEditors.LabelControl()
        Me.lblDepartment = New DevExpress.XtraEditors.LabelControl()
        Me.lblMachine = New DevExpress.XtraEditors.LabelControl()
        Me.btnEdit = New DevExpress.XtraEditors.SimpleButton()
        Me.btnCreate = New DevExpress.XtraEditors.SimpleButton()
        Me.btnUpdate = New DevExpress.XtraEditors.SimpleButton()
        Me.btnDelete = New DevExpress.XtraEditors.SimpleButton()
        Me.teStart_time = New DevExpress.XtraEditors.TimeEdit()
        Me.teEnd_time = New DevExpress.XtraEditors.TimeEdit()
        Me.cbxShift_code = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.deEnd_time = New DevExpress.XtraEditors.DateEdit()
        Me.lblShift_code = New DevExpress.XtraEditors.LabelControl()
        Me.lblEnd_time = New DevExpress.XtraEditors.LabelControl()
        Me.lblStart_time = New DevExpress.XtraEditors.LabelControl()
        Me.deStart_time = New DevExpress.XtraEditors.DateEdit()
        Me.cbxObject_type = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.btnApply_adjustment = New DevExpress.XtraEditors.SimpleButton()
        Me.pbApply_adjustment = New System.Windows.Forms.ProgressBar()
        Me.tabpWeekPlanning = New System.Windows.Forms.TabPage()
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.btnWeekPlannerUpdate = New DevExpress.XtraEditors.SimpleButton()
        Me.lblWeekPlannerStopTime = New DevExpress.XtraEditors.LabelControl()
        Me.deWeekPlannerStopTime = New DevExpress.XtraEditors.DateEdit()
        Me.teWeekPlannerStopTime = New DevExpress.XtraEditors.TimeEdit()
        Me.lblWeekPlannerStartTime = New DevExpress.XtraEditors.LabelControl()
        Me.lblWeekPlannerLineNo = New DevExpress.XtraEditors.LabelControl()
        Me.cmbWeekPlannerCalendar = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.lblWeekPlannerCalendar = New DevExpress.XtraEditors.LabelControl()
        Me.gcWeekPlanner = New DevExpress.XtraGrid.GridControl()
        Me.gvWeekPlanner = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.deWeekPlannerStartTime = New DevExpress.XtraEditors.DateEdit()
        Me.teWeekPlannerStartTime = New DevExpress.XtraEditors.TimeEdit()
        Me.ccbeWeekPlannerMachines = New DevExpress.XtraEditors.CheckedComboBoxEdit()
        Me.btnWeekPlannerLoadData = New DevExpress.XtraEditors.SimpleButton()
        Me.ceUseSmartSelection = New DevExpress.XtraEditors.CheckEdit()
        Me.lblUseSmartSelection = New DevExpress.XtraEditors.LabelControl()
        Me.bgwLoad_form = New System.ComponentModel.BackgroundWorker()
        Me.bgwLoad_calendar_adjustments = New System.ComponentModel.BackgroundWorker()
        Me.bgwApply_adjustments = New System.ComponentModel.BackgroundWorker()
        Me.tmrApply_adjustments = New System.Windows.Forms.Timer(Me.components)
        Me.tabCalendar.SuspendLayout()
        Me.tabpCalendar.SuspendLayout()
        CType(Me.scCalendar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ssCalendar_storeage, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabpStandard.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.gcCalendar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvCalendar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceStandard.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabpAdmin.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        CType(Me.cmbLine.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbCalendar.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcAdmin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvAdmin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbxMachine.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbxCategory.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceAdmin.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbxZone.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbxDepartment.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.teStart_time.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.teEnd_time.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbxShift_code.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deEnd_time.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deEnd_time.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deStart_time.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deStart_time.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbxObject_type.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabpWeekPlanning.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        CType(Me.deWeekPlannerStopTime.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deWeekPlannerStopTime.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.teWeekPlannerStopTime.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbWeekPlannerCalendar.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcWeekPlanner, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvWeekPlanner, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deWeekPlannerStartTime.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deWeekPlannerStartTime.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.teWeekPlannerStartTime.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ccbeWeekPlannerMachines.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceUseSmartSelection.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tabCalendar
        '
        Me.tabCalendar.Controls.Add(Me.tabpCalendar)
        Me.tabCalendar.Controls.Add(Me.tabpStandard)
        Me.tabCalendar.Controls.Add(Me.tabpAdmin)
        Me.tabCalendar.Controls.Add(Me.tabpWeekPlanning)
        Me.tabCalendar.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tabCalendar.Location = New System.Drawing.Point(0, 0)
        Me.tabCalendar.Name = "tabCalendar"
        Me.tabCalendar.SelectedIndex = 0
        Me.tabCalendar.Size = New System.Drawing.Size(1008, 730)
        Me.tabCalendar.TabIndex = 72
        '
        'tabpCalendar
        '
        Me.tabpCalendar.Controls.Add(Me.scCalendar)
        Me.tabpCalendar.Location = New System.Drawing.Point(4, 22)
        Me.tabpCalendar.Name = "tabpCalendar"
        Me.tabpCalendar.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpCalendar.Size = New System.Drawing.Size(1000, 704)
        Me.tabpCalendar.TabIndex = 0
        Me.tabpCalendar.Text = "Calendar"
        Me.tabpCalendar.UseVisualStyleBackColor = True
        '
        'scCalendar
        '
        Me.scCalendar.ActiveViewType = DevExpress.XtraScheduler.SchedulerViewType.FullWeek
        Me.scCalendar.DataStorage = Me.ssCalendar_storeage
        Me.scCalendar.Dock = System.Windows.Forms.DockStyle.Fill
        Me.scCalendar.Location = New System.Drawing.Point(3, 3)
        Me.scCalendar.Name = "scCalendar"
        Me.scCalendar.OptionsBehavior.ClientTimeZoneId = "Central Europe Standard Time"
        Me.scCalendar.OptionsCustomization.AllowAppointmentCopy = DevExpress.XtraScheduler.UsedAppointmentType.None
        Me.scCalendar.OptionsCustomization.AllowAppointmentCreate = DevExpress.XtraScheduler.UsedAppointmentType.None
        Me.scCalendar.OptionsCustomization.AllowAppointmentDelete = DevExpress.XtraScheduler.UsedAppointmentType.None
        Me.scCalendar.OptionsCustomization.AllowAppointmentDrag = DevExpress.XtraScheduler.UsedAppointmentType.None
        Me.scCalendar.OptionsCustomization.AllowAppointmentDragBetweenResources = DevExpress.XtraScheduler.UsedAppointmentType.None
        Me.scCalendar.OptionsCustomization.AllowAppointmentEdit = DevExpress.XtraScheduler.UsedAppointmentType.None
        Me.scCalendar.OptionsCustomization.AllowAppointmentResize = DevExpress.XtraScheduler.UsedAppointmentType.None
        Me.scCalendar.OptionsView.FirstDayOfWeek = DevExpress.XtraScheduler.FirstDayOfWeek.Monday
        Me.scCalendar.OptionsView.ToolTipVisibility = DevExpress.XtraScheduler.ToolTipVisibility.Never
        Me.scCalendar.Size = New System.Drawing.Size(994, 698)
        Me.scCalendar.Start = New Date(2017, 8, 14, 0, 0, 0, 0)
        Me.scCalendar.TabIndex = 70
        TimeRuler1.TimeZoneId = "Central Europe Standard Time"
        TimeRuler1.UseClientTimeZone = False
        Me.scCalendar.Views.DayView.TimeRulers.Add(TimeRuler1)
        Me.scCalendar.Views.FullWeekView.Enabled = True
        TimeRuler2.TimeZoneId = "Central Europe Standard Time"
        TimeRuler2.UseClientTimeZone = False
        CType(Me.scCalendar.Views.FullWeekView, DevExpress.XtraScheduler.DayView).TimeRulers.Add(TimeRuler2)
        CType(Me.scCalendar.Views.FullWeekView, DevExpress.XtraScheduler.DayView).TimeScale = System.TimeSpan.Parse("01:00:00")
        TimeRuler3.TimeZoneId = "Central Europe Standard Time"
        TimeRuler3.UseClientTimeZone = False
        CType(Me.scCalendar.Views.WorkWeekView, DevExpress.XtraScheduler.DayView).TimeRulers.Add(TimeRuler3)
        Me.scCalendar.Views.YearView.UseOptimizedScrolling = False
        '
        'ssCalendar_storeage
        '
        Me.ssCalendar_storeage.EnableTimeZones = False
        Me.ssCalendar_storeage.TimeZoneId = "Central Europe Standard Time"
        '
        'tabpStandard
        '
        Me.tabpStandard.Controls.Add(Me.TableLayoutPanel1)
        Me.tabpStandard.Location = New System.Drawing.Point(4, 22)
        Me.tabpStandard.Name = "tabpStandard"
        Me.tabpStandard.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpStandard.Size = New System.Drawing.Size(1000, 704)
        Me.tabpStandard.TabIndex = 1
        Me.tabpStandard.Text = "View"
        Me.tabpStandard.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.gcCalendar, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.ceStandard, 0, 1)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanel1.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 2
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(994, 698)
        Me.TableLayoutPanel1.TabIndex = 71
        '
        'gcCalendar
        '
        Me.gcCalendar.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gcCalendar.Location = New System.Drawing.Point(3, 3)
        Me.gcCalendar.MainView = Me.gvCalendar
        Me.gcCalendar.Name = "gcCalendar"
        Me.gcCalendar.Size = New System.Drawing.Size(988, 662)
        Me.gcCalendar.TabIndex = 69
        Me.gcCalendar.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvCalendar})
        '
        'gvCalendar
        '
        Me.gvCalendar.GridControl = Me.gcCalendar
        Me.gvCalendar.Name = "gvCalendar"
        Me.gvCalendar.OptionsView.ShowGroupPanel = False
        '
        'ceStandard
        '
        Me.ceStandard.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ceStandard.EditValue = True
        Me.ceStandard.Location = New System.Drawing.Point(3, 675)
        Me.ceStandard.Name = "ceStandard"
        Me.ceStandard.Properties.Caption = "CheckEdit2"
        Me.ceStandard.Size = New System.Drawing.Size(134, 20)
        Me.ceStandard.TabIndex = 70
        '
        'tabpAdmin
        '
        Me.tabpAdmin.Controls.Add(Me.TableLayoutPanel2)
        Me.tabpAdmin.Location = New System.Drawing.Point(4, 22)
        Me.tabpAdmin.Name = "tabpAdmin"
        Me.tabpAdmin.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpAdmin.Size = New System.Drawing.Size(1000, 704)
        Me.tabpAdmin.TabIndex = 2
        Me.tabpAdmin.Text = "Admin"
        Me.tabpAdmin.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 11
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 200.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 140.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 80.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 80.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 80.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 80.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.cmbLine, 4, 5)
        Me.TableLayoutPanel2.Controls.Add(Me.lblLine, 3, 5)
        Me.TableLayoutPanel2.Controls.Add(Me.cmbCalendar, 4, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.lblCalendar, 3, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.gcAdmin, 0, 6)
        Me.TableLayoutPanel2.Controls.Add(Me.cbxMachine, 4, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.cbxCategory, 4, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.ceAdmin, 0, 7)
        Me.TableLayoutPanel2.Controls.Add(Me.cbxZone, 4, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.lblCategory, 3, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.lblObject_type, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.cbxDepartment, 4, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.lblZone, 3, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.lblDepartment, 3, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.lblMachine, 3, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.btnEdit, 9, 7)
        Me.TableLayoutPanel2.Controls.Add(Me.btnCreate, 10, 7)
        Me.TableLayoutPanel2.Controls.Add(Me.btnUpdate, 8, 7)
        Me.TableLayoutPanel2.Controls.Add(Me.btnDelete, 7, 7)
        Me.TableLayoutPanel2.Controls.Add(Me.teStart_time, 2, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.teEnd_time, 2, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.cbxShift_code, 1, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.deEnd_time, 1, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.lblShift_code, 0, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.lblEnd_time, 0, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.lblStart_time, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.deStart_time, 1, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.cbxObject_type, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.btnApply_adjustment, 6, 7)
        Me.TableLayoutPanel2.Controls.Add(Me.pbApply_adjustment, 4, 7)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 8
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(994, 698)
        Me.TableLayoutPanel2.TabIndex = 96
        '
        'cmbLine
        '
        Me.cmbLine.Enabled = False
        Me.cmbLine.Location = New System.Drawing.Point(403, 153)
        Me.cmbLine.Name = "cmbLine"
        Me.cmbLine.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbLine.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbLine.Size = New System.Drawing.Size(194, 20)
        Me.cmbLine.TabIndex = 99
        '
        'lblLine
        '
        Me.lblLine.Location = New System.Drawing.Point(303, 153)
        Me.lblLine.Name = "lblLine"
        Me.lblLine.Size = New System.Drawing.Size(16, 13)
        Me.lblLine.TabIndex = 98
        Me.lblLine.Text = "line"
        '
        'cmbCalendar
        '
        Me.cmbCalendar.Enabled = False
        Me.cmbCalendar.Location = New System.Drawing.Point(403, 123)
        Me.cmbCalendar.Name = "cmbCalendar"
        Me.cmbCalendar.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbCalendar.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbCalendar.Size = New System.Drawing.Size(194, 20)
        Me.cmbCalendar.TabIndex = 88
        '
        'lblCalendar
        '
        Me.lblCalendar.Location = New System.Drawing.Point(303, 123)
        Me.lblCalendar.Name = "lblCalendar"
        Me.lblCalendar.Size = New System.Drawing.Size(41, 13)
        Me.lblCalendar.TabIndex = 96
        Me.lblCalendar.Text = "calendar"
        '
        'gcAdmin
        '
        Me.gcAdmin.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel2.SetColumnSpan(Me.gcAdmin, 11)
        Me.gcAdmin.Location = New System.Drawing.Point(0, 180)
        Me.gcAdmin.MainView = Me.gvAdmin
        Me.gcAdmin.Margin = New System.Windows.Forms.Padding(0)
        Me.gcAdmin.Name = "gcAdmin"
        Me.gcAdmin.Size = New System.Drawing.Size(994, 488)
        Me.gcAdmin.TabIndex = 76
        Me.gcAdmin.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvAdmin})
        '
        'gvAdmin
        '
        Me.gvAdmin.GridControl = Me.gcAdmin
        Me.gvAdmin.Name = "gvAdmin"
        Me.gvAdmin.OptionsBehavior.Editable = False
        Me.gvAdmin.OptionsView.ShowGroupPanel = False
        '
        'cbxMachine
        '
        Me.cbxMachine.Enabled = False
        Me.cbxMachine.Location = New System.Drawing.Point(403, 93)
        Me.cbxMachine.Name = "cbxMachine"
        Me.cbxMachine.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbxMachine.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cbxMachine.Size = New System.Drawing.Size(194, 20)
        Me.cbxMachine.TabIndex = 87
        '
        'cbxCategory
        '
        Me.cbxCategory.Enabled = False
        Me.cbxCategory.Location = New System.Drawing.Point(403, 63)
        Me.cbxCategory.Name = "cbxCategory"
        Me.cbxCategory.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbxCategory.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cbxCategory.Size = New System.Drawing.Size(194, 20)
        Me.cbxCategory.TabIndex = 86
        '
        'ceAdmin
        '
        Me.TableLayoutPanel2.SetColumnSpan(Me.ceAdmin, 4)
        Me.ceAdmin.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ceAdmin.EditValue = True
        Me.ceAdmin.Location = New System.Drawing.Point(3, 671)
        Me.ceAdmin.Name = "ceAdmin"
        Me.ceAdmin.Properties.Caption = "CheckEdit1"
        Me.ceAdmin.Size = New System.Drawing.Size(394, 24)
        Me.ceAdmin.TabIndex = 95
        '
        'cbxZone
        '
        Me.cbxZone.Enabled = False
        Me.cbxZone.Location = New System.Drawing.Point(403, 33)
        Me.cbxZone.Name = "cbxZone"
        Me.cbxZone.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbxZone.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cbxZone.Size = New System.Drawing.Size(194, 20)
        Me.cbxZone.TabIndex = 85
        '
        'lblCategory
        '
        Me.lblCategory.Location = New System.Drawing.Point(303, 63)
        Me.lblCategory.Name = "lblCategory"
        Me.lblCategory.Size = New System.Drawing.Size(43, 13)
        Me.lblCategory.TabIndex = 87
        Me.lblCategory.Text = "category"
        '
        'lblObject_type
        '
        Me.lblObject_type.Location = New System.Drawing.Point(3, 3)
        Me.lblObject_type.Name = "lblObject_type"
        Me.lblObject_type.Size = New System.Drawing.Size(55, 13)
        Me.lblObject_type.TabIndex = 77
        Me.lblObject_type.Text = "object type"
        '
        'cbxDepartment
        '
        Me.cbxDepartment.Enabled = False
        Me.cbxDepartment.Location = New System.Drawing.Point(403, 3)
        Me.cbxDepartment.Name = "cbxDepartment"
        Me.cbxDepartment.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbxDepartment.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cbxDepartment.Size = New System.Drawing.Size(194, 20)
        Me.cbxDepartment.TabIndex = 84
        '
        'lblZone
        '
        Me.lblZone.Location = New System.Drawing.Point(303, 33)
        Me.lblZone.Name = "lblZone"
        Me.lblZone.Size = New System.Drawing.Size(24, 13)
        Me.lblZone.TabIndex = 85
        Me.lblZone.Text = "Zone"
        '
        'lblDepartment
        '
        Me.lblDepartment.Location = New System.Drawing.Point(303, 3)
        Me.lblDepartment.Name = "lblDepartment"
        Me.lblDepartment.Size = New System.Drawing.Size(56, 13)
        Me.lblDepartment.TabIndex = 83
        Me.lblDepartment.Text = "department"
        '
        'lblMachine
        '
        Me.lblMachine.Location = New System.Drawing.Point(303, 93)
        Me.lblMachine.Name = "lblMachine"
        Me.lblMachine.Size = New System.Drawing.Size(39, 13)
        Me.lblMachine.TabIndex = 89
        Me.lblMachine.Text = "machine"
        '
        'btnEdit
        '
        Me.btnEdit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnEdit.Location = New System.Drawing.Point(837, 671)
        Me.btnEdit.Name = "btnEdit"
        Me.btnEdit.Size = New System.Drawing.Size(74, 24)
        Me.btnEdit.TabIndex = 91
        Me.btnEdit.Text = "Edit"
        '
        'btnCreate
        '
        Me.btnCreate.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCreate.Location = New System.Drawing.Point(917, 671)
        Me.btnCreate.Name = "btnCreate"
        Me.btnCreate.Size = New System.Drawing.Size(74, 24)
        Me.btnCreate.TabIndex = 92
        Me.btnCreate.Text = "Create"
        '
        'btnUpdate
        '
        Me.btnUpdate.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnUpdate.Location = New System.Drawing.Point(757, 671)
        Me.btnUpdate.Name = "btnUpdate"
        Me.btnUpdate.Size = New System.Drawing.Size(74, 24)
        Me.btnUpdate.TabIndex = 90
        Me.btnUpdate.Text = "Update"
        '
        'btnDelete
        '
        Me.btnDelete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDelete.Location = New System.Drawing.Point(677, 671)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(74, 24)
        Me.btnDelete.TabIndex = 89
        Me.btnDelete.TabStop = False
        Me.btnDelete.Text = "Delete"
        '
        'teStart_time
        '
        Me.teStart_time.EditValue = New Date(2017, 8, 8, 0, 0, 0, 0)
        Me.teStart_time.Location = New System.Drawing.Point(203, 33)
        Me.teStart_time.Name = "teStart_time"
        Me.teStart_time.Properties.BeepOnError = False
        Me.teStart_time.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.teStart_time.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.teStart_time.Properties.MaskSettings.Set("mask", "T")
        Me.teStart_time.Size = New System.Drawing.Size(94, 20)
        Me.teStart_time.TabIndex = 80
        '
        'teEnd_time
        '
        Me.teEnd_time.EditValue = New Date(2017, 8, 8, 0, 0, 0, 0)
        Me.teEnd_time.Location = New System.Drawing.Point(203, 63)
        Me.teEnd_time.Name = "teEnd_time"
        Me.teEnd_time.Properties.BeepOnError = False
        Me.teEnd_time.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.teEnd_time.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.teEnd_time.Properties.MaskSettings.Set("mask", "T")
        Me.teEnd_time.Size = New System.Drawing.Size(94, 20)
        Me.teEnd_time.TabIndex = 82
        '
        'cbxShift_code
        '
        Me.TableLayoutPanel2.SetColumnSpan(Me.cbxShift_code, 2)
        Me.cbxShift_code.Location = New System.Drawing.Point(103, 93)
        Me.cbxShift_code.Name = "cbxShift_code"
        Me.cbxShift_code.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbxShift_code.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cbxShift_code.Size = New System.Drawing.Size(194, 20)
        Me.cbxShift_code.TabIndex = 83
        '
        'deEnd_time
        '
        Me.deEnd_time.EditValue = Nothing
        Me.deEnd_time.Location = New System.Drawing.Point(103, 63)
        Me.deEnd_time.Name = "deEnd_time"
        Me.deEnd_time.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deEnd_time.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deEnd_time.Size = New System.Drawing.Size(94, 20)
        Me.deEnd_time.TabIndex = 81
        '
        'lblShift_code
        '
        Me.lblShift_code.Location = New System.Drawing.Point(3, 93)
        Me.lblShift_code.Name = "lblShift_code"
        Me.lblShift_code.Size = New System.Drawing.Size(47, 13)
        Me.lblShift_code.TabIndex = 81
        Me.lblShift_code.Text = "shift code"
        '
        'lblEnd_time
        '
        Me.lblEnd_time.Location = New System.Drawing.Point(3, 63)
        Me.lblEnd_time.Name = "lblEnd_time"
        Me.lblEnd_time.Size = New System.Drawing.Size(44, 13)
        Me.lblEnd_time.TabIndex = 80
        Me.lblEnd_time.Text = "end_time"
        '
        'lblStart_time
        '
        Me.lblStart_time.Location = New System.Drawing.Point(3, 33)
        Me.lblStart_time.Name = "lblStart_time"
        Me.lblStart_time.Size = New System.Drawing.Size(49, 13)
        Me.lblStart_time.TabIndex = 79
        Me.lblStart_time.Text = "start_time"
        '
        'deStart_time
        '
        Me.deStart_time.EditValue = Nothing
        Me.deStart_time.Location = New System.Drawing.Point(103, 33)
        Me.deStart_time.Name = "deStart_time"
        Me.deStart_time.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deStart_time.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deStart_time.Size = New System.Drawing.Size(94, 20)
        Me.deStart_time.TabIndex = 79
        '
        'cbxObject_type
        '
        Me.TableLayoutPanel2.SetColumnSpan(Me.cbxObject_type, 2)
        Me.cbxObject_type.Location = New System.Drawing.Point(103, 3)
        Me.cbxObject_type.Name = "cbxObject_type"
        Me.cbxObject_type.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbxObject_type.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cbxObject_type.Size = New System.Drawing.Size(194, 20)
        Me.cbxObject_type.TabIndex = 78
        '
        'btnApply_adjustment
        '
        Me.btnApply_adjustment.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnApply_adjustment.Location = New System.Drawing.Point(537, 671)
        Me.btnApply_adjustment.Name = "btnApply_adjustment"
        Me.btnApply_adjustment.Size = New System.Drawing.Size(134, 24)
        Me.btnApply_adjustment.TabIndex = 97
        Me.btnApply_adjustment.Text = "Apply adjustment"
        '
        'pbApply_adjustment
        '
        Me.pbApply_adjustment.Location = New System.Drawing.Point(403, 671)
        Me.pbApply_adjustment.Name = "pbApply_adjustment"
        Me.pbApply_adjustment.Size = New System.Drawing.Size(128, 23)
        Me.pbApply_adjustment.TabIndex = 100
        Me.pbApply_adjustment.Visible = False
        '
        'tabpWeekPlanning
        '
        Me.tabpWeekPlanning.Controls.Add(Me.TableLayoutPanel3)
        Me.tabpWeekPlanning.Location = New System.Drawing.Point(4, 22)
        Me.tabpWeekPlanning.Name = "tabpWeekPlanning"
        Me.tabpWeekPlanning.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpWeekPlanning.Size = New System.Drawing.Size(1000, 704)
        Me.tabpWeekPlanning.TabIndex = 3
        Me.tabpWeekPlanning.Text = "veckoplanering"
        Me.tabpWeekPlanning.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.ColumnCount = 8
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel3.Controls.Add(Me.btnWeekPlannerUpdate, 7, 5)
        Me.TableLayoutPanel3.Controls.Add(Me.lblWeekPlannerStopTime, 3, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.deWeekPlannerStopTime, 4, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.teWeekPlannerStopTime, 5, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.lblWeekPlannerStartTime, 0, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.lblWeekPlannerLineNo, 0, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.cmbWeekPlannerCalendar, 1, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.lblWeekPlannerCalendar, 0, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.gcWeekPlanner, 0, 4)
        Me.TableLayoutPanel3.Controls.Add(Me.deWeekPlannerStartTime, 1, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.teWeekPlannerStartTime, 2, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.ccbeWeekPlannerMachines, 1, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.btnWeekPlannerLoadData, 2, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.ceUseSmartSelection, 5, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.lblUseSmartSelection, 3, 3)
        Me.TableLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 6
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(994, 698)
        Me.TableLayoutPanel3.TabIndex = 0
        '
        'btnWeekPlannerUpdate
        '
        Me.btnWeekPlannerUpdate.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnWeekPlannerUpdate.Location = New System.Drawing.Point(897, 671)
        Me.btnWeekPlannerUpdate.Name = "btnWeekPlannerUpdate"
        Me.btnWeekPlannerUpdate.Size = New System.Drawing.Size(94, 24)
        Me.btnWeekPlannerUpdate.TabIndex = 110
        Me.btnWeekPlannerUpdate.Text = "update"
        '
        'lblWeekPlannerStopTime
        '
        Me.lblWeekPlannerStopTime.Location = New System.Drawing.Point(303, 63)
        Me.lblWeekPlannerStopTime.Name = "lblWeekPlannerStopTime"
        Me.lblWeekPlannerStopTime.Size = New System.Drawing.Size(46, 13)
        Me.lblWeekPlannerStopTime.TabIndex = 105
        Me.lblWeekPlannerStopTime.Text = "stop date"
        '
        'deWeekPlannerStopTime
        '
        Me.deWeekPlannerStopTime.EditValue = Nothing
        Me.deWeekPlannerStopTime.Location = New System.Drawing.Point(403, 63)
        Me.deWeekPlannerStopTime.Name = "deWeekPlannerStopTime"
        Me.deWeekPlannerStopTime.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deWeekPlannerStopTime.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deWeekPlannerStopTime.Size = New System.Drawing.Size(94, 20)
        Me.deWeekPlannerStopTime.TabIndex = 106
        '
        'teWeekPlannerStopTime
        '
        Me.teWeekPlannerStopTime.EditValue = New Date(2022, 8, 30, 0, 0, 0, 0)
        Me.teWeekPlannerStopTime.Location = New System.Drawing.Point(503, 63)
        Me.teWeekPlannerStopTime.Name = "teWeekPlannerStopTime"
        Me.teWeekPlannerStopTime.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.teWeekPlannerStopTime.Size = New System.Drawing.Size(94, 20)
        Me.teWeekPlannerStopTime.TabIndex = 107
        '
        'lblWeekPlannerStartTime
        '
        Me.lblWeekPlannerStartTime.Location = New System.Drawing.Point(3, 63)
        Me.lblWeekPlannerStartTime.Name = "lblWeekPlannerStartTime"
        Me.lblWeekPlannerStartTime.Size = New System.Drawing.Size(48, 13)
        Me.lblWeekPlannerStartTime.TabIndex = 102
        Me.lblWeekPlannerStartTime.Text = "start date"
        '
        'lblWeekPlannerLineNo
        '
        Me.lblWeekPlannerLineNo.Location = New System.Drawing.Point(3, 33)
        Me.lblWeekPlannerLineNo.Name = "lblWeekPlannerLineNo"
        Me.lblWeekPlannerLineNo.Size = New System.Drawing.Size(31, 13)
        Me.lblWeekPlannerLineNo.TabIndex = 100
        Me.lblWeekPlannerLineNo.Text = "line no"
        '
        'cmbWeekPlannerCalendar
        '
        Me.TableLayoutPanel3.SetColumnSpan(Me.cmbWeekPlannerCalendar, 2)
        Me.cmbWeekPlannerCalendar.Location = New System.Drawing.Point(103, 3)
        Me.cmbWeekPlannerCalendar.Name = "cmbWeekPlannerCalendar"
        Me.cmbWeekPlannerCalendar.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbWeekPlannerCalendar.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbWeekPlannerCalendar.Size = New System.Drawing.Size(194, 20)
        Me.cmbWeekPlannerCalendar.TabIndex = 97
        '
        'lblWeekPlannerCalendar
        '
        Me.lblWeekPlannerCalendar.Location = New System.Drawing.Point(3, 3)
        Me.lblWeekPlannerCalendar.Name = "lblWeekPlannerCalendar"
        Me.lblWeekPlannerCalendar.Size = New System.Drawing.Size(41, 13)
        Me.lblWeekPlannerCalendar.TabIndex = 98
        Me.lblWeekPlannerCalendar.Text = "calendar"
        '
        'gcWeekPlanner
        '
        Me.TableLayoutPanel3.SetColumnSpan(Me.gcWeekPlanner, 8)
        Me.gcWeekPlanner.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcWeekPlanner.Location = New System.Drawing.Point(3, 123)
        Me.gcWeekPlanner.MainView = Me.gvWeekPlanner
        Me.gcWeekPlanner.Name = "gcWeekPlanner"
        Me.gcWeekPlanner.Size = New System.Drawing.Size(988, 542)
        Me.gcWeekPlanner.TabIndex = 0
        Me.gcWeekPlanner.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvWeekPlanner})
        '
        'gvWeekPlanner
        '
        Me.gvWeekPlanner.GridControl = Me.gcWeekPlanner
        Me.gvWeekPlanner.Name = "gvWeekPlanner"
        Me.gvWeekPlanner.OptionsView.ShowGroupPanel = False
        '
        'deWeekPlannerStartTime
        '
        Me.deWeekPlannerStartTime.EditValue = Nothing
        Me.deWeekPlannerStartTime.Location = New System.Drawing.Point(103, 63)
        Me.deWeekPlannerStartTime.Name = "deWeekPlannerStartTime"
        Me.deWeekPlannerStartTime.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deWeekPlannerStartTime.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deWeekPlannerStartTime.Size = New System.Drawing.Size(94, 20)
        Me.deWeekPlannerStartTime.TabIndex = 103
        '
        'teWeekPlannerStartTime
        '
        Me.teWeekPlannerStartTime.EditValue = New Date(2022, 8, 30, 0, 0, 0, 0)
        Me.teWeekPlannerStartTime.Location = New System.Drawing.Point(203, 63)
        Me.teWeekPlannerStartTime.Name = "teWeekPlannerStartTime"
        Me.teWeekPlannerStartTime.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.teWeekPlannerStartTime.Size = New System.Drawing.Size(94, 20)
        Me.teWeekPlannerStartTime.TabIndex = 104
        '
        'ccbeWeekPlannerMachines
        '
        Me.TableLayoutPanel3.SetColumnSpan(Me.ccbeWeekPlannerMachines, 2)
        Me.ccbeWeekPlannerMachines.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ccbeWeekPlannerMachines.Location = New System.Drawing.Point(103, 33)
        Me.ccbeWeekPlannerMachines.Name = "ccbeWeekPlannerMachines"
        Me.ccbeWeekPlannerMachines.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ccbeWeekPlannerMachines.Size = New System.Drawing.Size(194, 20)
        Me.ccbeWeekPlannerMachines.TabIndex = 108
        '
        'btnWeekPlannerLoadData
        '
        Me.btnWeekPlannerLoadData.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnWeekPlannerLoadData.Location = New System.Drawing.Point(203, 93)
        Me.btnWeekPlannerLoadData.Name = "btnWeekPlannerLoadData"
        Me.btnWeekPlannerLoadData.Size = New System.Drawing.Size(94, 24)
        Me.btnWeekPlannerLoadData.TabIndex = 109
        Me.btnWeekPlannerLoadData.Text = "load"
        '
        'ceUseSmartSelection
        '
        Me.ceUseSmartSelection.EditValue = True
        Me.ceUseSmartSelection.Location = New System.Drawing.Point(503, 93)
        Me.ceUseSmartSelection.Name = "ceUseSmartSelection"
        Me.ceUseSmartSelection.Properties.Caption = ""
        Me.ceUseSmartSelection.Size = New System.Drawing.Size(75, 20)
        Me.ceUseSmartSelection.TabIndex = 111
        '
        'lblUseSmartSelection
        '
        Me.TableLayoutPanel3.SetColumnSpan(Me.lblUseSmartSelection, 2)
        Me.lblUseSmartSelection.Location = New System.Drawing.Point(303, 93)
        Me.lblUseSmartSelection.Name = "lblUseSmartSelection"
        Me.lblUseSmartSelection.Size = New System.Drawing.Size(121, 13)
        Me.lblUseSmartSelection.TabIndex = 112
        Me.lblUseSmartSelection.Text = "använd smart selektering"
        '
        'tmrApply_adjustments
        '
        Me.tmrApply_adjustments.Interval = 333
        '
        'frmCalendar_adjustment2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1008, 730)
        Me.Controls.Add(Me.tabCalendar)
        Me.IconOptions.Icon = CType(resources.GetObject("frmCalendar_adjustment2.IconOptions.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(1010, 762)
        Me.Name = "frmCalendar_adjustment2"
        Me.Text = "frmCalendar_adjustment2"
        Me.tabCalendar.ResumeLayout(False)
        Me.tabpCalendar.ResumeLayout(False)
        CType(Me.scCalendar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ssCalendar_storeage, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabpStandard.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        CType(Me.gcCalendar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvCalendar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceStandard.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabpAdmin.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        CType(Me.cmbLine.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbCalendar.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcAdmin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvAdmin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbxMachine.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbxCategory.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceAdmin.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbxZone.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbxDepartment.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.teStart_time.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.teEnd_time.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbxShift_code.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deEnd_time.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deEnd_time.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deStart_time.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deStart_time.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbxObject_type.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabpWeekPlanning.ResumeLayout(False)
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.TableLayoutPanel3.PerformLayout()
        CType(Me.deWeekPlannerStopTime.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deWeekPlannerStopTime.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.teWeekPlannerStopTime.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbWeekPlannerCalendar.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcWeekPlanner, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvWeekPlanner, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deWeekPlannerStartTime.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deWeekPlannerStartTime.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.teWeekPlannerStartTime.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ccbeWeekPlannerMachines.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceUseSmartSelection.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
