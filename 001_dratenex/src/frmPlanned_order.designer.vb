Partial Class frmPlanned_order
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPlanned_order))
        Me.gpbPlanned_order_head = New System.Windows.Forms.GroupBox()
        Me.gnxMachines = New System.Windows.Forms.GroupBox()
        Me.cbxMachines = New System.Windows.Forms.ComboBox()
        Me.btnChoose_machine = New System.Windows.Forms.Button()
        Me.btnPlanned_order_delete = New System.Windows.Forms.Button()
        Me.btnPlanned_order_update = New System.Windows.Forms.Button()
        Me.btnPlanned_order_create = New System.Windows.Forms.Button()
        Me.gpbPlanned_order_operation_head = New System.Windows.Forms.GroupBox()
        Me.lblPlanned_order_operation_man_factor_run = New System.Windows.Forms.Label()
        Me.lblPlanned_order_operation_man_setup_time = New System.Windows.Forms.Label()
        Me.lblPlanned_order_operation_end_date = New System.Windows.Forms.Label()
        Me.pnlPlanned_order_operation10 = New System.Windows.Forms.Panel()
        Me.tePlanned_order_operation_stop_time10 = New DevExpress.XtraEditors.TimeEdit()
        Me.tePlanned_order_operation_start_time10 = New DevExpress.XtraEditors.TimeEdit()
        Me.txtPlanned_order_operation_man_factor_run10 = New System.Windows.Forms.TextBox()
        Me.txtPlanned_order_operation_man_setup_time10 = New System.Windows.Forms.TextBox()
        Me.dtpPlanned_order_operation_end_date10 = New System.Windows.Forms.DateTimePicker()
        Me.txtPlanned_order_operation_op_no10 = New System.Windows.Forms.TextBox()
        Me.txtPlanned_order_operation_op_description10 = New System.Windows.Forms.TextBox()
        Me.dtpPlanned_order_operation_start_date10 = New System.Windows.Forms.DateTimePicker()
        Me.txtPlanned_order_operation_planned_qty10 = New System.Windows.Forms.TextBox()
        Me.txtPlanned_order_operation_part_description10 = New System.Windows.Forms.TextBox()
        Me.txtPlanned_order_operation_plan_setup10 = New System.Windows.Forms.TextBox()
        Me.txtPlanned_order_operation_planned_unit_time10 = New System.Windows.Forms.TextBox()
        Me.pnlPlanned_order_operation9 = New System.Windows.Forms.Panel()
        Me.tePlanned_order_operation_stop_time9 = New DevExpress.XtraEditors.TimeEdit()
        Me.tePlanned_order_operation_start_time9 = New DevExpress.XtraEditors.TimeEdit()
        Me.txtPlanned_order_operation_man_factor_run9 = New System.Windows.Forms.TextBox()
        Me.txtPlanned_order_operation_man_setup_time9 = New System.Windows.Forms.TextBox()
        Me.dtpPlanned_order_operation_end_date9 = New System.Windows.Forms.DateTimePicker()
        Me.txtPlanned_order_operation_op_no9 = New System.Windows.Forms.TextBox()
        Me.txtPlanned_order_operation_op_description9 = New System.Windows.Forms.TextBox()
        Me.dtpPlanned_order_operation_start_date9 = New System.Windows.Forms.DateTimePicker()
        Me.txtPlanned_order_operation_planned_qty9 = New System.Windows.Forms.TextBox()
        Me.txtPlanned_order_operation_part_description9 = New System.Windows.Forms.TextBox()
        Me.txtPlanned_order_operation_plan_setup9 = New System.Windows.Forms.TextBox()
        Me.txtPlanned_order_operation_planned_unit_time9 = New System.Windows.Forms.TextBox()
        Me.pnlPlanned_order_operation8 = New System.Windows.Forms.Panel()
        Me.tePlanned_order_operation_stop_time8 = New DevExpress.XtraEditors.TimeEdit()
        Me.tePlanned_order_operation_start_time8 = New DevExpress.XtraEditors.TimeEdit()
        Me.txtPlanned_order_operation_man_factor_run8 = New System.Windows.Forms.TextBox()
        Me.txtPlanned_order_operation_man_setup_time8 = New System.Windows.Forms.TextBox()
        Me.dtpPlanned_order_operation_end_date8 = New System.Windows.Forms.DateTimePicker()
        Me.txtPlanned_order_operation_op_no8 = New System.Windows.Forms.TextBox()
        Me.txtPlanned_order_operation_op_description8 = New System.Windows.Forms.TextBox()
        Me.dtpPlanned_order_operation_start_date8 = New System.Windows.Forms.DateTimePicker()
        Me.txtPlanned_order_operation_planned_qty8 = New System.Windows.Forms.TextBox()
        Me.txtPlanned_order_operation_part_description8 = New System.Windows.Forms.TextBox()
        Me.txtPlanned_order_operation_plan_setup8 = New System.Windows.Forms.TextBox()
        Me.txtPlanned_order_operation_planned_unit_time8 = New System.Windows.Forms.TextBox()
        Me.pnlPlanned_order_operation7 = New System.Windows.Forms.Panel()
        Me.tePlanned_order_operation_stop_time7 = New DevExpress.XtraEditors.TimeEdit()
        Me.tePlanned_order_operation_start_time7 = New DevExpress.XtraEditors.TimeEdit()
        Me.txtPlanned_order_operation_man_factor_run7 = New System.Windows.Forms.TextBox()
        Me.txtPlanned_order_operation_man_setup_time7 = New System.Windows.Forms.TextBox()
        Me.dtpPlanned_order_operation_end_date7 = New System.Windows.Forms.DateTimePicker()
        Me.txtPlanned_order_operation_op_no7 = New System.Windows.Forms.TextBox()
        Me.txtPlanned_order_operation_op_description7 = New System.Windows.Forms.TextBox()
        Me.dtpPlanned_order_operation_start_date7 = New System.Windows.Forms.DateTimePicker()
        Me.txtPlanned_order_operation_planned_qty7 = New System.Windows.Forms.TextBox()
        Me.txtPlanned_order_operation_part_description7 = New System.Windows.Forms.TextBox()
        Me.txtPlanned_order_operation_plan_setup7 = New System.Windows.Forms.TextBox()
        Me.txtPlanned_order_operation_planned_unit_time7 = New System.Windows.Forms.TextBox()
        Me.pnlPlanned_order_operation6 = New System.Windows.Forms.Panel()
        Me.tePlanned_order_operation_stop_time6 = New DevExpress.XtraEditors.TimeEdit()
        Me.tePlanned_order_operation_start_time6 = New DevExpress.XtraEditors.TimeEdit()
        Me.txtPlanned_order_operation_man_factor_run6 = New System.Windows.Forms.TextBox()
        Me.txtPlanned_order_operation_man_setup_time6 = New System.Windows.Forms.TextBox()
        Me.dtpPlanned_order_operation_end_date6 = New System.Windows.Forms.DateTimePicker()
        Me.txtPlanned_order_operation_op_no6 = New System.Windows.Forms.TextBox()
        Me.txtPlanned_order_operation_op_description6 = New System.Windows.Forms.TextBox()
        Me.dtpPlanned_order_operation_start_date6 = New System.Windows.Forms.DateTimePicker()
        Me.txtPlanned_order_operation_planned_qty6 = New System.Windows.Forms.TextBox()
        Me.txtPlanned_order_operation_part_description6 = New System.Windows.Forms.TextBox()
        Me.txtPlanned_order_operation_plan_setup6 = New System.Windows.Forms.TextBox()
        Me.txtPlanned_order_operation_planned_unit_time6 = New System.Windows.Forms.TextBox()
        Me.pnlPlanned_order_operation5 = New System.Windows.Forms.Panel()
        Me.tePlanned_order_operation_stop_time5 = New DevExpress.XtraEditors.TimeEdit()
        Me.tePlanned_order_operation_start_time5 = New DevExpress.XtraEditors.TimeEdit()
        Me.txtPlanned_order_operation_man_factor_run5 = New System.Windows.Forms.TextBox()
        Me.txtPlanned_order_operation_man_setup_time5 = New System.Windows.Forms.TextBox()
        Me.dtpPlanned_order_operation_end_date5 = New System.Windows.Forms.DateTimePicker()
        Me.txtPlanned_order_operation_op_no5 = New System.Windows.Forms.TextBox()
        Me.txtPlanned_order_operation_op_description5 = New System.Windows.Forms.TextBox()
        Me.dtpPlanned_order_operation_start_date5 = New System.Windows.Forms.DateTimePicker()
        Me.txtPlanned_order_operation_planned_qty5 = New System.Windows.Forms.TextBox()
        Me.txtPlanned_order_operation_part_description5 = New System.Windows.Forms.TextBox()
        Me.txtPlanned_order_operation_plan_setup5 = New System.Windows.Forms.TextBox()
        Me.txtPlanned_order_operation_planned_unit_time5 = New System.Windows.Forms.TextBox()
        Me.pnlPlanned_order_operation4 = New System.Windows.Forms.Panel()
        Me.tePlanned_order_operation_stop_time4 = New DevExpress.XtraEditors.TimeEdit()
        Me.tePlanned_order_operation_start_time4 = New DevExpress.XtraEditors.TimeEdit()
        Me.txtPlanned_order_operation_man_factor_run4 = New System.Windows.Forms.TextBox()
        Me.txtPlanned_order_operation_man_setup_time4 = New System.Windows.Forms.TextBox()
        Me.dtpPlanned_order_operation_end_date4 = New System.Windows.Forms.DateTimePicker()
        Me.txtPlanned_order_operation_op_no4 = New System.Windows.Forms.TextBox()
        Me.txtPlanned_order_operation_op_description4 = New System.Windows.Forms.TextBox()
        Me.dtpPlanned_order_operation_start_date4 = New System.Windows.Forms.DateTimePicker()
        Me.txtPlanned_order_operation_planned_qty4 = New System.Windows.Forms.TextBox()
        Me.txtPlanned_order_operation_part_description4 = New System.Windows.Forms.TextBox()
        Me.txtPlanned_order_operation_plan_setup4 = New System.Windows.Forms.TextBox()
        Me.txtPlanned_order_operation_planned_unit_time4 = New System.Windows.Forms.TextBox()
        Me.pnlPlanned_order_operation3 = New System.Windows.Forms.Panel()
        Me.tePlanned_order_operation_stop_time3 = New DevExpress.XtraEditors.TimeEdit()
        Me.tePlanned_order_operation_start_time3 = New DevExpress.XtraEditors.TimeEdit()
        Me.txtPlanned_order_operation_man_factor_run3 = New System.Windows.Forms.TextBox()
        Me.txtPlanned_order_operation_man_setup_time3 = New System.Windows.Forms.TextBox()
        Me.dtpPlanned_order_operation_end_date3 = New System.Windows.Forms.DateTimePicker()
        Me.txtPlanned_order_operation_op_no3 = New System.Windows.Forms.TextBox()
        Me.txtPlanned_order_operation_op_description3 = New System.Windows.Forms.TextBox()
        Me.dtpPlanned_order_operation_start_date3 = New System.Windows.Forms.DateTimePicker()
        Me.txtPlanned_order_operation_planned_qty3 = New System.Windows.Forms.TextBox()
        Me.txtPlanned_order_operation_part_description3 = New System.Windows.Forms.TextBox()
        Me.txtPlanned_order_operation_plan_setup3 = New System.Windows.Forms.TextBox()
        Me.txtPlanned_order_operation_planned_unit_time3 = New System.Windows.Forms.TextBox()
        Me.pnlPlanned_order_operation2 = New System.Windows.Forms.Panel()
        Me.tePlanned_order_operation_stop_time2 = New DevExpress.XtraEditors.TimeEdit()
        Me.tePlanned_order_operation_start_time2 = New DevExpress.XtraEditors.TimeEdit()
        Me.txtPlanned_order_operation_man_factor_run2 = New System.Windows.Forms.TextBox()
        Me.txtPlanned_order_operation_man_setup_time2 = New System.Windows.Forms.TextBox()
        Me.dtpPlanned_order_operation_end_date2 = New System.Windows.Forms.DateTimePicker()
        Me.txtPlanned_order_operation_op_no2 = New System.Windows.Forms.TextBox()
        Me.txtPlanned_order_operation_op_description2 = New System.Windows.Forms.TextBox()
        Me.dtpPlanned_order_operation_start_date2 = New System.Windows.Forms.DateTimePicker()
        Me.txtPlanned_order_operation_planned_qty2 = New System.Windows.Forms.TextBox()
        Me.txtPlanned_order_operation_part_description2 = New System.Windows.Forms.TextBox()
        Me.txtPlanned_order_operation_plan_setup2 = New System.Windows.Forms.TextBox()
        Me.txtPlanned_order_operation_planned_unit_time2 = New System.Windows.Forms.TextBox()
        Me.pnlPlanned_order_operation1 = New System.Windows.Forms.Panel()
        Me.tePlanned_order_operation_stop_time1 = New DevExpress.XtraEditors.TimeEdit()
        Me.txtPlanned_order_operation_man_factor_run1 = New System.Windows.Forms.TextBox()
        Me.tePlanned_order_operation_start_time1 = New DevExpress.XtraEditors.TimeEdit()
        Me.txtPlanned_order_operation_man_setup_time1 = New System.Windows.Forms.TextBox()
        Me.dtpPlanned_order_operation_end_date1 = New System.Windows.Forms.DateTimePicker()
        Me.txtPlanned_order_operation_op_no1 = New System.Windows.Forms.TextBox()
        Me.txtPlanned_order_operation_part_description1 = New System.Windows.Forms.TextBox()
        Me.txtPlanned_order_operation_op_description1 = New System.Windows.Forms.TextBox()
        Me.txtPlanned_order_operation_planned_qty1 = New System.Windows.Forms.TextBox()
        Me.txtPlanned_order_operation_plan_setup1 = New System.Windows.Forms.TextBox()
        Me.txtPlanned_order_operation_planned_unit_time1 = New System.Windows.Forms.TextBox()
        Me.dtpPlanned_order_operation_start_date1 = New System.Windows.Forms.DateTimePicker()
        Me.lblPlanned_order_operation_planned_unit_time = New System.Windows.Forms.Label()
        Me.lblPlanned_order_operation_plan_setup = New System.Windows.Forms.Label()
        Me.lblPlanned_order_operation_part_description = New System.Windows.Forms.Label()
        Me.lblPlanned_order_operation_planned_qty = New System.Windows.Forms.Label()
        Me.lblPlanned_order_operation_op_description = New System.Windows.Forms.Label()
        Me.lblPlanned_order_operation_machine = New System.Windows.Forms.Label()
        Me.lblPlanned_order_operation_start_date = New System.Windows.Forms.Label()
        Me.lblPlanned_order_operation_op_no = New System.Windows.Forms.Label()
        Me.gpbPlanned_order_part_head = New System.Windows.Forms.GroupBox()
        Me.btnAdmin_parts = New System.Windows.Forms.Button()
        Me.teStop_time = New DevExpress.XtraEditors.TimeEdit()
        Me.teStart_time = New DevExpress.XtraEditors.TimeEdit()
        Me.dtpStop_date = New System.Windows.Forms.DateTimePicker()
        Me.lblPlanned_order_part_end_date = New System.Windows.Forms.Label()
        Me.btnSearch_part = New System.Windows.Forms.Button()
        Me.txtPlanned_order_work_order_no = New System.Windows.Forms.TextBox()
        Me.lblPlanned_order_work_order_no = New System.Windows.Forms.Label()
        Me.btnPlanned_order_create_operation = New System.Windows.Forms.Button()
        Me.dtpStart_date = New System.Windows.Forms.DateTimePicker()
        Me.txtPlanned_order_part_quantity = New System.Windows.Forms.TextBox()
        Me.lblPlanned_order_part_quantity = New System.Windows.Forms.Label()
        Me.lblPlanned_order_part_start_date = New System.Windows.Forms.Label()
        Me.btnPlanned_order_search = New System.Windows.Forms.Button()
        Me.lblPlanned_order_part_description = New System.Windows.Forms.Label()
        Me.txtPlanned_order_part_no = New System.Windows.Forms.TextBox()
        Me.lblPlanned_order_part_no = New System.Windows.Forms.Label()
        Me.btnPlanned_order_cancel = New System.Windows.Forms.Button()
        Me.ssMgr = New DevExpress.XtraSplashScreen.SplashScreenManager(Me, GetType(WaitForm1), True, True)
        Me.cmbMachine1 = New System.Windows.Forms.ComboBox()
        Me.cmbMachine2 = New System.Windows.Forms.ComboBox()
        Me.cmbMachine3 = New System.Windows.Forms.ComboBox()
        Me.cmbMachine4 = New System.Windows.Forms.ComboBox()
        Me.cmbMachine5 = New System.Windows.Forms.ComboBox()
        Me.cmbMachine6 = New System.Windows.Forms.ComboBox()
        Me.cmbMachine7 = New System.Windows.Forms.ComboBox()
        Me.cmbMachine8 = New System.Windows.Forms.ComboBox()
        Me.cmbMachine9 = New System.Windows.Forms.ComboBox()
        Me.cmbMachine10 = New System.Windows.Forms.ComboBox()
        Me.gpbPlanned_order_head.SuspendLayout()
        Me.gnxMachines.SuspendLayout()
        Me.gpbPlanned_order_operation_head.SuspendLayout()
        Me.pnlPlanned_order_operation10.SuspendLayout()
        CType(Me.tePlanned_order_operation_stop_time10.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tePlanned_order_operation_start_time10.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlPlanned_order_operation9.SuspendLayout()
        CType(Me.tePlanned_order_operation_stop_time9.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tePlanned_order_operation_start_time9.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlPlanned_order_operation8.SuspendLayout()
        CType(Me.tePlanned_order_operation_stop_time8.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tePlanned_order_operation_start_time8.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlPlanned_order_operation7.SuspendLayout()
        CType(Me.tePlanned_order_operation_stop_time7.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tePlanned_order_operation_start_time7.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlPlanned_order_operation6.SuspendLayout()
        CType(Me.tePlanned_order_operation_stop_time6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tePlanned_order_operation_start_time6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlPlanned_order_operation5.SuspendLayout()
        CType(Me.tePlanned_order_operation_stop_time5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tePlanned_order_operation_start_time5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlPlanned_order_operation4.SuspendLayout()
        CType(Me.tePlanned_order_operation_stop_time4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tePlanned_order_operation_start_time4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlPlanned_order_operation3.SuspendLayout()
        CType(Me.tePlanned_order_operation_stop_time3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tePlanned_order_operation_start_time3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlPlanned_order_operation2.SuspendLayout()
        CType(Me.tePlanned_order_operation_stop_time2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tePlanned_order_operation_start_time2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlPlanned_order_operation1.SuspendLayout()
        CType(Me.tePlanned_order_operation_stop_time1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tePlanned_order_operation_start_time1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbPlanned_order_part_head.SuspendLayout()
        CType(Me.teStop_time.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.teStart_time.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'gpbPlanned_order_head
        '
        Me.gpbPlanned_order_head.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                        Or System.Windows.Forms.AnchorStyles.Left) _
                        Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.gpbPlanned_order_head.Controls.Add(Me.gnxMachines)
        Me.gpbPlanned_order_head.Controls.Add(Me.btnPlanned_order_delete)
        Me.gpbPlanned_order_head.Controls.Add(Me.btnPlanned_order_update)
        Me.gpbPlanned_order_head.Controls.Add(Me.btnPlanned_order_create)
        Me.gpbPlanned_order_head.Controls.Add(Me.gpbPlanned_order_operation_head)
        Me.gpbPlanned_order_head.Controls.Add(Me.gpbPlanned_order_part_head)
        Me.gpbPlanned_order_head.Location = New System.Drawing.Point(2, 0)
        Me.gpbPlanned_order_head.Name = "gpbPlanned_order_head"
        Me.gpbPlanned_order_head.Size = New System.Drawing.Size(1002, 689)
        Me.gpbPlanned_order_head.TabIndex = 0
        Me.gpbPlanned_order_head.TabStop = False
        '
        'gnxMachines
        '
        Me.gnxMachines.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gnxMachines.Controls.Add(Me.cbxMachines)
        Me.gnxMachines.Controls.Add(Me.btnChoose_machine)
        Me.gnxMachines.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.gnxMachines.Location = New System.Drawing.Point(6, 12)
        Me.gnxMachines.Name = "gnxMachines"
        Me.gnxMachines.Size = New System.Drawing.Size(988, 63)
        Me.gnxMachines.TabIndex = 100
        Me.gnxMachines.TabStop = False
        Me.gnxMachines.Text = "Machine"
        '
        'cbxMachines
        '
        Me.cbxMachines.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxMachines.FormattingEnabled = True
        Me.cbxMachines.Location = New System.Drawing.Point(55, 26)
        Me.cbxMachines.Name = "cbxMachines"
        Me.cbxMachines.Size = New System.Drawing.Size(158, 24)
        Me.cbxMachines.TabIndex = 1
        '
        'btnChoose_machine
        '
        Me.btnChoose_machine.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.btnChoose_machine.Location = New System.Drawing.Point(226, 27)
        Me.btnChoose_machine.Name = "btnChoose_machine"
        Me.btnChoose_machine.Size = New System.Drawing.Size(75, 23)
        Me.btnChoose_machine.TabIndex = 2
        Me.btnChoose_machine.Text = "Choose"
        Me.btnChoose_machine.UseVisualStyleBackColor = True
        '
        'btnPlanned_order_delete
        '
        Me.btnPlanned_order_delete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPlanned_order_delete.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPlanned_order_delete.Location = New System.Drawing.Point(548, 660)
        Me.btnPlanned_order_delete.Name = "btnPlanned_order_delete"
        Me.btnPlanned_order_delete.Size = New System.Drawing.Size(132, 23)
        Me.btnPlanned_order_delete.TabIndex = 98
        Me.btnPlanned_order_delete.Text = "Delete order"
        Me.btnPlanned_order_delete.UseVisualStyleBackColor = True
        '
        'btnPlanned_order_update
        '
        Me.btnPlanned_order_update.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPlanned_order_update.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPlanned_order_update.Location = New System.Drawing.Point(699, 660)
        Me.btnPlanned_order_update.Name = "btnPlanned_order_update"
        Me.btnPlanned_order_update.Size = New System.Drawing.Size(132, 23)
        Me.btnPlanned_order_update.TabIndex = 98
        Me.btnPlanned_order_update.Text = "Update order"
        Me.btnPlanned_order_update.UseVisualStyleBackColor = True
        '
        'btnPlanned_order_create
        '
        Me.btnPlanned_order_create.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPlanned_order_create.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPlanned_order_create.Location = New System.Drawing.Point(854, 660)
        Me.btnPlanned_order_create.Name = "btnPlanned_order_create"
        Me.btnPlanned_order_create.Size = New System.Drawing.Size(132, 23)
        Me.btnPlanned_order_create.TabIndex = 99
        Me.btnPlanned_order_create.Text = "Create order"
        Me.btnPlanned_order_create.UseVisualStyleBackColor = True
        '
        'gpbPlanned_order_operation_head
        '
        Me.gpbPlanned_order_operation_head.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbPlanned_order_operation_head.Controls.Add(Me.lblPlanned_order_operation_man_factor_run)
        Me.gpbPlanned_order_operation_head.Controls.Add(Me.lblPlanned_order_operation_man_setup_time)
        Me.gpbPlanned_order_operation_head.Controls.Add(Me.lblPlanned_order_operation_end_date)
        Me.gpbPlanned_order_operation_head.Controls.Add(Me.pnlPlanned_order_operation10)
        Me.gpbPlanned_order_operation_head.Controls.Add(Me.pnlPlanned_order_operation9)
        Me.gpbPlanned_order_operation_head.Controls.Add(Me.pnlPlanned_order_operation8)
        Me.gpbPlanned_order_operation_head.Controls.Add(Me.pnlPlanned_order_operation7)
        Me.gpbPlanned_order_operation_head.Controls.Add(Me.pnlPlanned_order_operation6)
        Me.gpbPlanned_order_operation_head.Controls.Add(Me.pnlPlanned_order_operation5)
        Me.gpbPlanned_order_operation_head.Controls.Add(Me.pnlPlanned_order_operation4)
        Me.gpbPlanned_order_operation_head.Controls.Add(Me.pnlPlanned_order_operation3)
        Me.gpbPlanned_order_operation_head.Controls.Add(Me.pnlPlanned_order_operation2)
        Me.gpbPlanned_order_operation_head.Controls.Add(Me.pnlPlanned_order_operation1)
        Me.gpbPlanned_order_operation_head.Controls.Add(Me.lblPlanned_order_operation_planned_unit_time)
        Me.gpbPlanned_order_operation_head.Controls.Add(Me.lblPlanned_order_operation_plan_setup)
        Me.gpbPlanned_order_operation_head.Controls.Add(Me.lblPlanned_order_operation_part_description)
        Me.gpbPlanned_order_operation_head.Controls.Add(Me.lblPlanned_order_operation_planned_qty)
        Me.gpbPlanned_order_operation_head.Controls.Add(Me.lblPlanned_order_operation_op_description)
        Me.gpbPlanned_order_operation_head.Controls.Add(Me.lblPlanned_order_operation_machine)
        Me.gpbPlanned_order_operation_head.Controls.Add(Me.lblPlanned_order_operation_start_date)
        Me.gpbPlanned_order_operation_head.Controls.Add(Me.lblPlanned_order_operation_op_no)
        Me.gpbPlanned_order_operation_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbPlanned_order_operation_head.Location = New System.Drawing.Point(6, 189)
        Me.gpbPlanned_order_operation_head.Name = "gpbPlanned_order_operation_head"
        Me.gpbPlanned_order_operation_head.Size = New System.Drawing.Size(988, 456)
        Me.gpbPlanned_order_operation_head.TabIndex = 1
        Me.gpbPlanned_order_operation_head.TabStop = False
        Me.gpbPlanned_order_operation_head.Text = "Operation"
        '
        'lblPlanned_order_operation_man_factor_run
        '
        Me.lblPlanned_order_operation_man_factor_run.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPlanned_order_operation_man_factor_run.Location = New System.Drawing.Point(807, 8)
        Me.lblPlanned_order_operation_man_factor_run.Name = "lblPlanned_order_operation_man_factor_run"
        Me.lblPlanned_order_operation_man_factor_run.Size = New System.Drawing.Size(56, 65)
        Me.lblPlanned_order_operation_man_factor_run.TabIndex = 113
        Me.lblPlanned_order_operation_man_factor_run.Text = "Man.run time"
        Me.lblPlanned_order_operation_man_factor_run.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'lblPlanned_order_operation_man_setup_time
        '
        Me.lblPlanned_order_operation_man_setup_time.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPlanned_order_operation_man_setup_time.Location = New System.Drawing.Point(745, 8)
        Me.lblPlanned_order_operation_man_setup_time.Name = "lblPlanned_order_operation_man_setup_time"
        Me.lblPlanned_order_operation_man_setup_time.Size = New System.Drawing.Size(64, 65)
        Me.lblPlanned_order_operation_man_setup_time.TabIndex = 112
        Me.lblPlanned_order_operation_man_setup_time.Text = "Man.setup time"
        Me.lblPlanned_order_operation_man_setup_time.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'lblPlanned_order_operation_end_date
        '
        Me.lblPlanned_order_operation_end_date.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPlanned_order_operation_end_date.Location = New System.Drawing.Point(393, 22)
        Me.lblPlanned_order_operation_end_date.Name = "lblPlanned_order_operation_end_date"
        Me.lblPlanned_order_operation_end_date.Size = New System.Drawing.Size(141, 51)
        Me.lblPlanned_order_operation_end_date.TabIndex = 13
        Me.lblPlanned_order_operation_end_date.Text = "Planned end date"
        Me.lblPlanned_order_operation_end_date.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'pnlPlanned_order_operation10
        '
        Me.pnlPlanned_order_operation10.Controls.Add(Me.cmbMachine10)
        Me.pnlPlanned_order_operation10.Controls.Add(Me.tePlanned_order_operation_stop_time10)
        Me.pnlPlanned_order_operation10.Controls.Add(Me.tePlanned_order_operation_start_time10)
        Me.pnlPlanned_order_operation10.Controls.Add(Me.txtPlanned_order_operation_man_factor_run10)
        Me.pnlPlanned_order_operation10.Controls.Add(Me.txtPlanned_order_operation_man_setup_time10)
        Me.pnlPlanned_order_operation10.Controls.Add(Me.dtpPlanned_order_operation_end_date10)
        Me.pnlPlanned_order_operation10.Controls.Add(Me.txtPlanned_order_operation_op_no10)
        Me.pnlPlanned_order_operation10.Controls.Add(Me.txtPlanned_order_operation_op_description10)
        Me.pnlPlanned_order_operation10.Controls.Add(Me.dtpPlanned_order_operation_start_date10)
        Me.pnlPlanned_order_operation10.Controls.Add(Me.txtPlanned_order_operation_planned_qty10)
        Me.pnlPlanned_order_operation10.Controls.Add(Me.txtPlanned_order_operation_part_description10)
        Me.pnlPlanned_order_operation10.Controls.Add(Me.txtPlanned_order_operation_plan_setup10)
        Me.pnlPlanned_order_operation10.Controls.Add(Me.txtPlanned_order_operation_planned_unit_time10)
        Me.pnlPlanned_order_operation10.Location = New System.Drawing.Point(2, 418)
        Me.pnlPlanned_order_operation10.Name = "pnlPlanned_order_operation10"
        Me.pnlPlanned_order_operation10.Size = New System.Drawing.Size(980, 32)
        Me.pnlPlanned_order_operation10.TabIndex = 111
        '
        'tePlanned_order_operation_stop_time10
        '
        Me.tePlanned_order_operation_stop_time10.EditValue = New Date(2017, 11, 20, 0, 0, 0, 0)
        Me.tePlanned_order_operation_stop_time10.Location = New System.Drawing.Point(464, 6)
        Me.tePlanned_order_operation_stop_time10.Name = "tePlanned_order_operation_stop_time10"
        Me.tePlanned_order_operation_stop_time10.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.tePlanned_order_operation_stop_time10.Size = New System.Drawing.Size(67, 20)
        Me.tePlanned_order_operation_stop_time10.TabIndex = 135
        '
        'tePlanned_order_operation_start_time10
        '
        Me.tePlanned_order_operation_start_time10.EditValue = New Date(2017, 11, 20, 0, 0, 0, 0)
        Me.tePlanned_order_operation_start_time10.Location = New System.Drawing.Point(304, 6)
        Me.tePlanned_order_operation_start_time10.Name = "tePlanned_order_operation_start_time10"
        Me.tePlanned_order_operation_start_time10.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.tePlanned_order_operation_start_time10.Size = New System.Drawing.Size(67, 20)
        Me.tePlanned_order_operation_start_time10.TabIndex = 124
        '
        'txtPlanned_order_operation_man_factor_run10
        '
        Me.txtPlanned_order_operation_man_factor_run10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPlanned_order_operation_man_factor_run10.Location = New System.Drawing.Point(806, 6)
        Me.txtPlanned_order_operation_man_factor_run10.Name = "txtPlanned_order_operation_man_factor_run10"
        Me.txtPlanned_order_operation_man_factor_run10.Size = New System.Drawing.Size(55, 20)
        Me.txtPlanned_order_operation_man_factor_run10.TabIndex = 132
        Me.txtPlanned_order_operation_man_factor_run10.Text = "M1"
        '
        'txtPlanned_order_operation_man_setup_time10
        '
        Me.txtPlanned_order_operation_man_setup_time10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPlanned_order_operation_man_setup_time10.Location = New System.Drawing.Point(746, 6)
        Me.txtPlanned_order_operation_man_setup_time10.Name = "txtPlanned_order_operation_man_setup_time10"
        Me.txtPlanned_order_operation_man_setup_time10.Size = New System.Drawing.Size(55, 20)
        Me.txtPlanned_order_operation_man_setup_time10.TabIndex = 131
        Me.txtPlanned_order_operation_man_setup_time10.Text = "M1"
        '
        'dtpPlanned_order_operation_end_date10
        '
        Me.dtpPlanned_order_operation_end_date10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtpPlanned_order_operation_end_date10.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpPlanned_order_operation_end_date10.Location = New System.Drawing.Point(377, 6)
        Me.dtpPlanned_order_operation_end_date10.Name = "dtpPlanned_order_operation_end_date10"
        Me.dtpPlanned_order_operation_end_date10.Size = New System.Drawing.Size(82, 20)
        Me.dtpPlanned_order_operation_end_date10.TabIndex = 127
        '
        'txtPlanned_order_operation_op_no10
        '
        Me.txtPlanned_order_operation_op_no10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPlanned_order_operation_op_no10.Location = New System.Drawing.Point(7, 6)
        Me.txtPlanned_order_operation_op_no10.Name = "txtPlanned_order_operation_op_no10"
        Me.txtPlanned_order_operation_op_no10.ReadOnly = True
        Me.txtPlanned_order_operation_op_no10.Size = New System.Drawing.Size(40, 20)
        Me.txtPlanned_order_operation_op_no10.TabIndex = 122
        Me.txtPlanned_order_operation_op_no10.Text = "10"
        '
        'txtPlanned_order_operation_op_description10
        '
        Me.txtPlanned_order_operation_op_description10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPlanned_order_operation_op_description10.Location = New System.Drawing.Point(121, 6)
        Me.txtPlanned_order_operation_op_description10.Name = "txtPlanned_order_operation_op_description10"
        Me.txtPlanned_order_operation_op_description10.Size = New System.Drawing.Size(90, 20)
        Me.txtPlanned_order_operation_op_description10.TabIndex = 124
        Me.txtPlanned_order_operation_op_description10.Text = "M1"
        '
        'dtpPlanned_order_operation_start_date10
        '
        Me.dtpPlanned_order_operation_start_date10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtpPlanned_order_operation_start_date10.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpPlanned_order_operation_start_date10.Location = New System.Drawing.Point(217, 6)
        Me.dtpPlanned_order_operation_start_date10.Name = "dtpPlanned_order_operation_start_date10"
        Me.dtpPlanned_order_operation_start_date10.Size = New System.Drawing.Size(82, 20)
        Me.dtpPlanned_order_operation_start_date10.TabIndex = 125
        '
        'txtPlanned_order_operation_planned_qty10
        '
        Me.txtPlanned_order_operation_planned_qty10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPlanned_order_operation_planned_qty10.Location = New System.Drawing.Point(537, 6)
        Me.txtPlanned_order_operation_planned_qty10.Name = "txtPlanned_order_operation_planned_qty10"
        Me.txtPlanned_order_operation_planned_qty10.Size = New System.Drawing.Size(59, 20)
        Me.txtPlanned_order_operation_planned_qty10.TabIndex = 129
        Me.txtPlanned_order_operation_planned_qty10.Text = "M1"
        '
        'txtPlanned_order_operation_part_description10
        '
        Me.txtPlanned_order_operation_part_description10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPlanned_order_operation_part_description10.Location = New System.Drawing.Point(602, 6)
        Me.txtPlanned_order_operation_part_description10.Name = "txtPlanned_order_operation_part_description10"
        Me.txtPlanned_order_operation_part_description10.Size = New System.Drawing.Size(138, 20)
        Me.txtPlanned_order_operation_part_description10.TabIndex = 130
        Me.txtPlanned_order_operation_part_description10.Text = "M1 description"
        '
        'txtPlanned_order_operation_plan_setup10
        '
        Me.txtPlanned_order_operation_plan_setup10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPlanned_order_operation_plan_setup10.Location = New System.Drawing.Point(867, 6)
        Me.txtPlanned_order_operation_plan_setup10.Name = "txtPlanned_order_operation_plan_setup10"
        Me.txtPlanned_order_operation_plan_setup10.Size = New System.Drawing.Size(52, 20)
        Me.txtPlanned_order_operation_plan_setup10.TabIndex = 133
        Me.txtPlanned_order_operation_plan_setup10.Text = "M1"
        '
        'txtPlanned_order_operation_planned_unit_time10
        '
        Me.txtPlanned_order_operation_planned_unit_time10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPlanned_order_operation_planned_unit_time10.Location = New System.Drawing.Point(925, 6)
        Me.txtPlanned_order_operation_planned_unit_time10.Name = "txtPlanned_order_operation_planned_unit_time10"
        Me.txtPlanned_order_operation_planned_unit_time10.Size = New System.Drawing.Size(52, 20)
        Me.txtPlanned_order_operation_planned_unit_time10.TabIndex = 134
        Me.txtPlanned_order_operation_planned_unit_time10.Text = "M1"
        '
        'pnlPlanned_order_operation9
        '
        Me.pnlPlanned_order_operation9.Controls.Add(Me.cmbMachine9)
        Me.pnlPlanned_order_operation9.Controls.Add(Me.tePlanned_order_operation_stop_time9)
        Me.pnlPlanned_order_operation9.Controls.Add(Me.tePlanned_order_operation_start_time9)
        Me.pnlPlanned_order_operation9.Controls.Add(Me.txtPlanned_order_operation_man_factor_run9)
        Me.pnlPlanned_order_operation9.Controls.Add(Me.txtPlanned_order_operation_man_setup_time9)
        Me.pnlPlanned_order_operation9.Controls.Add(Me.dtpPlanned_order_operation_end_date9)
        Me.pnlPlanned_order_operation9.Controls.Add(Me.txtPlanned_order_operation_op_no9)
        Me.pnlPlanned_order_operation9.Controls.Add(Me.txtPlanned_order_operation_op_description9)
        Me.pnlPlanned_order_operation9.Controls.Add(Me.dtpPlanned_order_operation_start_date9)
        Me.pnlPlanned_order_operation9.Controls.Add(Me.txtPlanned_order_operation_planned_qty9)
        Me.pnlPlanned_order_operation9.Controls.Add(Me.txtPlanned_order_operation_part_description9)
        Me.pnlPlanned_order_operation9.Controls.Add(Me.txtPlanned_order_operation_plan_setup9)
        Me.pnlPlanned_order_operation9.Controls.Add(Me.txtPlanned_order_operation_planned_unit_time9)
        Me.pnlPlanned_order_operation9.Location = New System.Drawing.Point(2, 380)
        Me.pnlPlanned_order_operation9.Name = "pnlPlanned_order_operation9"
        Me.pnlPlanned_order_operation9.Size = New System.Drawing.Size(980, 32)
        Me.pnlPlanned_order_operation9.TabIndex = 110
        '
        'tePlanned_order_operation_stop_time9
        '
        Me.tePlanned_order_operation_stop_time9.EditValue = New Date(2017, 11, 20, 0, 0, 0, 0)
        Me.tePlanned_order_operation_stop_time9.Location = New System.Drawing.Point(465, 6)
        Me.tePlanned_order_operation_stop_time9.Name = "tePlanned_order_operation_stop_time9"
        Me.tePlanned_order_operation_stop_time9.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.tePlanned_order_operation_stop_time9.Size = New System.Drawing.Size(67, 20)
        Me.tePlanned_order_operation_stop_time9.TabIndex = 136
        '
        'tePlanned_order_operation_start_time9
        '
        Me.tePlanned_order_operation_start_time9.EditValue = New Date(2017, 11, 20, 0, 0, 0, 0)
        Me.tePlanned_order_operation_start_time9.Location = New System.Drawing.Point(304, 6)
        Me.tePlanned_order_operation_start_time9.Name = "tePlanned_order_operation_start_time9"
        Me.tePlanned_order_operation_start_time9.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.tePlanned_order_operation_start_time9.Size = New System.Drawing.Size(67, 20)
        Me.tePlanned_order_operation_start_time9.TabIndex = 123
        '
        'txtPlanned_order_operation_man_factor_run9
        '
        Me.txtPlanned_order_operation_man_factor_run9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPlanned_order_operation_man_factor_run9.Location = New System.Drawing.Point(806, 6)
        Me.txtPlanned_order_operation_man_factor_run9.Name = "txtPlanned_order_operation_man_factor_run9"
        Me.txtPlanned_order_operation_man_factor_run9.Size = New System.Drawing.Size(55, 20)
        Me.txtPlanned_order_operation_man_factor_run9.TabIndex = 119
        Me.txtPlanned_order_operation_man_factor_run9.Text = "M1"
        '
        'txtPlanned_order_operation_man_setup_time9
        '
        Me.txtPlanned_order_operation_man_setup_time9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPlanned_order_operation_man_setup_time9.Location = New System.Drawing.Point(746, 6)
        Me.txtPlanned_order_operation_man_setup_time9.Name = "txtPlanned_order_operation_man_setup_time9"
        Me.txtPlanned_order_operation_man_setup_time9.Size = New System.Drawing.Size(55, 20)
        Me.txtPlanned_order_operation_man_setup_time9.TabIndex = 118
        Me.txtPlanned_order_operation_man_setup_time9.Text = "M1"
        '
        'dtpPlanned_order_operation_end_date9
        '
        Me.dtpPlanned_order_operation_end_date9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtpPlanned_order_operation_end_date9.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpPlanned_order_operation_end_date9.Location = New System.Drawing.Point(377, 6)
        Me.dtpPlanned_order_operation_end_date9.Name = "dtpPlanned_order_operation_end_date9"
        Me.dtpPlanned_order_operation_end_date9.Size = New System.Drawing.Size(82, 20)
        Me.dtpPlanned_order_operation_end_date9.TabIndex = 114
        '
        'txtPlanned_order_operation_op_no9
        '
        Me.txtPlanned_order_operation_op_no9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPlanned_order_operation_op_no9.Location = New System.Drawing.Point(7, 6)
        Me.txtPlanned_order_operation_op_no9.Name = "txtPlanned_order_operation_op_no9"
        Me.txtPlanned_order_operation_op_no9.ReadOnly = True
        Me.txtPlanned_order_operation_op_no9.Size = New System.Drawing.Size(40, 20)
        Me.txtPlanned_order_operation_op_no9.TabIndex = 109
        Me.txtPlanned_order_operation_op_no9.Text = "10"
        '
        'txtPlanned_order_operation_op_description9
        '
        Me.txtPlanned_order_operation_op_description9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPlanned_order_operation_op_description9.Location = New System.Drawing.Point(121, 6)
        Me.txtPlanned_order_operation_op_description9.Name = "txtPlanned_order_operation_op_description9"
        Me.txtPlanned_order_operation_op_description9.Size = New System.Drawing.Size(90, 20)
        Me.txtPlanned_order_operation_op_description9.TabIndex = 111
        Me.txtPlanned_order_operation_op_description9.Text = "M1"
        '
        'dtpPlanned_order_operation_start_date9
        '
        Me.dtpPlanned_order_operation_start_date9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtpPlanned_order_operation_start_date9.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpPlanned_order_operation_start_date9.Location = New System.Drawing.Point(217, 6)
        Me.dtpPlanned_order_operation_start_date9.Name = "dtpPlanned_order_operation_start_date9"
        Me.dtpPlanned_order_operation_start_date9.Size = New System.Drawing.Size(82, 20)
        Me.dtpPlanned_order_operation_start_date9.TabIndex = 112
        '
        'txtPlanned_order_operation_planned_qty9
        '
        Me.txtPlanned_order_operation_planned_qty9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPlanned_order_operation_planned_qty9.Location = New System.Drawing.Point(537, 6)
        Me.txtPlanned_order_operation_planned_qty9.Name = "txtPlanned_order_operation_planned_qty9"
        Me.txtPlanned_order_operation_planned_qty9.Size = New System.Drawing.Size(59, 20)
        Me.txtPlanned_order_operation_planned_qty9.TabIndex = 116
        Me.txtPlanned_order_operation_planned_qty9.Text = "M1"
        '
        'txtPlanned_order_operation_part_description9
        '
        Me.txtPlanned_order_operation_part_description9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPlanned_order_operation_part_description9.Location = New System.Drawing.Point(602, 6)
        Me.txtPlanned_order_operation_part_description9.Name = "txtPlanned_order_operation_part_description9"
        Me.txtPlanned_order_operation_part_description9.Size = New System.Drawing.Size(138, 20)
        Me.txtPlanned_order_operation_part_description9.TabIndex = 117
        Me.txtPlanned_order_operation_part_description9.Text = "M1 description"
        '
        'txtPlanned_order_operation_plan_setup9
        '
        Me.txtPlanned_order_operation_plan_setup9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPlanned_order_operation_plan_setup9.Location = New System.Drawing.Point(867, 6)
        Me.txtPlanned_order_operation_plan_setup9.Name = "txtPlanned_order_operation_plan_setup9"
        Me.txtPlanned_order_operation_plan_setup9.Size = New System.Drawing.Size(52, 20)
        Me.txtPlanned_order_operation_plan_setup9.TabIndex = 120
        Me.txtPlanned_order_operation_plan_setup9.Text = "M1"
        '
        'txtPlanned_order_operation_planned_unit_time9
        '
        Me.txtPlanned_order_operation_planned_unit_time9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPlanned_order_operation_planned_unit_time9.Location = New System.Drawing.Point(925, 6)
        Me.txtPlanned_order_operation_planned_unit_time9.Name = "txtPlanned_order_operation_planned_unit_time9"
        Me.txtPlanned_order_operation_planned_unit_time9.Size = New System.Drawing.Size(52, 20)
        Me.txtPlanned_order_operation_planned_unit_time9.TabIndex = 121
        Me.txtPlanned_order_operation_planned_unit_time9.Text = "M1"
        '
        'pnlPlanned_order_operation8
        '
        Me.pnlPlanned_order_operation8.Controls.Add(Me.cmbMachine8)
        Me.pnlPlanned_order_operation8.Controls.Add(Me.tePlanned_order_operation_stop_time8)
        Me.pnlPlanned_order_operation8.Controls.Add(Me.tePlanned_order_operation_start_time8)
        Me.pnlPlanned_order_operation8.Controls.Add(Me.txtPlanned_order_operation_man_factor_run8)
        Me.pnlPlanned_order_operation8.Controls.Add(Me.txtPlanned_order_operation_man_setup_time8)
        Me.pnlPlanned_order_operation8.Controls.Add(Me.dtpPlanned_order_operation_end_date8)
        Me.pnlPlanned_order_operation8.Controls.Add(Me.txtPlanned_order_operation_op_no8)
        Me.pnlPlanned_order_operation8.Controls.Add(Me.txtPlanned_order_operation_op_description8)
        Me.pnlPlanned_order_operation8.Controls.Add(Me.dtpPlanned_order_operation_start_date8)
        Me.pnlPlanned_order_operation8.Controls.Add(Me.txtPlanned_order_operation_planned_qty8)
        Me.pnlPlanned_order_operation8.Controls.Add(Me.txtPlanned_order_operation_part_description8)
        Me.pnlPlanned_order_operation8.Controls.Add(Me.txtPlanned_order_operation_plan_setup8)
        Me.pnlPlanned_order_operation8.Controls.Add(Me.txtPlanned_order_operation_planned_unit_time8)
        Me.pnlPlanned_order_operation8.Location = New System.Drawing.Point(2, 342)
        Me.pnlPlanned_order_operation8.Name = "pnlPlanned_order_operation8"
        Me.pnlPlanned_order_operation8.Size = New System.Drawing.Size(980, 32)
        Me.pnlPlanned_order_operation8.TabIndex = 109
        '
        'tePlanned_order_operation_stop_time8
        '
        Me.tePlanned_order_operation_stop_time8.EditValue = New Date(2017, 11, 20, 0, 0, 0, 0)
        Me.tePlanned_order_operation_stop_time8.Location = New System.Drawing.Point(464, 6)
        Me.tePlanned_order_operation_stop_time8.Name = "tePlanned_order_operation_stop_time8"
        Me.tePlanned_order_operation_stop_time8.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.tePlanned_order_operation_stop_time8.Size = New System.Drawing.Size(67, 20)
        Me.tePlanned_order_operation_stop_time8.TabIndex = 137
        '
        'tePlanned_order_operation_start_time8
        '
        Me.tePlanned_order_operation_start_time8.EditValue = New Date(2017, 11, 20, 0, 0, 0, 0)
        Me.tePlanned_order_operation_start_time8.Location = New System.Drawing.Point(304, 6)
        Me.tePlanned_order_operation_start_time8.Name = "tePlanned_order_operation_start_time8"
        Me.tePlanned_order_operation_start_time8.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.tePlanned_order_operation_start_time8.Size = New System.Drawing.Size(67, 20)
        Me.tePlanned_order_operation_start_time8.TabIndex = 122
        '
        'txtPlanned_order_operation_man_factor_run8
        '
        Me.txtPlanned_order_operation_man_factor_run8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPlanned_order_operation_man_factor_run8.Location = New System.Drawing.Point(806, 6)
        Me.txtPlanned_order_operation_man_factor_run8.Name = "txtPlanned_order_operation_man_factor_run8"
        Me.txtPlanned_order_operation_man_factor_run8.Size = New System.Drawing.Size(55, 20)
        Me.txtPlanned_order_operation_man_factor_run8.TabIndex = 106
        Me.txtPlanned_order_operation_man_factor_run8.Text = "M1"
        '
        'txtPlanned_order_operation_man_setup_time8
        '
        Me.txtPlanned_order_operation_man_setup_time8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPlanned_order_operation_man_setup_time8.Location = New System.Drawing.Point(746, 6)
        Me.txtPlanned_order_operation_man_setup_time8.Name = "txtPlanned_order_operation_man_setup_time8"
        Me.txtPlanned_order_operation_man_setup_time8.Size = New System.Drawing.Size(55, 20)
        Me.txtPlanned_order_operation_man_setup_time8.TabIndex = 105
        Me.txtPlanned_order_operation_man_setup_time8.Text = "M1"
        '
        'dtpPlanned_order_operation_end_date8
        '
        Me.dtpPlanned_order_operation_end_date8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtpPlanned_order_operation_end_date8.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpPlanned_order_operation_end_date8.Location = New System.Drawing.Point(377, 6)
        Me.dtpPlanned_order_operation_end_date8.Name = "dtpPlanned_order_operation_end_date8"
        Me.dtpPlanned_order_operation_end_date8.Size = New System.Drawing.Size(82, 20)
        Me.dtpPlanned_order_operation_end_date8.TabIndex = 101
        '
        'txtPlanned_order_operation_op_no8
        '
        Me.txtPlanned_order_operation_op_no8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPlanned_order_operation_op_no8.Location = New System.Drawing.Point(7, 6)
        Me.txtPlanned_order_operation_op_no8.Name = "txtPlanned_order_operation_op_no8"
        Me.txtPlanned_order_operation_op_no8.ReadOnly = True
        Me.txtPlanned_order_operation_op_no8.Size = New System.Drawing.Size(40, 20)
        Me.txtPlanned_order_operation_op_no8.TabIndex = 96
        Me.txtPlanned_order_operation_op_no8.Text = "10"
        '
        'txtPlanned_order_operation_op_description8
        '
        Me.txtPlanned_order_operation_op_description8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPlanned_order_operation_op_description8.Location = New System.Drawing.Point(121, 6)
        Me.txtPlanned_order_operation_op_description8.Name = "txtPlanned_order_operation_op_description8"
        Me.txtPlanned_order_operation_op_description8.Size = New System.Drawing.Size(90, 20)
        Me.txtPlanned_order_operation_op_description8.TabIndex = 98
        Me.txtPlanned_order_operation_op_description8.Text = "M1"
        '
        'dtpPlanned_order_operation_start_date8
        '
        Me.dtpPlanned_order_operation_start_date8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtpPlanned_order_operation_start_date8.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpPlanned_order_operation_start_date8.Location = New System.Drawing.Point(217, 6)
        Me.dtpPlanned_order_operation_start_date8.Name = "dtpPlanned_order_operation_start_date8"
        Me.dtpPlanned_order_operation_start_date8.Size = New System.Drawing.Size(82, 20)
        Me.dtpPlanned_order_operation_start_date8.TabIndex = 99
        '
        'txtPlanned_order_operation_planned_qty8
        '
        Me.txtPlanned_order_operation_planned_qty8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPlanned_order_operation_planned_qty8.Location = New System.Drawing.Point(537, 6)
        Me.txtPlanned_order_operation_planned_qty8.Name = "txtPlanned_order_operation_planned_qty8"
        Me.txtPlanned_order_operation_planned_qty8.Size = New System.Drawing.Size(59, 20)
        Me.txtPlanned_order_operation_planned_qty8.TabIndex = 103
        Me.txtPlanned_order_operation_planned_qty8.Text = "M1"
        '
        'txtPlanned_order_operation_part_description8
        '
        Me.txtPlanned_order_operation_part_description8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPlanned_order_operation_part_description8.Location = New System.Drawing.Point(602, 6)
        Me.txtPlanned_order_operation_part_description8.Name = "txtPlanned_order_operation_part_description8"
        Me.txtPlanned_order_operation_part_description8.Size = New System.Drawing.Size(138, 20)
        Me.txtPlanned_order_operation_part_description8.TabIndex = 104
        Me.txtPlanned_order_operation_part_description8.Text = "M1 description"
        '
        'txtPlanned_order_operation_plan_setup8
        '
        Me.txtPlanned_order_operation_plan_setup8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPlanned_order_operation_plan_setup8.Location = New System.Drawing.Point(867, 6)
        Me.txtPlanned_order_operation_plan_setup8.Name = "txtPlanned_order_operation_plan_setup8"
        Me.txtPlanned_order_operation_plan_setup8.Size = New System.Drawing.Size(52, 20)
        Me.txtPlanned_order_operation_plan_setup8.TabIndex = 107
        Me.txtPlanned_order_operation_plan_setup8.Text = "M1"
        '
        'txtPlanned_order_operation_planned_unit_time8
        '
        Me.txtPlanned_order_operation_planned_unit_time8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPlanned_order_operation_planned_unit_time8.Location = New System.Drawing.Point(925, 6)
        Me.txtPlanned_order_operation_planned_unit_time8.Name = "txtPlanned_order_operation_planned_unit_time8"
        Me.txtPlanned_order_operation_planned_unit_time8.Size = New System.Drawing.Size(52, 20)
        Me.txtPlanned_order_operation_planned_unit_time8.TabIndex = 108
        Me.txtPlanned_order_operation_planned_unit_time8.Text = "M1"
        '
        'pnlPlanned_order_operation7
        '
        Me.pnlPlanned_order_operation7.Controls.Add(Me.cmbMachine7)
        Me.pnlPlanned_order_operation7.Controls.Add(Me.tePlanned_order_operation_stop_time7)
        Me.pnlPlanned_order_operation7.Controls.Add(Me.tePlanned_order_operation_start_time7)
        Me.pnlPlanned_order_operation7.Controls.Add(Me.txtPlanned_order_operation_man_factor_run7)
        Me.pnlPlanned_order_operation7.Controls.Add(Me.txtPlanned_order_operation_man_setup_time7)
        Me.pnlPlanned_order_operation7.Controls.Add(Me.dtpPlanned_order_operation_end_date7)
        Me.pnlPlanned_order_operation7.Controls.Add(Me.txtPlanned_order_operation_op_no7)
        Me.pnlPlanned_order_operation7.Controls.Add(Me.txtPlanned_order_operation_op_description7)
        Me.pnlPlanned_order_operation7.Controls.Add(Me.dtpPlanned_order_operation_start_date7)
        Me.pnlPlanned_order_operation7.Controls.Add(Me.txtPlanned_order_operation_planned_qty7)
        Me.pnlPlanned_order_operation7.Controls.Add(Me.txtPlanned_order_operation_part_description7)
        Me.pnlPlanned_order_operation7.Controls.Add(Me.txtPlanned_order_operation_plan_setup7)
        Me.pnlPlanned_order_operation7.Controls.Add(Me.txtPlanned_order_operation_planned_unit_time7)
        Me.pnlPlanned_order_operation7.Location = New System.Drawing.Point(2, 304)
        Me.pnlPlanned_order_operation7.Name = "pnlPlanned_order_operation7"
        Me.pnlPlanned_order_operation7.Size = New System.Drawing.Size(980, 32)
        Me.pnlPlanned_order_operation7.TabIndex = 108
        '
        'tePlanned_order_operation_stop_time7
        '
        Me.tePlanned_order_operation_stop_time7.EditValue = New Date(2017, 11, 20, 0, 0, 0, 0)
        Me.tePlanned_order_operation_stop_time7.Location = New System.Drawing.Point(464, 6)
        Me.tePlanned_order_operation_stop_time7.Name = "tePlanned_order_operation_stop_time7"
        Me.tePlanned_order_operation_stop_time7.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.tePlanned_order_operation_stop_time7.Size = New System.Drawing.Size(67, 20)
        Me.tePlanned_order_operation_stop_time7.TabIndex = 138
        '
        'tePlanned_order_operation_start_time7
        '
        Me.tePlanned_order_operation_start_time7.EditValue = New Date(2017, 11, 20, 0, 0, 0, 0)
        Me.tePlanned_order_operation_start_time7.Location = New System.Drawing.Point(304, 6)
        Me.tePlanned_order_operation_start_time7.Name = "tePlanned_order_operation_start_time7"
        Me.tePlanned_order_operation_start_time7.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.tePlanned_order_operation_start_time7.Size = New System.Drawing.Size(67, 20)
        Me.tePlanned_order_operation_start_time7.TabIndex = 121
        '
        'txtPlanned_order_operation_man_factor_run7
        '
        Me.txtPlanned_order_operation_man_factor_run7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPlanned_order_operation_man_factor_run7.Location = New System.Drawing.Point(806, 6)
        Me.txtPlanned_order_operation_man_factor_run7.Name = "txtPlanned_order_operation_man_factor_run7"
        Me.txtPlanned_order_operation_man_factor_run7.Size = New System.Drawing.Size(55, 20)
        Me.txtPlanned_order_operation_man_factor_run7.TabIndex = 93
        Me.txtPlanned_order_operation_man_factor_run7.Text = "M1"
        '
        'txtPlanned_order_operation_man_setup_time7
        '
        Me.txtPlanned_order_operation_man_setup_time7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPlanned_order_operation_man_setup_time7.Location = New System.Drawing.Point(746, 6)
        Me.txtPlanned_order_operation_man_setup_time7.Name = "txtPlanned_order_operation_man_setup_time7"
        Me.txtPlanned_order_operation_man_setup_time7.Size = New System.Drawing.Size(55, 20)
        Me.txtPlanned_order_operation_man_setup_time7.TabIndex = 92
        Me.txtPlanned_order_operation_man_setup_time7.Text = "M1"
        '
        'dtpPlanned_order_operation_end_date7
        '
        Me.dtpPlanned_order_operation_end_date7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtpPlanned_order_operation_end_date7.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpPlanned_order_operation_end_date7.Location = New System.Drawing.Point(377, 6)
        Me.dtpPlanned_order_operation_end_date7.Name = "dtpPlanned_order_operation_end_date7"
        Me.dtpPlanned_order_operation_end_date7.Size = New System.Drawing.Size(82, 20)
        Me.dtpPlanned_order_operation_end_date7.TabIndex = 88
        '
        'txtPlanned_order_operation_op_no7
        '
        Me.txtPlanned_order_operation_op_no7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPlanned_order_operation_op_no7.Location = New System.Drawing.Point(7, 6)
        Me.txtPlanned_order_operation_op_no7.Name = "txtPlanned_order_operation_op_no7"
        Me.txtPlanned_order_operation_op_no7.ReadOnly = True
        Me.txtPlanned_order_operation_op_no7.Size = New System.Drawing.Size(40, 20)
        Me.txtPlanned_order_operation_op_no7.TabIndex = 83
        Me.txtPlanned_order_operation_op_no7.Text = "10"
        '
        'txtPlanned_order_operation_op_description7
        '
        Me.txtPlanned_order_operation_op_description7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPlanned_order_operation_op_description7.Location = New System.Drawing.Point(121, 6)
        Me.txtPlanned_order_operation_op_description7.Name = "txtPlanned_order_operation_op_description7"
        Me.txtPlanned_order_operation_op_description7.Size = New System.Drawing.Size(90, 20)
        Me.txtPlanned_order_operation_op_description7.TabIndex = 85
        Me.txtPlanned_order_operation_op_description7.Text = "M1"
        '
        'dtpPlanned_order_operation_start_date7
        '
        Me.dtpPlanned_order_operation_start_date7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtpPlanned_order_operation_start_date7.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpPlanned_order_operation_start_date7.Location = New System.Drawing.Point(217, 6)
        Me.dtpPlanned_order_operation_start_date7.Name = "dtpPlanned_order_operation_start_date7"
        Me.dtpPlanned_order_operation_start_date7.Size = New System.Drawing.Size(82, 20)
        Me.dtpPlanned_order_operation_start_date7.TabIndex = 86
        '
        'txtPlanned_order_operation_planned_qty7
        '
        Me.txtPlanned_order_operation_planned_qty7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPlanned_order_operation_planned_qty7.Location = New System.Drawing.Point(537, 6)
        Me.txtPlanned_order_operation_planned_qty7.Name = "txtPlanned_order_operation_planned_qty7"
        Me.txtPlanned_order_operation_planned_qty7.Size = New System.Drawing.Size(59, 20)
        Me.txtPlanned_order_operation_planned_qty7.TabIndex = 90
        Me.txtPlanned_order_operation_planned_qty7.Text = "M1"
        '
        'txtPlanned_order_operation_part_description7
        '
        Me.txtPlanned_order_operation_part_description7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPlanned_order_operation_part_description7.Location = New System.Drawing.Point(602, 6)
        Me.txtPlanned_order_operation_part_description7.Name = "txtPlanned_order_operation_part_description7"
        Me.txtPlanned_order_operation_part_description7.Size = New System.Drawing.Size(138, 20)
        Me.txtPlanned_order_operation_part_description7.TabIndex = 91
        Me.txtPlanned_order_operation_part_description7.Text = "M1 description"
        '
        'txtPlanned_order_operation_plan_setup7
        '
        Me.txtPlanned_order_operation_plan_setup7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPlanned_order_operation_plan_setup7.Location = New System.Drawing.Point(867, 6)
        Me.txtPlanned_order_operation_plan_setup7.Name = "txtPlanned_order_operation_plan_setup7"
        Me.txtPlanned_order_operation_plan_setup7.Size = New System.Drawing.Size(52, 20)
        Me.txtPlanned_order_operation_plan_setup7.TabIndex = 94
        Me.txtPlanned_order_operation_plan_setup7.Text = "M1"
        '
        'txtPlanned_order_operation_planned_unit_time7
        '
        Me.txtPlanned_order_operation_planned_unit_time7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPlanned_order_operation_planned_unit_time7.Location = New System.Drawing.Point(925, 6)
        Me.txtPlanned_order_operation_planned_unit_time7.Name = "txtPlanned_order_operation_planned_unit_time7"
        Me.txtPlanned_order_operation_planned_unit_time7.Size = New System.Drawing.Size(52, 20)
        Me.txtPlanned_order_operation_planned_unit_time7.TabIndex = 95
        Me.txtPlanned_order_operation_planned_unit_time7.Text = "M1"
        '
        'pnlPlanned_order_operation6
        '
        Me.pnlPlanned_order_operation6.Controls.Add(Me.cmbMachine6)
        Me.pnlPlanned_order_operation6.Controls.Add(Me.tePlanned_order_operation_stop_time6)
        Me.pnlPlanned_order_operation6.Controls.Add(Me.tePlanned_order_operation_start_time6)
        Me.pnlPlanned_order_operation6.Controls.Add(Me.txtPlanned_order_operation_man_factor_run6)
        Me.pnlPlanned_order_operation6.Controls.Add(Me.txtPlanned_order_operation_man_setup_time6)
        Me.pnlPlanned_order_operation6.Controls.Add(Me.dtpPlanned_order_operation_end_date6)
        Me.pnlPlanned_order_operation6.Controls.Add(Me.txtPlanned_order_operation_op_no6)
        Me.pnlPlanned_order_operation6.Controls.Add(Me.txtPlanned_order_operation_op_description6)
        Me.pnlPlanned_order_operation6.Controls.Add(Me.dtpPlanned_order_operation_start_date6)
        Me.pnlPlanned_order_operation6.Controls.Add(Me.txtPlanned_order_operation_planned_qty6)
        Me.pnlPlanned_order_operation6.Controls.Add(Me.txtPlanned_order_operation_part_description6)
        Me.pnlPlanned_order_operation6.Controls.Add(Me.txtPlanned_order_operation_plan_setup6)
        Me.pnlPlanned_order_operation6.Controls.Add(Me.txtPlanned_order_operation_planned_unit_time6)
        Me.pnlPlanned_order_operation6.Location = New System.Drawing.Point(2, 266)
        Me.pnlPlanned_order_operation6.Name = "pnlPlanned_order_operation6"
        Me.pnlPlanned_order_operation6.Size = New System.Drawing.Size(980, 32)
        Me.pnlPlanned_order_operation6.TabIndex = 107
        '
        'tePlanned_order_operation_stop_time6
        '
        Me.tePlanned_order_operation_stop_time6.EditValue = New Date(2017, 11, 20, 0, 0, 0, 0)
        Me.tePlanned_order_operation_stop_time6.Location = New System.Drawing.Point(464, 6)
        Me.tePlanned_order_operation_stop_time6.Name = "tePlanned_order_operation_stop_time6"
        Me.tePlanned_order_operation_stop_time6.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.tePlanned_order_operation_stop_time6.Size = New System.Drawing.Size(67, 20)
        Me.tePlanned_order_operation_stop_time6.TabIndex = 139
        '
        'tePlanned_order_operation_start_time6
        '
        Me.tePlanned_order_operation_start_time6.EditValue = New Date(2017, 11, 20, 0, 0, 0, 0)
        Me.tePlanned_order_operation_start_time6.Location = New System.Drawing.Point(305, 6)
        Me.tePlanned_order_operation_start_time6.Name = "tePlanned_order_operation_start_time6"
        Me.tePlanned_order_operation_start_time6.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.tePlanned_order_operation_start_time6.Size = New System.Drawing.Size(67, 20)
        Me.tePlanned_order_operation_start_time6.TabIndex = 120
        '
        'txtPlanned_order_operation_man_factor_run6
        '
        Me.txtPlanned_order_operation_man_factor_run6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPlanned_order_operation_man_factor_run6.Location = New System.Drawing.Point(806, 6)
        Me.txtPlanned_order_operation_man_factor_run6.Name = "txtPlanned_order_operation_man_factor_run6"
        Me.txtPlanned_order_operation_man_factor_run6.Size = New System.Drawing.Size(55, 20)
        Me.txtPlanned_order_operation_man_factor_run6.TabIndex = 80
        Me.txtPlanned_order_operation_man_factor_run6.Text = "M1"
        '
        'txtPlanned_order_operation_man_setup_time6
        '
        Me.txtPlanned_order_operation_man_setup_time6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPlanned_order_operation_man_setup_time6.Location = New System.Drawing.Point(746, 6)
        Me.txtPlanned_order_operation_man_setup_time6.Name = "txtPlanned_order_operation_man_setup_time6"
        Me.txtPlanned_order_operation_man_setup_time6.Size = New System.Drawing.Size(55, 20)
        Me.txtPlanned_order_operation_man_setup_time6.TabIndex = 79
        Me.txtPlanned_order_operation_man_setup_time6.Text = "M1"
        '
        'dtpPlanned_order_operation_end_date6
        '
        Me.dtpPlanned_order_operation_end_date6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtpPlanned_order_operation_end_date6.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpPlanned_order_operation_end_date6.Location = New System.Drawing.Point(377, 6)
        Me.dtpPlanned_order_operation_end_date6.Name = "dtpPlanned_order_operation_end_date6"
        Me.dtpPlanned_order_operation_end_date6.Size = New System.Drawing.Size(82, 20)
        Me.dtpPlanned_order_operation_end_date6.TabIndex = 75
        '
        'txtPlanned_order_operation_op_no6
        '
        Me.txtPlanned_order_operation_op_no6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPlanned_order_operation_op_no6.Location = New System.Drawing.Point(7, 6)
        Me.txtPlanned_order_operation_op_no6.Name = "txtPlanned_order_operation_op_no6"
        Me.txtPlanned_order_operation_op_no6.ReadOnly = True
        Me.txtPlanned_order_operation_op_no6.Size = New System.Drawing.Size(40, 20)
        Me.txtPlanned_order_operation_op_no6.TabIndex = 70
        Me.txtPlanned_order_operation_op_no6.Text = "10"
        '
        'txtPlanned_order_operation_op_description6
        '
        Me.txtPlanned_order_operation_op_description6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPlanned_order_operation_op_description6.Location = New System.Drawing.Point(121, 6)
        Me.txtPlanned_order_operation_op_description6.Name = "txtPlanned_order_operation_op_description6"
        Me.txtPlanned_order_operation_op_description6.Size = New System.Drawing.Size(90, 20)
        Me.txtPlanned_order_operation_op_description6.TabIndex = 72
        Me.txtPlanned_order_operation_op_description6.Text = "M1"
        '
        'dtpPlanned_order_operation_start_date6
        '
        Me.dtpPlanned_order_operation_start_date6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtpPlanned_order_operation_start_date6.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpPlanned_order_operation_start_date6.Location = New System.Drawing.Point(217, 6)
        Me.dtpPlanned_order_operation_start_date6.Name = "dtpPlanned_order_operation_start_date6"
        Me.dtpPlanned_order_operation_start_date6.Size = New System.Drawing.Size(82, 20)
        Me.dtpPlanned_order_operation_start_date6.TabIndex = 73
        '
        'txtPlanned_order_operation_planned_qty6
        '
        Me.txtPlanned_order_operation_planned_qty6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPlanned_order_operation_planned_qty6.Location = New System.Drawing.Point(537, 6)
        Me.txtPlanned_order_operation_planned_qty6.Name = "txtPlanned_order_operation_planned_qty6"
        Me.txtPlanned_order_operation_planned_qty6.Size = New System.Drawing.Size(59, 20)
        Me.txtPlanned_order_operation_planned_qty6.TabIndex = 77
        Me.txtPlanned_order_operation_planned_qty6.Text = "M1"
        '
        'txtPlanned_order_operation_part_description6
        '
        Me.txtPlanned_order_operation_part_description6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPlanned_order_operation_part_description6.Location = New System.Drawing.Point(602, 6)
        Me.txtPlanned_order_operation_part_description6.Name = "txtPlanned_order_operation_part_description6"
        Me.txtPlanned_order_operation_part_description6.Size = New System.Drawing.Size(138, 20)
        Me.txtPlanned_order_operation_part_description6.TabIndex = 78
        Me.txtPlanned_order_operation_part_description6.Text = "M1 description"
        '
        'txtPlanned_order_operation_plan_setup6
        '
        Me.txtPlanned_order_operation_plan_setup6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPlanned_order_operation_plan_setup6.Location = New System.Drawing.Point(867, 6)
        Me.txtPlanned_order_operation_plan_setup6.Name = "txtPlanned_order_operation_plan_setup6"
        Me.txtPlanned_order_operation_plan_setup6.Size = New System.Drawing.Size(52, 20)
        Me.txtPlanned_order_operation_plan_setup6.TabIndex = 81
        Me.txtPlanned_order_operation_plan_setup6.Text = "M1"
        '
        'txtPlanned_order_operation_planned_unit_time6
        '
        Me.txtPlanned_order_operation_planned_unit_time6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPlanned_order_operation_planned_unit_time6.Location = New System.Drawing.Point(925, 6)
        Me.txtPlanned_order_operation_planned_unit_time6.Name = "txtPlanned_order_operation_planned_unit_time6"
        Me.txtPlanned_order_operation_planned_unit_time6.Size = New System.Drawing.Size(52, 20)
        Me.txtPlanned_order_operation_planned_unit_time6.TabIndex = 82
        Me.txtPlanned_order_operation_planned_unit_time6.Text = "M1"
        '
        'pnlPlanned_order_operation5
        '
        Me.pnlPlanned_order_operation5.Controls.Add(Me.cmbMachine5)
        Me.pnlPlanned_order_operation5.Controls.Add(Me.tePlanned_order_operation_stop_time5)
        Me.pnlPlanned_order_operation5.Controls.Add(Me.tePlanned_order_operation_start_time5)
        Me.pnlPlanned_order_operation5.Controls.Add(Me.txtPlanned_order_operation_man_factor_run5)
        Me.pnlPlanned_order_operation5.Controls.Add(Me.txtPlanned_order_operation_man_setup_time5)
        Me.pnlPlanned_order_operation5.Controls.Add(Me.dtpPlanned_order_operation_end_date5)
        Me.pnlPlanned_order_operation5.Controls.Add(Me.txtPlanned_order_operation_op_no5)
        Me.pnlPlanned_order_operation5.Controls.Add(Me.txtPlanned_order_operation_op_description5)
        Me.pnlPlanned_order_operation5.Controls.Add(Me.dtpPlanned_order_operation_start_date5)
        Me.pnlPlanned_order_operation5.Controls.Add(Me.txtPlanned_order_operation_planned_qty5)
        Me.pnlPlanned_order_operation5.Controls.Add(Me.txtPlanned_order_operation_part_description5)
        Me.pnlPlanned_order_operation5.Controls.Add(Me.txtPlanned_order_operation_plan_setup5)
        Me.pnlPlanned_order_operation5.Controls.Add(Me.txtPlanned_order_operation_planned_unit_time5)
        Me.pnlPlanned_order_operation5.Location = New System.Drawing.Point(2, 228)
        Me.pnlPlanned_order_operation5.Name = "pnlPlanned_order_operation5"
        Me.pnlPlanned_order_operation5.Size = New System.Drawing.Size(980, 32)
        Me.pnlPlanned_order_operation5.TabIndex = 106
        '
        'tePlanned_order_operation_stop_time5
        '
        Me.tePlanned_order_operation_stop_time5.EditValue = New Date(2017, 11, 20, 0, 0, 0, 0)
        Me.tePlanned_order_operation_stop_time5.Location = New System.Drawing.Point(465, 6)
        Me.tePlanned_order_operation_stop_time5.Name = "tePlanned_order_operation_stop_time5"
        Me.tePlanned_order_operation_stop_time5.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.tePlanned_order_operation_stop_time5.Size = New System.Drawing.Size(67, 20)
        Me.tePlanned_order_operation_stop_time5.TabIndex = 140
        '
        'tePlanned_order_operation_start_time5
        '
        Me.tePlanned_order_operation_start_time5.EditValue = New Date(2017, 11, 20, 0, 0, 0, 0)
        Me.tePlanned_order_operation_start_time5.Location = New System.Drawing.Point(304, 6)
        Me.tePlanned_order_operation_start_time5.Name = "tePlanned_order_operation_start_time5"
        Me.tePlanned_order_operation_start_time5.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.tePlanned_order_operation_start_time5.Size = New System.Drawing.Size(67, 20)
        Me.tePlanned_order_operation_start_time5.TabIndex = 119
        '
        'txtPlanned_order_operation_man_factor_run5
        '
        Me.txtPlanned_order_operation_man_factor_run5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPlanned_order_operation_man_factor_run5.Location = New System.Drawing.Point(806, 6)
        Me.txtPlanned_order_operation_man_factor_run5.Name = "txtPlanned_order_operation_man_factor_run5"
        Me.txtPlanned_order_operation_man_factor_run5.Size = New System.Drawing.Size(55, 20)
        Me.txtPlanned_order_operation_man_factor_run5.TabIndex = 67
        Me.txtPlanned_order_operation_man_factor_run5.Text = "M1"
        '
        'txtPlanned_order_operation_man_setup_time5
        '
        Me.txtPlanned_order_operation_man_setup_time5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPlanned_order_operation_man_setup_time5.Location = New System.Drawing.Point(746, 6)
        Me.txtPlanned_order_operation_man_setup_time5.Name = "txtPlanned_order_operation_man_setup_time5"
        Me.txtPlanned_order_operation_man_setup_time5.Size = New System.Drawing.Size(55, 20)
        Me.txtPlanned_order_operation_man_setup_time5.TabIndex = 66
        Me.txtPlanned_order_operation_man_setup_time5.Text = "M1"
        '
        'dtpPlanned_order_operation_end_date5
        '
        Me.dtpPlanned_order_operation_end_date5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtpPlanned_order_operation_end_date5.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpPlanned_order_operation_end_date5.Location = New System.Drawing.Point(377, 6)
        Me.dtpPlanned_order_operation_end_date5.Name = "dtpPlanned_order_operation_end_date5"
        Me.dtpPlanned_order_operation_end_date5.Size = New System.Drawing.Size(82, 20)
        Me.dtpPlanned_order_operation_end_date5.TabIndex = 62
        '
        'txtPlanned_order_operation_op_no5
        '
        Me.txtPlanned_order_operation_op_no5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPlanned_order_operation_op_no5.Location = New System.Drawing.Point(7, 6)
        Me.txtPlanned_order_operation_op_no5.Name = "txtPlanned_order_operation_op_no5"
        Me.txtPlanned_order_operation_op_no5.ReadOnly = True
        Me.txtPlanned_order_operation_op_no5.Size = New System.Drawing.Size(40, 20)
        Me.txtPlanned_order_operation_op_no5.TabIndex = 57
        Me.txtPlanned_order_operation_op_no5.Text = "10"
        '
        'txtPlanned_order_operation_op_description5
        '
        Me.txtPlanned_order_operation_op_description5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPlanned_order_operation_op_description5.Location = New System.Drawing.Point(121, 6)
        Me.txtPlanned_order_operation_op_description5.Name = "txtPlanned_order_operation_op_description5"
        Me.txtPlanned_order_operation_op_description5.Size = New System.Drawing.Size(90, 20)
        Me.txtPlanned_order_operation_op_description5.TabIndex = 59
        Me.txtPlanned_order_operation_op_description5.Text = "M1"
        '
        'dtpPlanned_order_operation_start_date5
        '
        Me.dtpPlanned_order_operation_start_date5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtpPlanned_order_operation_start_date5.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpPlanned_order_operation_start_date5.Location = New System.Drawing.Point(217, 6)
        Me.dtpPlanned_order_operation_start_date5.Name = "dtpPlanned_order_operation_start_date5"
        Me.dtpPlanned_order_operation_start_date5.Size = New System.Drawing.Size(82, 20)
        Me.dtpPlanned_order_operation_start_date5.TabIndex = 60
        '
        'txtPlanned_order_operation_planned_qty5
        '
        Me.txtPlanned_order_operation_planned_qty5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPlanned_order_operation_planned_qty5.Location = New System.Drawing.Point(537, 6)
        Me.txtPlanned_order_operation_planned_qty5.Name = "txtPlanned_order_operation_planned_qty5"
        Me.txtPlanned_order_operation_planned_qty5.Size = New System.Drawing.Size(59, 20)
        Me.txtPlanned_order_operation_planned_qty5.TabIndex = 64
        Me.txtPlanned_order_operation_planned_qty5.Text = "M1"
        '
        'txtPlanned_order_operation_part_description5
        '
        Me.txtPlanned_order_operation_part_description5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPlanned_order_operation_part_description5.Location = New System.Drawing.Point(602, 6)
        Me.txtPlanned_order_operation_part_description5.Name = "txtPlanned_order_operation_part_description5"
        Me.txtPlanned_order_operation_part_description5.Size = New System.Drawing.Size(138, 20)
        Me.txtPlanned_order_operation_part_description5.TabIndex = 65
        Me.txtPlanned_order_operation_part_description5.Text = "M1 description"
        '
        'txtPlanned_order_operation_plan_setup5
        '
        Me.txtPlanned_order_operation_plan_setup5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPlanned_order_operation_plan_setup5.Location = New System.Drawing.Point(867, 6)
        Me.txtPlanned_order_operation_plan_setup5.Name = "txtPlanned_order_operation_plan_setup5"
        Me.txtPlanned_order_operation_plan_setup5.Size = New System.Drawing.Size(52, 20)
        Me.txtPlanned_order_operation_plan_setup5.TabIndex = 68
        Me.txtPlanned_order_operation_plan_setup5.Text = "M1"
        '
        'txtPlanned_order_operation_planned_unit_time5
        '
        Me.txtPlanned_order_operation_planned_unit_time5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPlanned_order_operation_planned_unit_time5.Location = New System.Drawing.Point(925, 6)
        Me.txtPlanned_order_operation_planned_unit_time5.Name = "txtPlanned_order_operation_planned_unit_time5"
        Me.txtPlanned_order_operation_planned_unit_time5.Size = New System.Drawing.Size(52, 20)
        Me.txtPlanned_order_operation_planned_unit_time5.TabIndex = 69
        Me.txtPlanned_order_operation_planned_unit_time5.Text = "M1"
        '
        'pnlPlanned_order_operation4
        '
        Me.pnlPlanned_order_operation4.Controls.Add(Me.cmbMachine4)
        Me.pnlPlanned_order_operation4.Controls.Add(Me.tePlanned_order_operation_stop_time4)
        Me.pnlPlanned_order_operation4.Controls.Add(Me.tePlanned_order_operation_start_time4)
        Me.pnlPlanned_order_operation4.Controls.Add(Me.txtPlanned_order_operation_man_factor_run4)
        Me.pnlPlanned_order_operation4.Controls.Add(Me.txtPlanned_order_operation_man_setup_time4)
        Me.pnlPlanned_order_operation4.Controls.Add(Me.dtpPlanned_order_operation_end_date4)
        Me.pnlPlanned_order_operation4.Controls.Add(Me.txtPlanned_order_operation_op_no4)
        Me.pnlPlanned_order_operation4.Controls.Add(Me.txtPlanned_order_operation_op_description4)
        Me.pnlPlanned_order_operation4.Controls.Add(Me.dtpPlanned_order_operation_start_date4)
        Me.pnlPlanned_order_operation4.Controls.Add(Me.txtPlanned_order_operation_planned_qty4)
        Me.pnlPlanned_order_operation4.Controls.Add(Me.txtPlanned_order_operation_part_description4)
        Me.pnlPlanned_order_operation4.Controls.Add(Me.txtPlanned_order_operation_plan_setup4)
        Me.pnlPlanned_order_operation4.Controls.Add(Me.txtPlanned_order_operation_planned_unit_time4)
        Me.pnlPlanned_order_operation4.Location = New System.Drawing.Point(2, 190)
        Me.pnlPlanned_order_operation4.Name = "pnlPlanned_order_operation4"
        Me.pnlPlanned_order_operation4.Size = New System.Drawing.Size(980, 32)
        Me.pnlPlanned_order_operation4.TabIndex = 105
        '
        'tePlanned_order_operation_stop_time4
        '
        Me.tePlanned_order_operation_stop_time4.EditValue = New Date(2017, 11, 20, 0, 0, 0, 0)
        Me.tePlanned_order_operation_stop_time4.Location = New System.Drawing.Point(464, 6)
        Me.tePlanned_order_operation_stop_time4.Name = "tePlanned_order_operation_stop_time4"
        Me.tePlanned_order_operation_stop_time4.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.tePlanned_order_operation_stop_time4.Size = New System.Drawing.Size(67, 20)
        Me.tePlanned_order_operation_stop_time4.TabIndex = 141
        '
        'tePlanned_order_operation_start_time4
        '
        Me.tePlanned_order_operation_start_time4.EditValue = New Date(2017, 11, 20, 0, 0, 0, 0)
        Me.tePlanned_order_operation_start_time4.Location = New System.Drawing.Point(304, 6)
        Me.tePlanned_order_operation_start_time4.Name = "tePlanned_order_operation_start_time4"
        Me.tePlanned_order_operation_start_time4.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.tePlanned_order_operation_start_time4.Size = New System.Drawing.Size(67, 20)
        Me.tePlanned_order_operation_start_time4.TabIndex = 118
        '
        'txtPlanned_order_operation_man_factor_run4
        '
        Me.txtPlanned_order_operation_man_factor_run4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPlanned_order_operation_man_factor_run4.Location = New System.Drawing.Point(806, 6)
        Me.txtPlanned_order_operation_man_factor_run4.Name = "txtPlanned_order_operation_man_factor_run4"
        Me.txtPlanned_order_operation_man_factor_run4.Size = New System.Drawing.Size(55, 20)
        Me.txtPlanned_order_operation_man_factor_run4.TabIndex = 54
        Me.txtPlanned_order_operation_man_factor_run4.Text = "M1"
        '
        'txtPlanned_order_operation_man_setup_time4
        '
        Me.txtPlanned_order_operation_man_setup_time4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPlanned_order_operation_man_setup_time4.Location = New System.Drawing.Point(746, 6)
        Me.txtPlanned_order_operation_man_setup_time4.Name = "txtPlanned_order_operation_man_setup_time4"
        Me.txtPlanned_order_operation_man_setup_time4.Size = New System.Drawing.Size(55, 20)
        Me.txtPlanned_order_operation_man_setup_time4.TabIndex = 53
        Me.txtPlanned_order_operation_man_setup_time4.Text = "M1"
        '
        'dtpPlanned_order_operation_end_date4
        '
        Me.dtpPlanned_order_operation_end_date4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtpPlanned_order_operation_end_date4.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpPlanned_order_operation_end_date4.Location = New System.Drawing.Point(377, 6)
        Me.dtpPlanned_order_operation_end_date4.Name = "dtpPlanned_order_operation_end_date4"
        Me.dtpPlanned_order_operation_end_date4.Size = New System.Drawing.Size(82, 20)
        Me.dtpPlanned_order_operation_end_date4.TabIndex = 49
        '
        'txtPlanned_order_operation_op_no4
        '
        Me.txtPlanned_order_operation_op_no4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPlanned_order_operation_op_no4.Location = New System.Drawing.Point(7, 6)
        Me.txtPlanned_order_operation_op_no4.Name = "txtPlanned_order_operation_op_no4"
        Me.txtPlanned_order_operation_op_no4.ReadOnly = True
        Me.txtPlanned_order_operation_op_no4.Size = New System.Drawing.Size(40, 20)
        Me.txtPlanned_order_operation_op_no4.TabIndex = 44
        Me.txtPlanned_order_operation_op_no4.Text = "10"
        '
        'txtPlanned_order_operation_op_description4
        '
        Me.txtPlanned_order_operation_op_description4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPlanned_order_operation_op_description4.Location = New System.Drawing.Point(121, 6)
        Me.txtPlanned_order_operation_op_description4.Name = "txtPlanned_order_operation_op_description4"
        Me.txtPlanned_order_operation_op_description4.Size = New System.Drawing.Size(90, 20)
        Me.txtPlanned_order_operation_op_description4.TabIndex = 46
        Me.txtPlanned_order_operation_op_description4.Text = "M1"
        '
        'dtpPlanned_order_operation_start_date4
        '
        Me.dtpPlanned_order_operation_start_date4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtpPlanned_order_operation_start_date4.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpPlanned_order_operation_start_date4.Location = New System.Drawing.Point(217, 6)
        Me.dtpPlanned_order_operation_start_date4.Name = "dtpPlanned_order_operation_start_date4"
        Me.dtpPlanned_order_operation_start_date4.Size = New System.Drawing.Size(82, 20)
        Me.dtpPlanned_order_operation_start_date4.TabIndex = 47
        '
        'txtPlanned_order_operation_planned_qty4
        '
        Me.txtPlanned_order_operation_planned_qty4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPlanned_order_operation_planned_qty4.Location = New System.Drawing.Point(537, 6)
        Me.txtPlanned_order_operation_planned_qty4.Name = "txtPlanned_order_operation_planned_qty4"
        Me.txtPlanned_order_operation_planned_qty4.Size = New System.Drawing.Size(59, 20)
        Me.txtPlanned_order_operation_planned_qty4.TabIndex = 51
        Me.txtPlanned_order_operation_planned_qty4.Text = "M1"
        '
        'txtPlanned_order_operation_part_description4
        '
        Me.txtPlanned_order_operation_part_description4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPlanned_order_operation_part_description4.Location = New System.Drawing.Point(602, 6)
        Me.txtPlanned_order_operation_part_description4.Name = "txtPlanned_order_operation_part_description4"
        Me.txtPlanned_order_operation_part_description4.Size = New System.Drawing.Size(138, 20)
        Me.txtPlanned_order_operation_part_description4.TabIndex = 52
        Me.txtPlanned_order_operation_part_description4.Text = "M1 description"
        '
        'txtPlanned_order_operation_plan_setup4
        '
        Me.txtPlanned_order_operation_plan_setup4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPlanned_order_operation_plan_setup4.Location = New System.Drawing.Point(867, 6)
        Me.txtPlanned_order_operation_plan_setup4.Name = "txtPlanned_order_operation_plan_setup4"
        Me.txtPlanned_order_operation_plan_setup4.Size = New System.Drawing.Size(52, 20)
        Me.txtPlanned_order_operation_plan_setup4.TabIndex = 55
        Me.txtPlanned_order_operation_plan_setup4.Text = "M1"
        '
        'txtPlanned_order_operation_planned_unit_time4
        '
        Me.txtPlanned_order_operation_planned_unit_time4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPlanned_order_operation_planned_unit_time4.Location = New System.Drawing.Point(925, 6)
        Me.txtPlanned_order_operation_planned_unit_time4.Name = "txtPlanned_order_operation_planned_unit_time4"
        Me.txtPlanned_order_operation_planned_unit_time4.Size = New System.Drawing.Size(52, 20)
        Me.txtPlanned_order_operation_planned_unit_time4.TabIndex = 56
        Me.txtPlanned_order_operation_planned_unit_time4.Text = "M1"
        '
        'pnlPlanned_order_operation3
        '
        Me.pnlPlanned_order_operation3.Controls.Add(Me.cmbMachine3)
        Me.pnlPlanned_order_operation3.Controls.Add(Me.tePlanned_order_operation_stop_time3)
        Me.pnlPlanned_order_operation3.Controls.Add(Me.tePlanned_order_operation_start_time3)
        Me.pnlPlanned_order_operation3.Controls.Add(Me.txtPlanned_order_operation_man_factor_run3)
        Me.pnlPlanned_order_operation3.Controls.Add(Me.txtPlanned_order_operation_man_setup_time3)
        Me.pnlPlanned_order_operation3.Controls.Add(Me.dtpPlanned_order_operation_end_date3)
        Me.pnlPlanned_order_operation3.Controls.Add(Me.txtPlanned_order_operation_op_no3)
        Me.pnlPlanned_order_operation3.Controls.Add(Me.txtPlanned_order_operation_op_description3)
        Me.pnlPlanned_order_operation3.Controls.Add(Me.dtpPlanned_order_operation_start_date3)
        Me.pnlPlanned_order_operation3.Controls.Add(Me.txtPlanned_order_operation_planned_qty3)
        Me.pnlPlanned_order_operation3.Controls.Add(Me.txtPlanned_order_operation_part_description3)
        Me.pnlPlanned_order_operation3.Controls.Add(Me.txtPlanned_order_operation_plan_setup3)
        Me.pnlPlanned_order_operation3.Controls.Add(Me.txtPlanned_order_operation_planned_unit_time3)
        Me.pnlPlanned_order_operation3.Location = New System.Drawing.Point(2, 152)
        Me.pnlPlanned_order_operation3.Name = "pnlPlanned_order_operation3"
        Me.pnlPlanned_order_operation3.Size = New System.Drawing.Size(980, 32)
        Me.pnlPlanned_order_operation3.TabIndex = 105
        '
        'tePlanned_order_operation_stop_time3
        '
        Me.tePlanned_order_operation_stop_time3.EditValue = New Date(2017, 11, 20, 0, 0, 0, 0)
        Me.tePlanned_order_operation_stop_time3.Location = New System.Drawing.Point(465, 6)
        Me.tePlanned_order_operation_stop_time3.Name = "tePlanned_order_operation_stop_time3"
        Me.tePlanned_order_operation_stop_time3.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.tePlanned_order_operation_stop_time3.Size = New System.Drawing.Size(67, 20)
        Me.tePlanned_order_operation_stop_time3.TabIndex = 142
        '
        'tePlanned_order_operation_start_time3
        '
        Me.tePlanned_order_operation_start_time3.EditValue = New Date(2017, 11, 20, 0, 0, 0, 0)
        Me.tePlanned_order_operation_start_time3.Location = New System.Drawing.Point(304, 6)
        Me.tePlanned_order_operation_start_time3.Name = "tePlanned_order_operation_start_time3"
        Me.tePlanned_order_operation_start_time3.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.tePlanned_order_operation_start_time3.Size = New System.Drawing.Size(67, 20)
        Me.tePlanned_order_operation_start_time3.TabIndex = 117
        '
        'txtPlanned_order_operation_man_factor_run3
        '
        Me.txtPlanned_order_operation_man_factor_run3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPlanned_order_operation_man_factor_run3.Location = New System.Drawing.Point(806, 6)
        Me.txtPlanned_order_operation_man_factor_run3.Name = "txtPlanned_order_operation_man_factor_run3"
        Me.txtPlanned_order_operation_man_factor_run3.Size = New System.Drawing.Size(55, 20)
        Me.txtPlanned_order_operation_man_factor_run3.TabIndex = 41
        Me.txtPlanned_order_operation_man_factor_run3.Text = "M1"
        '
        'txtPlanned_order_operation_man_setup_time3
        '
        Me.txtPlanned_order_operation_man_setup_time3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPlanned_order_operation_man_setup_time3.Location = New System.Drawing.Point(746, 6)
        Me.txtPlanned_order_operation_man_setup_time3.Name = "txtPlanned_order_operation_man_setup_time3"
        Me.txtPlanned_order_operation_man_setup_time3.Size = New System.Drawing.Size(55, 20)
        Me.txtPlanned_order_operation_man_setup_time3.TabIndex = 40
        Me.txtPlanned_order_operation_man_setup_time3.Text = "M1"
        '
        'dtpPlanned_order_operation_end_date3
        '
        Me.dtpPlanned_order_operation_end_date3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtpPlanned_order_operation_end_date3.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpPlanned_order_operation_end_date3.Location = New System.Drawing.Point(377, 6)
        Me.dtpPlanned_order_operation_end_date3.Name = "dtpPlanned_order_operation_end_date3"
        Me.dtpPlanned_order_operation_end_date3.Size = New System.Drawing.Size(82, 20)
        Me.dtpPlanned_order_operation_end_date3.TabIndex = 36
        '
        'txtPlanned_order_operation_op_no3
        '
        Me.txtPlanned_order_operation_op_no3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPlanned_order_operation_op_no3.Location = New System.Drawing.Point(7, 6)
        Me.txtPlanned_order_operation_op_no3.Name = "txtPlanned_order_operation_op_no3"
        Me.txtPlanned_order_operation_op_no3.ReadOnly = True
        Me.txtPlanned_order_operation_op_no3.Size = New System.Drawing.Size(40, 20)
        Me.txtPlanned_order_operation_op_no3.TabIndex = 31
        Me.txtPlanned_order_operation_op_no3.Text = "10"
        '
        'txtPlanned_order_operation_op_description3
        '
        Me.txtPlanned_order_operation_op_description3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPlanned_order_operation_op_description3.Location = New System.Drawing.Point(121, 6)
        Me.txtPlanned_order_operation_op_description3.Name = "txtPlanned_order_operation_op_description3"
        Me.txtPlanned_order_operation_op_description3.Size = New System.Drawing.Size(90, 20)
        Me.txtPlanned_order_operation_op_description3.TabIndex = 33
        Me.txtPlanned_order_operation_op_description3.Text = "M1"
        '
        'dtpPlanned_order_operation_start_date3
        '
        Me.dtpPlanned_order_operation_start_date3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtpPlanned_order_operation_start_date3.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpPlanned_order_operation_start_date3.Location = New System.Drawing.Point(217, 6)
        Me.dtpPlanned_order_operation_start_date3.Name = "dtpPlanned_order_operation_start_date3"
        Me.dtpPlanned_order_operation_start_date3.Size = New System.Drawing.Size(82, 20)
        Me.dtpPlanned_order_operation_start_date3.TabIndex = 34
        '
        'txtPlanned_order_operation_planned_qty3
        '
        Me.txtPlanned_order_operation_planned_qty3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPlanned_order_operation_planned_qty3.Location = New System.Drawing.Point(537, 6)
        Me.txtPlanned_order_operation_planned_qty3.Name = "txtPlanned_order_operation_planned_qty3"
        Me.txtPlanned_order_operation_planned_qty3.Size = New System.Drawing.Size(59, 20)
        Me.txtPlanned_order_operation_planned_qty3.TabIndex = 38
        Me.txtPlanned_order_operation_planned_qty3.Text = "M1"
        '
        'txtPlanned_order_operation_part_description3
        '
        Me.txtPlanned_order_operation_part_description3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPlanned_order_operation_part_description3.Location = New System.Drawing.Point(602, 6)
        Me.txtPlanned_order_operation_part_description3.Name = "txtPlanned_order_operation_part_description3"
        Me.txtPlanned_order_operation_part_description3.Size = New System.Drawing.Size(138, 20)
        Me.txtPlanned_order_operation_part_description3.TabIndex = 39
        Me.txtPlanned_order_operation_part_description3.Text = "M1 description"
        '
        'txtPlanned_order_operation_plan_setup3
        '
        Me.txtPlanned_order_operation_plan_setup3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPlanned_order_operation_plan_setup3.Location = New System.Drawing.Point(867, 6)
        Me.txtPlanned_order_operation_plan_setup3.Name = "txtPlanned_order_operation_plan_setup3"
        Me.txtPlanned_order_operation_plan_setup3.Size = New System.Drawing.Size(52, 20)
        Me.txtPlanned_order_operation_plan_setup3.TabIndex = 42
        Me.txtPlanned_order_operation_plan_setup3.Text = "M1"
        '
        'txtPlanned_order_operation_planned_unit_time3
        '
        Me.txtPlanned_order_operation_planned_unit_time3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPlanned_order_operation_planned_unit_time3.Location = New System.Drawing.Point(925, 6)
        Me.txtPlanned_order_operation_planned_unit_time3.Name = "txtPlanned_order_operation_planned_unit_time3"
        Me.txtPlanned_order_operation_planned_unit_time3.Size = New System.Drawing.Size(52, 20)
        Me.txtPlanned_order_operation_planned_unit_time3.TabIndex = 43
        Me.txtPlanned_order_operation_planned_unit_time3.Text = "M1"
        '
        'pnlPlanned_order_operation2
        '
        Me.pnlPlanned_order_operation2.Controls.Add(Me.cmbMachine2)
        Me.pnlPlanned_order_operation2.Controls.Add(Me.tePlanned_order_operation_stop_time2)
        Me.pnlPlanned_order_operation2.Controls.Add(Me.tePlanned_order_operation_start_time2)
        Me.pnlPlanned_order_operation2.Controls.Add(Me.txtPlanned_order_operation_man_factor_run2)
        Me.pnlPlanned_order_operation2.Controls.Add(Me.txtPlanned_order_operation_man_setup_time2)
        Me.pnlPlanned_order_operation2.Controls.Add(Me.dtpPlanned_order_operation_end_date2)
        Me.pnlPlanned_order_operation2.Controls.Add(Me.txtPlanned_order_operation_op_no2)
        Me.pnlPlanned_order_operation2.Controls.Add(Me.txtPlanned_order_operation_op_description2)
        Me.pnlPlanned_order_operation2.Controls.Add(Me.dtpPlanned_order_operation_start_date2)
        Me.pnlPlanned_order_operation2.Controls.Add(Me.txtPlanned_order_operation_planned_qty2)
        Me.pnlPlanned_order_operation2.Controls.Add(Me.txtPlanned_order_operation_part_description2)
        Me.pnlPlanned_order_operation2.Controls.Add(Me.txtPlanned_order_operation_plan_setup2)
        Me.pnlPlanned_order_operation2.Controls.Add(Me.txtPlanned_order_operation_planned_unit_time2)
        Me.pnlPlanned_order_operation2.Location = New System.Drawing.Point(2, 114)
        Me.pnlPlanned_order_operation2.Name = "pnlPlanned_order_operation2"
        Me.pnlPlanned_order_operation2.Size = New System.Drawing.Size(980, 32)
        Me.pnlPlanned_order_operation2.TabIndex = 104
        '
        'tePlanned_order_operation_stop_time2
        '
        Me.tePlanned_order_operation_stop_time2.EditValue = New Date(2017, 11, 20, 0, 0, 0, 0)
        Me.tePlanned_order_operation_stop_time2.Location = New System.Drawing.Point(464, 6)
        Me.tePlanned_order_operation_stop_time2.Name = "tePlanned_order_operation_stop_time2"
        Me.tePlanned_order_operation_stop_time2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.tePlanned_order_operation_stop_time2.Size = New System.Drawing.Size(67, 20)
        Me.tePlanned_order_operation_stop_time2.TabIndex = 142
        '
        'tePlanned_order_operation_start_time2
        '
        Me.tePlanned_order_operation_start_time2.EditValue = New Date(2017, 11, 20, 0, 0, 0, 0)
        Me.tePlanned_order_operation_start_time2.Location = New System.Drawing.Point(305, 6)
        Me.tePlanned_order_operation_start_time2.Name = "tePlanned_order_operation_start_time2"
        Me.tePlanned_order_operation_start_time2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.tePlanned_order_operation_start_time2.Size = New System.Drawing.Size(67, 20)
        Me.tePlanned_order_operation_start_time2.TabIndex = 116
        '
        'txtPlanned_order_operation_man_factor_run2
        '
        Me.txtPlanned_order_operation_man_factor_run2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPlanned_order_operation_man_factor_run2.Location = New System.Drawing.Point(806, 6)
        Me.txtPlanned_order_operation_man_factor_run2.Name = "txtPlanned_order_operation_man_factor_run2"
        Me.txtPlanned_order_operation_man_factor_run2.Size = New System.Drawing.Size(55, 20)
        Me.txtPlanned_order_operation_man_factor_run2.TabIndex = 28
        Me.txtPlanned_order_operation_man_factor_run2.Text = "M1"
        '
        'txtPlanned_order_operation_man_setup_time2
        '
        Me.txtPlanned_order_operation_man_setup_time2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPlanned_order_operation_man_setup_time2.Location = New System.Drawing.Point(746, 6)
        Me.txtPlanned_order_operation_man_setup_time2.Name = "txtPlanned_order_operation_man_setup_time2"
        Me.txtPlanned_order_operation_man_setup_time2.Size = New System.Drawing.Size(55, 20)
        Me.txtPlanned_order_operation_man_setup_time2.TabIndex = 27
        Me.txtPlanned_order_operation_man_setup_time2.Text = "M1"
        '
        'dtpPlanned_order_operation_end_date2
        '
        Me.dtpPlanned_order_operation_end_date2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtpPlanned_order_operation_end_date2.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpPlanned_order_operation_end_date2.Location = New System.Drawing.Point(377, 6)
        Me.dtpPlanned_order_operation_end_date2.Name = "dtpPlanned_order_operation_end_date2"
        Me.dtpPlanned_order_operation_end_date2.Size = New System.Drawing.Size(82, 20)
        Me.dtpPlanned_order_operation_end_date2.TabIndex = 24
        '
        'txtPlanned_order_operation_op_no2
        '
        Me.txtPlanned_order_operation_op_no2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPlanned_order_operation_op_no2.Location = New System.Drawing.Point(7, 6)
        Me.txtPlanned_order_operation_op_no2.Name = "txtPlanned_order_operation_op_no2"
        Me.txtPlanned_order_operation_op_no2.ReadOnly = True
        Me.txtPlanned_order_operation_op_no2.Size = New System.Drawing.Size(40, 20)
        Me.txtPlanned_order_operation_op_no2.TabIndex = 19
        Me.txtPlanned_order_operation_op_no2.Text = "10"
        '
        'txtPlanned_order_operation_op_description2
        '
        Me.txtPlanned_order_operation_op_description2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPlanned_order_operation_op_description2.Location = New System.Drawing.Point(121, 6)
        Me.txtPlanned_order_operation_op_description2.Name = "txtPlanned_order_operation_op_description2"
        Me.txtPlanned_order_operation_op_description2.Size = New System.Drawing.Size(90, 20)
        Me.txtPlanned_order_operation_op_description2.TabIndex = 21
        Me.txtPlanned_order_operation_op_description2.Text = "M1"
        '
        'dtpPlanned_order_operation_start_date2
        '
        Me.dtpPlanned_order_operation_start_date2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtpPlanned_order_operation_start_date2.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpPlanned_order_operation_start_date2.Location = New System.Drawing.Point(217, 6)
        Me.dtpPlanned_order_operation_start_date2.Name = "dtpPlanned_order_operation_start_date2"
        Me.dtpPlanned_order_operation_start_date2.Size = New System.Drawing.Size(82, 20)
        Me.dtpPlanned_order_operation_start_date2.TabIndex = 22
        '
        'txtPlanned_order_operation_planned_qty2
        '
        Me.txtPlanned_order_operation_planned_qty2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPlanned_order_operation_planned_qty2.Location = New System.Drawing.Point(537, 6)
        Me.txtPlanned_order_operation_planned_qty2.Name = "txtPlanned_order_operation_planned_qty2"
        Me.txtPlanned_order_operation_planned_qty2.Size = New System.Drawing.Size(59, 20)
        Me.txtPlanned_order_operation_planned_qty2.TabIndex = 26
        Me.txtPlanned_order_operation_planned_qty2.Text = "M1"
        '
        'txtPlanned_order_operation_part_description2
        '
        Me.txtPlanned_order_operation_part_description2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPlanned_order_operation_part_description2.Location = New System.Drawing.Point(602, 6)
        Me.txtPlanned_order_operation_part_description2.Name = "txtPlanned_order_operation_part_description2"
        Me.txtPlanned_order_operation_part_description2.Size = New System.Drawing.Size(138, 20)
        Me.txtPlanned_order_operation_part_description2.TabIndex = 27
        Me.txtPlanned_order_operation_part_description2.Text = "M1 description"
        '
        'txtPlanned_order_operation_plan_setup2
        '
        Me.txtPlanned_order_operation_plan_setup2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPlanned_order_operation_plan_setup2.Location = New System.Drawing.Point(867, 6)
        Me.txtPlanned_order_operation_plan_setup2.Name = "txtPlanned_order_operation_plan_setup2"
        Me.txtPlanned_order_operation_plan_setup2.Size = New System.Drawing.Size(52, 20)
        Me.txtPlanned_order_operation_plan_setup2.TabIndex = 29
        Me.txtPlanned_order_operation_plan_setup2.Text = "M1"
        '
        'txtPlanned_order_operation_planned_unit_time2
        '
        Me.txtPlanned_order_operation_planned_unit_time2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPlanned_order_operation_planned_unit_time2.Location = New System.Drawing.Point(925, 6)
        Me.txtPlanned_order_operation_planned_unit_time2.Name = "txtPlanned_order_operation_planned_unit_time2"
        Me.txtPlanned_order_operation_planned_unit_time2.Size = New System.Drawing.Size(52, 20)
        Me.txtPlanned_order_operation_planned_unit_time2.TabIndex = 30
        Me.txtPlanned_order_operation_planned_unit_time2.Text = "M1"
        '
        'pnlPlanned_order_operation1
        '
        Me.pnlPlanned_order_operation1.Controls.Add(Me.cmbMachine1)
        Me.pnlPlanned_order_operation1.Controls.Add(Me.tePlanned_order_operation_stop_time1)
        Me.pnlPlanned_order_operation1.Controls.Add(Me.txtPlanned_order_operation_man_factor_run1)
        Me.pnlPlanned_order_operation1.Controls.Add(Me.tePlanned_order_operation_start_time1)
        Me.pnlPlanned_order_operation1.Controls.Add(Me.txtPlanned_order_operation_man_setup_time1)
        Me.pnlPlanned_order_operation1.Controls.Add(Me.dtpPlanned_order_operation_end_date1)
        Me.pnlPlanned_order_operation1.Controls.Add(Me.txtPlanned_order_operation_op_no1)
        Me.pnlPlanned_order_operation1.Controls.Add(Me.txtPlanned_order_operation_part_description1)
        Me.pnlPlanned_order_operation1.Controls.Add(Me.txtPlanned_order_operation_op_description1)
        Me.pnlPlanned_order_operation1.Controls.Add(Me.txtPlanned_order_operation_planned_qty1)
        Me.pnlPlanned_order_operation1.Controls.Add(Me.txtPlanned_order_operation_plan_setup1)
        Me.pnlPlanned_order_operation1.Controls.Add(Me.txtPlanned_order_operation_planned_unit_time1)
        Me.pnlPlanned_order_operation1.Controls.Add(Me.dtpPlanned_order_operation_start_date1)
        Me.pnlPlanned_order_operation1.Location = New System.Drawing.Point(2, 76)
        Me.pnlPlanned_order_operation1.Name = "pnlPlanned_order_operation1"
        Me.pnlPlanned_order_operation1.Size = New System.Drawing.Size(980, 32)
        Me.pnlPlanned_order_operation1.TabIndex = 14
        '
        'tePlanned_order_operation_stop_time1
        '
        Me.tePlanned_order_operation_stop_time1.EditValue = New Date(2017, 11, 20, 0, 0, 0, 0)
        Me.tePlanned_order_operation_stop_time1.Location = New System.Drawing.Point(464, 6)
        Me.tePlanned_order_operation_stop_time1.Name = "tePlanned_order_operation_stop_time1"
        Me.tePlanned_order_operation_stop_time1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.tePlanned_order_operation_stop_time1.Size = New System.Drawing.Size(67, 20)
        Me.tePlanned_order_operation_stop_time1.TabIndex = 115
        '
        'txtPlanned_order_operation_man_factor_run1
        '
        Me.txtPlanned_order_operation_man_factor_run1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPlanned_order_operation_man_factor_run1.Location = New System.Drawing.Point(806, 6)
        Me.txtPlanned_order_operation_man_factor_run1.Name = "txtPlanned_order_operation_man_factor_run1"
        Me.txtPlanned_order_operation_man_factor_run1.Size = New System.Drawing.Size(55, 20)
        Me.txtPlanned_order_operation_man_factor_run1.TabIndex = 16
        Me.txtPlanned_order_operation_man_factor_run1.Text = "M1"
        '
        'tePlanned_order_operation_start_time1
        '
        Me.tePlanned_order_operation_start_time1.EditValue = New Date(2017, 11, 20, 0, 0, 0, 0)
        Me.tePlanned_order_operation_start_time1.Location = New System.Drawing.Point(305, 6)
        Me.tePlanned_order_operation_start_time1.Name = "tePlanned_order_operation_start_time1"
        Me.tePlanned_order_operation_start_time1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.tePlanned_order_operation_start_time1.Size = New System.Drawing.Size(67, 20)
        Me.tePlanned_order_operation_start_time1.TabIndex = 114
        '
        'txtPlanned_order_operation_man_setup_time1
        '
        Me.txtPlanned_order_operation_man_setup_time1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPlanned_order_operation_man_setup_time1.Location = New System.Drawing.Point(746, 6)
        Me.txtPlanned_order_operation_man_setup_time1.Name = "txtPlanned_order_operation_man_setup_time1"
        Me.txtPlanned_order_operation_man_setup_time1.Size = New System.Drawing.Size(55, 20)
        Me.txtPlanned_order_operation_man_setup_time1.TabIndex = 15
        Me.txtPlanned_order_operation_man_setup_time1.Text = "M1"
        '
        'dtpPlanned_order_operation_end_date1
        '
        Me.dtpPlanned_order_operation_end_date1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtpPlanned_order_operation_end_date1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpPlanned_order_operation_end_date1.Location = New System.Drawing.Point(377, 7)
        Me.dtpPlanned_order_operation_end_date1.Name = "dtpPlanned_order_operation_end_date1"
        Me.dtpPlanned_order_operation_end_date1.Size = New System.Drawing.Size(82, 20)
        Me.dtpPlanned_order_operation_end_date1.TabIndex = 11
        '
        'txtPlanned_order_operation_op_no1
        '
        Me.txtPlanned_order_operation_op_no1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPlanned_order_operation_op_no1.Location = New System.Drawing.Point(7, 6)
        Me.txtPlanned_order_operation_op_no1.Name = "txtPlanned_order_operation_op_no1"
        Me.txtPlanned_order_operation_op_no1.ReadOnly = True
        Me.txtPlanned_order_operation_op_no1.Size = New System.Drawing.Size(40, 20)
        Me.txtPlanned_order_operation_op_no1.TabIndex = 6
        Me.txtPlanned_order_operation_op_no1.Text = "10"
        '
        'txtPlanned_order_operation_part_description1
        '
        Me.txtPlanned_order_operation_part_description1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPlanned_order_operation_part_description1.Location = New System.Drawing.Point(602, 6)
        Me.txtPlanned_order_operation_part_description1.Name = "txtPlanned_order_operation_part_description1"
        Me.txtPlanned_order_operation_part_description1.Size = New System.Drawing.Size(138, 20)
        Me.txtPlanned_order_operation_part_description1.TabIndex = 14
        Me.txtPlanned_order_operation_part_description1.Text = "M1 description"
        '
        'txtPlanned_order_operation_op_description1
        '
        Me.txtPlanned_order_operation_op_description1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPlanned_order_operation_op_description1.Location = New System.Drawing.Point(121, 6)
        Me.txtPlanned_order_operation_op_description1.Name = "txtPlanned_order_operation_op_description1"
        Me.txtPlanned_order_operation_op_description1.Size = New System.Drawing.Size(90, 20)
        Me.txtPlanned_order_operation_op_description1.TabIndex = 8
        Me.txtPlanned_order_operation_op_description1.Text = "M1"
        '
        'txtPlanned_order_operation_planned_qty1
        '
        Me.txtPlanned_order_operation_planned_qty1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPlanned_order_operation_planned_qty1.Location = New System.Drawing.Point(537, 6)
        Me.txtPlanned_order_operation_planned_qty1.Name = "txtPlanned_order_operation_planned_qty1"
        Me.txtPlanned_order_operation_planned_qty1.Size = New System.Drawing.Size(59, 20)
        Me.txtPlanned_order_operation_planned_qty1.TabIndex = 13
        Me.txtPlanned_order_operation_planned_qty1.Text = "M1"
        '
        'txtPlanned_order_operation_plan_setup1
        '
        Me.txtPlanned_order_operation_plan_setup1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPlanned_order_operation_plan_setup1.Location = New System.Drawing.Point(867, 7)
        Me.txtPlanned_order_operation_plan_setup1.Name = "txtPlanned_order_operation_plan_setup1"
        Me.txtPlanned_order_operation_plan_setup1.Size = New System.Drawing.Size(52, 20)
        Me.txtPlanned_order_operation_plan_setup1.TabIndex = 17
        Me.txtPlanned_order_operation_plan_setup1.Text = "M1"
        '
        'txtPlanned_order_operation_planned_unit_time1
        '
        Me.txtPlanned_order_operation_planned_unit_time1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPlanned_order_operation_planned_unit_time1.Location = New System.Drawing.Point(925, 7)
        Me.txtPlanned_order_operation_planned_unit_time1.Name = "txtPlanned_order_operation_planned_unit_time1"
        Me.txtPlanned_order_operation_planned_unit_time1.Size = New System.Drawing.Size(52, 20)
        Me.txtPlanned_order_operation_planned_unit_time1.TabIndex = 18
        Me.txtPlanned_order_operation_planned_unit_time1.Text = "M1"
        '
        'dtpPlanned_order_operation_start_date1
        '
        Me.dtpPlanned_order_operation_start_date1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtpPlanned_order_operation_start_date1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpPlanned_order_operation_start_date1.Location = New System.Drawing.Point(217, 7)
        Me.dtpPlanned_order_operation_start_date1.Name = "dtpPlanned_order_operation_start_date1"
        Me.dtpPlanned_order_operation_start_date1.Size = New System.Drawing.Size(82, 20)
        Me.dtpPlanned_order_operation_start_date1.TabIndex = 9
        '
        'lblPlanned_order_operation_planned_unit_time
        '
        Me.lblPlanned_order_operation_planned_unit_time.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPlanned_order_operation_planned_unit_time.Location = New System.Drawing.Point(926, 8)
        Me.lblPlanned_order_operation_planned_unit_time.Name = "lblPlanned_order_operation_planned_unit_time"
        Me.lblPlanned_order_operation_planned_unit_time.Size = New System.Drawing.Size(53, 65)
        Me.lblPlanned_order_operation_planned_unit_time.TabIndex = 14
        Me.lblPlanned_order_operation_planned_unit_time.Text = "Planned unit time"
        Me.lblPlanned_order_operation_planned_unit_time.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'lblPlanned_order_operation_plan_setup
        '
        Me.lblPlanned_order_operation_plan_setup.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPlanned_order_operation_plan_setup.Location = New System.Drawing.Point(869, 8)
        Me.lblPlanned_order_operation_plan_setup.Name = "lblPlanned_order_operation_plan_setup"
        Me.lblPlanned_order_operation_plan_setup.Size = New System.Drawing.Size(52, 65)
        Me.lblPlanned_order_operation_plan_setup.TabIndex = 12
        Me.lblPlanned_order_operation_plan_setup.Text = "Planned setup"
        Me.lblPlanned_order_operation_plan_setup.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'lblPlanned_order_operation_part_description
        '
        Me.lblPlanned_order_operation_part_description.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPlanned_order_operation_part_description.Location = New System.Drawing.Point(601, 22)
        Me.lblPlanned_order_operation_part_description.Name = "lblPlanned_order_operation_part_description"
        Me.lblPlanned_order_operation_part_description.Size = New System.Drawing.Size(110, 51)
        Me.lblPlanned_order_operation_part_description.TabIndex = 11
        Me.lblPlanned_order_operation_part_description.Text = "Part description"
        Me.lblPlanned_order_operation_part_description.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'lblPlanned_order_operation_planned_qty
        '
        Me.lblPlanned_order_operation_planned_qty.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPlanned_order_operation_planned_qty.Location = New System.Drawing.Point(543, 8)
        Me.lblPlanned_order_operation_planned_qty.Name = "lblPlanned_order_operation_planned_qty"
        Me.lblPlanned_order_operation_planned_qty.Size = New System.Drawing.Size(52, 65)
        Me.lblPlanned_order_operation_planned_qty.TabIndex = 10
        Me.lblPlanned_order_operation_planned_qty.Text = "Planned qty"
        Me.lblPlanned_order_operation_planned_qty.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'lblPlanned_order_operation_op_description
        '
        Me.lblPlanned_order_operation_op_description.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPlanned_order_operation_op_description.Location = New System.Drawing.Point(120, 22)
        Me.lblPlanned_order_operation_op_description.Name = "lblPlanned_order_operation_op_description"
        Me.lblPlanned_order_operation_op_description.Size = New System.Drawing.Size(81, 51)
        Me.lblPlanned_order_operation_op_description.TabIndex = 9
        Me.lblPlanned_order_operation_op_description.Text = "Op-description"
        Me.lblPlanned_order_operation_op_description.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'lblPlanned_order_operation_machine
        '
        Me.lblPlanned_order_operation_machine.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPlanned_order_operation_machine.Location = New System.Drawing.Point(52, 22)
        Me.lblPlanned_order_operation_machine.Name = "lblPlanned_order_operation_machine"
        Me.lblPlanned_order_operation_machine.Size = New System.Drawing.Size(79, 51)
        Me.lblPlanned_order_operation_machine.TabIndex = 7
        Me.lblPlanned_order_operation_machine.Text = "Machine"
        Me.lblPlanned_order_operation_machine.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'lblPlanned_order_operation_start_date
        '
        Me.lblPlanned_order_operation_start_date.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPlanned_order_operation_start_date.Location = New System.Drawing.Point(241, 23)
        Me.lblPlanned_order_operation_start_date.Name = "lblPlanned_order_operation_start_date"
        Me.lblPlanned_order_operation_start_date.Size = New System.Drawing.Size(141, 51)
        Me.lblPlanned_order_operation_start_date.TabIndex = 5
        Me.lblPlanned_order_operation_start_date.Text = "Planned Start date"
        Me.lblPlanned_order_operation_start_date.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'lblPlanned_order_operation_op_no
        '
        Me.lblPlanned_order_operation_op_no.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPlanned_order_operation_op_no.Location = New System.Drawing.Point(6, 22)
        Me.lblPlanned_order_operation_op_no.Name = "lblPlanned_order_operation_op_no"
        Me.lblPlanned_order_operation_op_no.Size = New System.Drawing.Size(56, 51)
        Me.lblPlanned_order_operation_op_no.TabIndex = 3
        Me.lblPlanned_order_operation_op_no.Text = "Op no"
        Me.lblPlanned_order_operation_op_no.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'gpbPlanned_order_part_head
        '
        Me.gpbPlanned_order_part_head.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbPlanned_order_part_head.Controls.Add(Me.btnAdmin_parts)
        Me.gpbPlanned_order_part_head.Controls.Add(Me.teStop_time)
        Me.gpbPlanned_order_part_head.Controls.Add(Me.teStart_time)
        Me.gpbPlanned_order_part_head.Controls.Add(Me.dtpStop_date)
        Me.gpbPlanned_order_part_head.Controls.Add(Me.lblPlanned_order_part_end_date)
        Me.gpbPlanned_order_part_head.Controls.Add(Me.btnSearch_part)
        Me.gpbPlanned_order_part_head.Controls.Add(Me.txtPlanned_order_work_order_no)
        Me.gpbPlanned_order_part_head.Controls.Add(Me.lblPlanned_order_work_order_no)
        Me.gpbPlanned_order_part_head.Controls.Add(Me.btnPlanned_order_create_operation)
        Me.gpbPlanned_order_part_head.Controls.Add(Me.dtpStart_date)
        Me.gpbPlanned_order_part_head.Controls.Add(Me.txtPlanned_order_part_quantity)
        Me.gpbPlanned_order_part_head.Controls.Add(Me.lblPlanned_order_part_quantity)
        Me.gpbPlanned_order_part_head.Controls.Add(Me.lblPlanned_order_part_start_date)
        Me.gpbPlanned_order_part_head.Controls.Add(Me.btnPlanned_order_search)
        Me.gpbPlanned_order_part_head.Controls.Add(Me.lblPlanned_order_part_description)
        Me.gpbPlanned_order_part_head.Controls.Add(Me.txtPlanned_order_part_no)
        Me.gpbPlanned_order_part_head.Controls.Add(Me.lblPlanned_order_part_no)
        Me.gpbPlanned_order_part_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbPlanned_order_part_head.Location = New System.Drawing.Point(6, 81)
        Me.gpbPlanned_order_part_head.Name = "gpbPlanned_order_part_head"
        Me.gpbPlanned_order_part_head.Size = New System.Drawing.Size(988, 102)
        Me.gpbPlanned_order_part_head.TabIndex = 0
        Me.gpbPlanned_order_part_head.TabStop = False
        Me.gpbPlanned_order_part_head.Text = "Part to produce"
        '
        'btnAdmin_parts
        '
        Me.btnAdmin_parts.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.btnAdmin_parts.Location = New System.Drawing.Point(848, 67)
        Me.btnAdmin_parts.Name = "btnAdmin_parts"
        Me.btnAdmin_parts.Size = New System.Drawing.Size(131, 30)
        Me.btnAdmin_parts.TabIndex = 18
        Me.btnAdmin_parts.Text = "Admin, parts"
        Me.btnAdmin_parts.UseVisualStyleBackColor = True
        '
        'teStop_time
        '
        Me.teStop_time.EditValue = New Date(2017, 11, 20, 0, 0, 0, 0)
        Me.teStop_time.Location = New System.Drawing.Point(207, 46)
        Me.teStop_time.Name = "teStop_time"
        Me.teStop_time.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.teStop_time.Size = New System.Drawing.Size(70, 20)
        Me.teStop_time.TabIndex = 17
        '
        'teStart_time
        '
        Me.teStart_time.EditValue = New Date(2017, 11, 20, 0, 0, 0, 0)
        Me.teStart_time.Location = New System.Drawing.Point(207, 20)
        Me.teStart_time.Name = "teStart_time"
        Me.teStart_time.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.teStart_time.Size = New System.Drawing.Size(70, 20)
        Me.teStart_time.TabIndex = 16
        '
        'dtpStop_date
        '
        Me.dtpStop_date.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtpStop_date.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpStop_date.Location = New System.Drawing.Point(123, 47)
        Me.dtpStop_date.Name = "dtpStop_date"
        Me.dtpStop_date.Size = New System.Drawing.Size(78, 20)
        Me.dtpStop_date.TabIndex = 13
        '
        'lblPlanned_order_part_end_date
        '
        Me.lblPlanned_order_part_end_date.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblPlanned_order_part_end_date.Location = New System.Drawing.Point(5, 49)
        Me.lblPlanned_order_part_end_date.Name = "lblPlanned_order_part_end_date"
        Me.lblPlanned_order_part_end_date.Size = New System.Drawing.Size(112, 17)
        Me.lblPlanned_order_part_end_date.TabIndex = 14
        Me.lblPlanned_order_part_end_date.Text = "Planned end time"
        Me.lblPlanned_order_part_end_date.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnSearch_part
        '
        Me.btnSearch_part.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSearch_part.Image = CType(resources.GetObject("btnSearch_part.Image"), System.Drawing.Image)
        Me.btnSearch_part.Location = New System.Drawing.Point(545, 15)
        Me.btnSearch_part.Margin = New System.Windows.Forms.Padding(0)
        Me.btnSearch_part.Name = "btnSearch_part"
        Me.btnSearch_part.Size = New System.Drawing.Size(30, 29)
        Me.btnSearch_part.TabIndex = 6
        Me.btnSearch_part.UseVisualStyleBackColor = True
        '
        'txtPlanned_order_work_order_no
        '
        Me.txtPlanned_order_work_order_no.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPlanned_order_work_order_no.Location = New System.Drawing.Point(397, 47)
        Me.txtPlanned_order_work_order_no.MaxLength = 30
        Me.txtPlanned_order_work_order_no.Name = "txtPlanned_order_work_order_no"
        Me.txtPlanned_order_work_order_no.Size = New System.Drawing.Size(178, 20)
        Me.txtPlanned_order_work_order_no.TabIndex = 7
        '
        'lblPlanned_order_work_order_no
        '
        Me.lblPlanned_order_work_order_no.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPlanned_order_work_order_no.Location = New System.Drawing.Point(279, 50)
        Me.lblPlanned_order_work_order_no.Name = "lblPlanned_order_work_order_no"
        Me.lblPlanned_order_work_order_no.Size = New System.Drawing.Size(100, 17)
        Me.lblPlanned_order_work_order_no.TabIndex = 11
        Me.lblPlanned_order_work_order_no.Text = "Workorder no"
        Me.lblPlanned_order_work_order_no.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnPlanned_order_create_operation
        '
        Me.btnPlanned_order_create_operation.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPlanned_order_create_operation.Location = New System.Drawing.Point(595, 67)
        Me.btnPlanned_order_create_operation.Name = "btnPlanned_order_create_operation"
        Me.btnPlanned_order_create_operation.Size = New System.Drawing.Size(132, 30)
        Me.btnPlanned_order_create_operation.TabIndex = 9
        Me.btnPlanned_order_create_operation.Text = "Create operation"
        Me.btnPlanned_order_create_operation.UseVisualStyleBackColor = True
        '
        'dtpStart_date
        '
        Me.dtpStart_date.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtpStart_date.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpStart_date.Location = New System.Drawing.Point(123, 21)
        Me.dtpStart_date.Name = "dtpStart_date"
        Me.dtpStart_date.Size = New System.Drawing.Size(78, 20)
        Me.dtpStart_date.TabIndex = 3
        '
        'txtPlanned_order_part_quantity
        '
        Me.txtPlanned_order_part_quantity.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPlanned_order_part_quantity.Location = New System.Drawing.Point(123, 73)
        Me.txtPlanned_order_part_quantity.Name = "txtPlanned_order_part_quantity"
        Me.txtPlanned_order_part_quantity.Size = New System.Drawing.Size(78, 20)
        Me.txtPlanned_order_part_quantity.TabIndex = 4
        '
        'lblPlanned_order_part_quantity
        '
        Me.lblPlanned_order_part_quantity.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPlanned_order_part_quantity.Location = New System.Drawing.Point(5, 76)
        Me.lblPlanned_order_part_quantity.Name = "lblPlanned_order_part_quantity"
        Me.lblPlanned_order_part_quantity.Size = New System.Drawing.Size(112, 17)
        Me.lblPlanned_order_part_quantity.TabIndex = 9
        Me.lblPlanned_order_part_quantity.Text = "Quantity"
        Me.lblPlanned_order_part_quantity.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPlanned_order_part_start_date
        '
        Me.lblPlanned_order_part_start_date.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblPlanned_order_part_start_date.Location = New System.Drawing.Point(0, 23)
        Me.lblPlanned_order_part_start_date.Name = "lblPlanned_order_part_start_date"
        Me.lblPlanned_order_part_start_date.Size = New System.Drawing.Size(117, 17)
        Me.lblPlanned_order_part_start_date.TabIndex = 7
        Me.lblPlanned_order_part_start_date.Text = "Planned start time"
        Me.lblPlanned_order_part_start_date.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnPlanned_order_search
        '
        Me.btnPlanned_order_search.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPlanned_order_search.Location = New System.Drawing.Point(595, 38)
        Me.btnPlanned_order_search.Name = "btnPlanned_order_search"
        Me.btnPlanned_order_search.Size = New System.Drawing.Size(75, 23)
        Me.btnPlanned_order_search.TabIndex = 8
        Me.btnPlanned_order_search.Text = "Search"
        Me.btnPlanned_order_search.UseVisualStyleBackColor = True
        '
        'lblPlanned_order_part_description
        '
        Me.lblPlanned_order_part_description.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPlanned_order_part_description.Location = New System.Drawing.Point(592, 17)
        Me.lblPlanned_order_part_description.Name = "lblPlanned_order_part_description"
        Me.lblPlanned_order_part_description.Size = New System.Drawing.Size(140, 20)
        Me.lblPlanned_order_part_description.TabIndex = 5
        Me.lblPlanned_order_part_description.Text = "Part description"
        '
        'txtPlanned_order_part_no
        '
        Me.txtPlanned_order_part_no.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPlanned_order_part_no.Location = New System.Drawing.Point(397, 20)
        Me.txtPlanned_order_part_no.Name = "txtPlanned_order_part_no"
        Me.txtPlanned_order_part_no.Size = New System.Drawing.Size(142, 20)
        Me.txtPlanned_order_part_no.TabIndex = 5
        '
        'lblPlanned_order_part_no
        '
        Me.lblPlanned_order_part_no.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPlanned_order_part_no.Location = New System.Drawing.Point(279, 23)
        Me.lblPlanned_order_part_no.Name = "lblPlanned_order_part_no"
        Me.lblPlanned_order_part_no.Size = New System.Drawing.Size(100, 17)
        Me.lblPlanned_order_part_no.TabIndex = 3
        Me.lblPlanned_order_part_no.Text = "Part no"
        Me.lblPlanned_order_part_no.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnPlanned_order_cancel
        '
        Me.btnPlanned_order_cancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPlanned_order_cancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPlanned_order_cancel.Location = New System.Drawing.Point(921, 695)
        Me.btnPlanned_order_cancel.Name = "btnPlanned_order_cancel"
        Me.btnPlanned_order_cancel.Size = New System.Drawing.Size(75, 23)
        Me.btnPlanned_order_cancel.TabIndex = 100
        Me.btnPlanned_order_cancel.Text = "Cancel"
        Me.btnPlanned_order_cancel.UseVisualStyleBackColor = True
        '
        'ssMgr
        '
        Me.ssMgr.ClosingDelay = 500
        '
        'cmbMachine1
        '
        Me.cmbMachine1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbMachine1.FormattingEnabled = True
        Me.cmbMachine1.Location = New System.Drawing.Point(53, 4)
        Me.cmbMachine1.Name = "cmbMachine1"
        Me.cmbMachine1.Size = New System.Drawing.Size(62, 24)
        Me.cmbMachine1.TabIndex = 116
        '
        'cmbMachine2
        '
        Me.cmbMachine2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbMachine2.FormattingEnabled = True
        Me.cmbMachine2.Location = New System.Drawing.Point(53, 5)
        Me.cmbMachine2.Name = "cmbMachine2"
        Me.cmbMachine2.Size = New System.Drawing.Size(62, 24)
        Me.cmbMachine2.TabIndex = 117
        '
        'cmbMachine3
        '
        Me.cmbMachine3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbMachine3.FormattingEnabled = True
        Me.cmbMachine3.Location = New System.Drawing.Point(53, 4)
        Me.cmbMachine3.Name = "cmbMachine3"
        Me.cmbMachine3.Size = New System.Drawing.Size(62, 24)
        Me.cmbMachine3.TabIndex = 143
        '
        'cmbMachine4
        '
        Me.cmbMachine4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbMachine4.FormattingEnabled = True
        Me.cmbMachine4.Location = New System.Drawing.Point(53, 4)
        Me.cmbMachine4.Name = "cmbMachine4"
        Me.cmbMachine4.Size = New System.Drawing.Size(62, 24)
        Me.cmbMachine4.TabIndex = 142
        '
        'cmbMachine5
        '
        Me.cmbMachine5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbMachine5.FormattingEnabled = True
        Me.cmbMachine5.Location = New System.Drawing.Point(53, 4)
        Me.cmbMachine5.Name = "cmbMachine5"
        Me.cmbMachine5.Size = New System.Drawing.Size(62, 24)
        Me.cmbMachine5.TabIndex = 141
        '
        'cmbMachine6
        '
        Me.cmbMachine6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbMachine6.FormattingEnabled = True
        Me.cmbMachine6.Location = New System.Drawing.Point(53, 4)
        Me.cmbMachine6.Name = "cmbMachine6"
        Me.cmbMachine6.Size = New System.Drawing.Size(62, 24)
        Me.cmbMachine6.TabIndex = 140
        '
        'cmbMachine7
        '
        Me.cmbMachine7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbMachine7.FormattingEnabled = True
        Me.cmbMachine7.Location = New System.Drawing.Point(53, 4)
        Me.cmbMachine7.Name = "cmbMachine7"
        Me.cmbMachine7.Size = New System.Drawing.Size(62, 24)
        Me.cmbMachine7.TabIndex = 139
        '
        'cmbMachine8
        '
        Me.cmbMachine8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbMachine8.FormattingEnabled = True
        Me.cmbMachine8.Location = New System.Drawing.Point(53, 4)
        Me.cmbMachine8.Name = "cmbMachine8"
        Me.cmbMachine8.Size = New System.Drawing.Size(62, 24)
        Me.cmbMachine8.TabIndex = 138
        '
        'cmbMachine9
        '
        Me.cmbMachine9.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbMachine9.FormattingEnabled = True
        Me.cmbMachine9.Location = New System.Drawing.Point(53, 4)
        Me.cmbMachine9.Name = "cmbMachine9"
        Me.cmbMachine9.Size = New System.Drawing.Size(62, 24)
        Me.cmbMachine9.TabIndex = 137
        '
        'cmbMachine10
        '
        Me.cmbMachine10.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbMachine10.FormattingEnabled = True
        Me.cmbMachine10.Location = New System.Drawing.Point(53, 4)
        Me.cmbMachine10.Name = "cmbMachine10"
        Me.cmbMachine10.Size = New System.Drawing.Size(62, 24)
        Me.cmbMachine10.TabIndex = 136
        '
        'frmPlanned_order
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1008, 730)
        Me.Controls.Add(Me.gpbPlanned_order_head)
        Me.Controls.Add(Me.btnPlanned_order_cancel)
        Me.IconOptions.Icon = CType(resources.GetObject("frmPlanned_order.IconOptions.Icon"), System.Drawing.Icon)
        Me.MaximumSize = New System.Drawing.Size(1024, 769)
        Me.MinimumSize = New System.Drawing.Size(1010, 762)
        Me.Name = "frmPlanned_order"
        Me.Text = "Planned order"
        Me.gpbPlanned_order_head.ResumeLayout(False)
        Me.gnxMachines.ResumeLayout(False)
        Me.gpbPlanned_order_operation_head.ResumeLayout(False)
        Me.pnlPlanned_order_operation10.ResumeLayout(False)
        Me.pnlPlanned_order_operation10.PerformLayout()
        CType(Me.tePlanned_order_operation_stop_time10.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tePlanned_order_operation_start_time10.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlPlanned_order_operation9.ResumeLayout(False)
        Me.pnlPlanned_order_operation9.PerformLayout()
        CType(Me.tePlanned_order_operation_stop_time9.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tePlanned_order_operation_start_time9.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlPlanned_order_operation8.ResumeLayout(False)
        Me.pnlPlanned_order_operation8.PerformLayout()
        CType(Me.tePlanned_order_operation_stop_time8.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tePlanned_order_operation_start_time8.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlPlanned_order_operation7.ResumeLayout(False)
        Me.pnlPlanned_order_operation7.PerformLayout()
        CType(Me.tePlanned_order_operation_stop_time7.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tePlanned_order_operation_start_time7.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlPlanned_order_operation6.ResumeLayout(False)
        Me.pnlPlanned_order_operation6.PerformLayout()
        CType(Me.tePlanned_order_operation_stop_time6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tePlanned_order_operation_start_time6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlPlanned_order_operation5.ResumeLayout(False)
        Me.pnlPlanned_order_operation5.PerformLayout()
        CType(Me.tePlanned_order_operation_stop_time5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tePlanned_order_operation_start_time5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlPlanned_order_operation4.ResumeLayout(False)
        Me.pnlPlanned_order_operation4.PerformLayout()
        CType(Me.tePlanned_order_operation_stop_time4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tePlanned_order_operation_start_time4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlPlanned_order_operation3.ResumeLayout(False)
        Me.pnlPlanned_order_operation3.PerformLayout()
        CType(Me.tePlanned_order_operation_stop_time3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tePlanned_order_operation_start_time3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlPlanned_order_operation2.ResumeLayout(False)
        Me.pnlPlanned_order_operation2.PerformLayout()
        CType(Me.tePlanned_order_operation_stop_time2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tePlanned_order_operation_start_time2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlPlanned_order_operation1.ResumeLayout(False)
        Me.pnlPlanned_order_operation1.PerformLayout()
        CType(Me.tePlanned_order_operation_stop_time1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tePlanned_order_operation_start_time1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbPlanned_order_part_head.ResumeLayout(False)
        Me.gpbPlanned_order_part_head.PerformLayout()
        CType(Me.teStop_time.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.teStart_time.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
