Partial Class frmCounters
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCounters))
        Me.lblWO_counter_value_1_2 = New System.Windows.Forms.Label()
        Me.lblWO_counter_value_1_1 = New System.Windows.Forms.Label()
        Me.lblCoil_stopped_counter_value_1_5 = New System.Windows.Forms.Label()
        Me.lblCoil_stopped_counter_value_1_4 = New System.Windows.Forms.Label()
        Me.lblCoil_stopped_counter_value_1_3 = New System.Windows.Forms.Label()
        Me.lblCoil_stopped_counter_value_1_2 = New System.Windows.Forms.Label()
        Me.lblCoil_stopped_counter_value_1_1 = New System.Windows.Forms.Label()
        Me.lblLast_saved_counter_value_1_5 = New System.Windows.Forms.Label()
        Me.lblLast_saved_counter_value_1_4 = New System.Windows.Forms.Label()
        Me.lblLast_saved_counter_value_1_3 = New System.Windows.Forms.Label()
        Me.lblLast_saved_counter_value_1_2 = New System.Windows.Forms.Label()
        Me.lblLast_saved_counter_value_1_1 = New System.Windows.Forms.Label()
        Me.lblCounter_value_1_5 = New System.Windows.Forms.Label()
        Me.lblCounter_value_1_4 = New System.Windows.Forms.Label()
        Me.lblCounter_value_1_3 = New System.Windows.Forms.Label()
        Me.lblCounter_value_1_2 = New System.Windows.Forms.Label()
        Me.lblCounter_value_1_1 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lblCurrent_counter_value_header_1 = New System.Windows.Forms.Label()
        Me.lblCurrent_counter_value_1_1 = New System.Windows.Forms.Label()
        Me.lblCounters_wo1_wo_qty_value = New System.Windows.Forms.Label()
        Me.btnReset_order_1 = New System.Windows.Forms.Button()
        Me.btnCoil_1_5 = New System.Windows.Forms.Button()
        Me.btnCoil_1_4 = New System.Windows.Forms.Button()
        Me.btnCoil_1_3 = New System.Windows.Forms.Button()
        Me.btnCoil_1_2 = New System.Windows.Forms.Button()
        Me.btnCoil_1_1 = New System.Windows.Forms.Button()
        Me.lblCounters_wo2_wo_qty_value = New System.Windows.Forms.Label()
        Me.btnReset_order_2 = New System.Windows.Forms.Button()
        Me.btnCoil_2_5 = New System.Windows.Forms.Button()
        Me.btnCoil_2_4 = New System.Windows.Forms.Button()
        Me.btnCoil_2_3 = New System.Windows.Forms.Button()
        Me.btnCoil_2_2 = New System.Windows.Forms.Button()
        Me.btnCoil_2_1 = New System.Windows.Forms.Button()
        Me.gpbCounters_header = New System.Windows.Forms.GroupBox()
        Me.btnUpdate = New System.Windows.Forms.Button()
        Me.lblWO_counter_value_1_5 = New System.Windows.Forms.Label()
        Me.lblWO_counter_value_1_4 = New System.Windows.Forms.Label()
        Me.picCounter = New System.Windows.Forms.PictureBox()
        Me.lblCounter_header = New System.Windows.Forms.Label()
        Me.lblWO_counter_value_1_3 = New System.Windows.Forms.Label()
        Me.bgwUpdate_counters = New System.ComponentModel.BackgroundWorker()
        Me.bgwSave_counter_values = New System.ComponentModel.BackgroundWorker()
        Me.tmrUpdate_counters = New System.Windows.Forms.Timer(Me.components)
        Me.tmrSave_values = New System.Windows.Forms.Timer(Me.components)
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.gbpCounter_main = New System.Windows.Forms.GroupBox()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.lblWO_info_pos_5 = New System.Windows.Forms.Label()
        Me.btnCoil_5_wo_qty = New System.Windows.Forms.Button()
        Me.lblCounters_wo5_wo_qty_header = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.txtCoil_wo_text_5 = New System.Windows.Forms.TextBox()
        Me.btnReset_order_5 = New System.Windows.Forms.Button()
        Me.btnCoil_5_1 = New System.Windows.Forms.Button()
        Me.btnCoil_5_2 = New System.Windows.Forms.Button()
        Me.btnCoil_5_3 = New System.Windows.Forms.Button()
        Me.btnCoil_5_4 = New System.Windows.Forms.Button()
        Me.btnCoil_5_5 = New System.Windows.Forms.Button()
        Me.lblCounters_wo5_wo_qty_value = New System.Windows.Forms.Label()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.lblWO_info_pos_4 = New System.Windows.Forms.Label()
        Me.btnCoil_4_wo_qty = New System.Windows.Forms.Button()
        Me.lblCounters_wo4_wo_qty_header = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txtCoil_wo_text_4 = New System.Windows.Forms.TextBox()
        Me.btnReset_order_4 = New System.Windows.Forms.Button()
        Me.btnCoil_4_1 = New System.Windows.Forms.Button()
        Me.btnCoil_4_2 = New System.Windows.Forms.Button()
        Me.btnCoil_4_3 = New System.Windows.Forms.Button()
        Me.btnCoil_4_4 = New System.Windows.Forms.Button()
        Me.btnCoil_4_5 = New System.Windows.Forms.Button()
        Me.lblCounters_wo4_wo_qty_value = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.lblWO_info_pos_3 = New System.Windows.Forms.Label()
        Me.btnCoil_3_wo_qty = New System.Windows.Forms.Button()
        Me.lblCounters_wo3_wo_qty_header = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtCoil_wo_text_3 = New System.Windows.Forms.TextBox()
        Me.btnReset_order_3 = New System.Windows.Forms.Button()
        Me.btnCoil_3_1 = New System.Windows.Forms.Button()
        Me.btnCoil_3_2 = New System.Windows.Forms.Button()
        Me.btnCoil_3_3 = New System.Windows.Forms.Button()
        Me.btnCoil_3_4 = New System.Windows.Forms.Button()
        Me.btnCoil_3_5 = New System.Windows.Forms.Button()
        Me.lblCounters_wo3_wo_qty_value = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.lblWO_info_pos_2 = New System.Windows.Forms.Label()
        Me.btnCoil_2_wo_qty = New System.Windows.Forms.Button()
        Me.lblCounters_wo2_wo_qty_header = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtCoil_wo_text_2 = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.lblWO_info_pos_1 = New System.Windows.Forms.Label()
        Me.btnCoil_1_wo_qty = New System.Windows.Forms.Button()
        Me.lblCounters_wo1_wo_qty_header = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.txtCoil_wo_text_1 = New System.Windows.Forms.TextBox()
        Me.tmrRed_green_coil_state = New System.Windows.Forms.Timer(Me.components)
        Me.bgwRed_green_coil_state = New System.ComponentModel.BackgroundWorker()
        Me.EasyDAClient1 = New OpcLabs.EasyOpc.DataAccess.EasyDAClient(Me.components)
        Me.tmr_count_value_color = New System.Windows.Forms.Timer(Me.components)
        Me.tmrUpdate_Belleren_statistics = New System.Windows.Forms.Timer(Me.components)
        Me.bgwUpdate_Belleren_statistics = New System.ComponentModel.BackgroundWorker()
        Me.tmrCheck_events = New System.Windows.Forms.Timer(Me.components)
        Me.tmrTEST_Update_count = New System.Windows.Forms.Timer(Me.components)
        Me.gpbDebug = New System.Windows.Forms.GroupBox()
        Me.btnCoil5_plus_1billion = New System.Windows.Forms.Button()
        Me.btnCoil5_minus_1000 = New System.Windows.Forms.Button()
        Me.btnCoil5_plus_1000 = New System.Windows.Forms.Button()
        Me.btnCoil4_plus_1billion = New System.Windows.Forms.Button()
        Me.btnCoil4_minus_1000 = New System.Windows.Forms.Button()
        Me.btnCoil4_plus_1000 = New System.Windows.Forms.Button()
        Me.btnCoil3_plus_1billion = New System.Windows.Forms.Button()
        Me.btnCoil3_minus_1000 = New System.Windows.Forms.Button()
        Me.btnCoil3_plus_1000 = New System.Windows.Forms.Button()
        Me.btnCoil2_plus_1billion = New System.Windows.Forms.Button()
        Me.btnCoil2_minus_1000 = New System.Windows.Forms.Button()
        Me.btnCoil2_plus_1000 = New System.Windows.Forms.Button()
        Me.btnCoil1_plus_1billion = New System.Windows.Forms.Button()
        Me.btnCoil1_minus_1000 = New System.Windows.Forms.Button()
        Me.btnCoil1_plus_1000 = New System.Windows.Forms.Button()
        Me.tmrWatchdog = New System.Windows.Forms.Timer(Me.components)
        Me.gpbCounters_header.SuspendLayout()
        CType(Me.picCounter, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbpCounter_main.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.gpbDebug.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblWO_counter_value_1_2
        '
        Me.lblWO_counter_value_1_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblWO_counter_value_1_2.Location = New System.Drawing.Point(422, 12)
        Me.lblWO_counter_value_1_2.Name = "lblWO_counter_value_1_2"
        Me.lblWO_counter_value_1_2.Size = New System.Drawing.Size(121, 24)
        Me.lblWO_counter_value_1_2.TabIndex = 43
        Me.lblWO_counter_value_1_2.Text = "75897587"
        '
        'lblWO_counter_value_1_1
        '
        Me.lblWO_counter_value_1_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblWO_counter_value_1_1.Location = New System.Drawing.Point(301, 12)
        Me.lblWO_counter_value_1_1.Name = "lblWO_counter_value_1_1"
        Me.lblWO_counter_value_1_1.Size = New System.Drawing.Size(117, 24)
        Me.lblWO_counter_value_1_1.TabIndex = 42
        Me.lblWO_counter_value_1_1.Text = "75897587"
        '
        'lblCoil_stopped_counter_value_1_5
        '
        Me.lblCoil_stopped_counter_value_1_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblCoil_stopped_counter_value_1_5.Location = New System.Drawing.Point(579, 181)
        Me.lblCoil_stopped_counter_value_1_5.Name = "lblCoil_stopped_counter_value_1_5"
        Me.lblCoil_stopped_counter_value_1_5.Size = New System.Drawing.Size(192, 24)
        Me.lblCoil_stopped_counter_value_1_5.TabIndex = 40
        Me.lblCoil_stopped_counter_value_1_5.Text = "75897587"
        Me.lblCoil_stopped_counter_value_1_5.Visible = False
        '
        'lblCoil_stopped_counter_value_1_4
        '
        Me.lblCoil_stopped_counter_value_1_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblCoil_stopped_counter_value_1_4.Location = New System.Drawing.Point(579, 145)
        Me.lblCoil_stopped_counter_value_1_4.Name = "lblCoil_stopped_counter_value_1_4"
        Me.lblCoil_stopped_counter_value_1_4.Size = New System.Drawing.Size(192, 24)
        Me.lblCoil_stopped_counter_value_1_4.TabIndex = 39
        Me.lblCoil_stopped_counter_value_1_4.Text = "75897587"
        Me.lblCoil_stopped_counter_value_1_4.Visible = False
        '
        'lblCoil_stopped_counter_value_1_3
        '
        Me.lblCoil_stopped_counter_value_1_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblCoil_stopped_counter_value_1_3.Location = New System.Drawing.Point(579, 109)
        Me.lblCoil_stopped_counter_value_1_3.Name = "lblCoil_stopped_counter_value_1_3"
        Me.lblCoil_stopped_counter_value_1_3.Size = New System.Drawing.Size(192, 24)
        Me.lblCoil_stopped_counter_value_1_3.TabIndex = 38
        Me.lblCoil_stopped_counter_value_1_3.Text = "75897587"
        Me.lblCoil_stopped_counter_value_1_3.Visible = False
        '
        'lblCoil_stopped_counter_value_1_2
        '
        Me.lblCoil_stopped_counter_value_1_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblCoil_stopped_counter_value_1_2.Location = New System.Drawing.Point(579, 73)
        Me.lblCoil_stopped_counter_value_1_2.Name = "lblCoil_stopped_counter_value_1_2"
        Me.lblCoil_stopped_counter_value_1_2.Size = New System.Drawing.Size(192, 24)
        Me.lblCoil_stopped_counter_value_1_2.TabIndex = 37
        Me.lblCoil_stopped_counter_value_1_2.Text = "75897587"
        Me.lblCoil_stopped_counter_value_1_2.Visible = False
        '
        'lblCoil_stopped_counter_value_1_1
        '
        Me.lblCoil_stopped_counter_value_1_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblCoil_stopped_counter_value_1_1.Location = New System.Drawing.Point(579, 37)
        Me.lblCoil_stopped_counter_value_1_1.Name = "lblCoil_stopped_counter_value_1_1"
        Me.lblCoil_stopped_counter_value_1_1.Size = New System.Drawing.Size(192, 24)
        Me.lblCoil_stopped_counter_value_1_1.TabIndex = 36
        Me.lblCoil_stopped_counter_value_1_1.Text = "75897587"
        Me.lblCoil_stopped_counter_value_1_1.Visible = False
        '
        'lblLast_saved_counter_value_1_5
        '
        Me.lblLast_saved_counter_value_1_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblLast_saved_counter_value_1_5.Location = New System.Drawing.Point(367, 181)
        Me.lblLast_saved_counter_value_1_5.Name = "lblLast_saved_counter_value_1_5"
        Me.lblLast_saved_counter_value_1_5.Size = New System.Drawing.Size(136, 24)
        Me.lblLast_saved_counter_value_1_5.TabIndex = 35
        Me.lblLast_saved_counter_value_1_5.Text = "75897587"
        Me.lblLast_saved_counter_value_1_5.Visible = False
        '
        'lblLast_saved_counter_value_1_4
        '
        Me.lblLast_saved_counter_value_1_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblLast_saved_counter_value_1_4.Location = New System.Drawing.Point(367, 145)
        Me.lblLast_saved_counter_value_1_4.Name = "lblLast_saved_counter_value_1_4"
        Me.lblLast_saved_counter_value_1_4.Size = New System.Drawing.Size(136, 24)
        Me.lblLast_saved_counter_value_1_4.TabIndex = 34
        Me.lblLast_saved_counter_value_1_4.Text = "75897587"
        Me.lblLast_saved_counter_value_1_4.Visible = False
        '
        'lblLast_saved_counter_value_1_3
        '
        Me.lblLast_saved_counter_value_1_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblLast_saved_counter_value_1_3.Location = New System.Drawing.Point(367, 109)
        Me.lblLast_saved_counter_value_1_3.Name = "lblLast_saved_counter_value_1_3"
        Me.lblLast_saved_counter_value_1_3.Size = New System.Drawing.Size(136, 24)
        Me.lblLast_saved_counter_value_1_3.TabIndex = 33
        Me.lblLast_saved_counter_value_1_3.Text = "75897587"
        Me.lblLast_saved_counter_value_1_3.Visible = False
        '
        'lblLast_saved_counter_value_1_2
        '
        Me.lblLast_saved_counter_value_1_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblLast_saved_counter_value_1_2.Location = New System.Drawing.Point(367, 73)
        Me.lblLast_saved_counter_value_1_2.Name = "lblLast_saved_counter_value_1_2"
        Me.lblLast_saved_counter_value_1_2.Size = New System.Drawing.Size(136, 24)
        Me.lblLast_saved_counter_value_1_2.TabIndex = 32
        Me.lblLast_saved_counter_value_1_2.Text = "75897587"
        Me.lblLast_saved_counter_value_1_2.Visible = False
        '
        'lblLast_saved_counter_value_1_1
        '
        Me.lblLast_saved_counter_value_1_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblLast_saved_counter_value_1_1.Location = New System.Drawing.Point(367, 37)
        Me.lblLast_saved_counter_value_1_1.Name = "lblLast_saved_counter_value_1_1"
        Me.lblLast_saved_counter_value_1_1.Size = New System.Drawing.Size(136, 24)
        Me.lblLast_saved_counter_value_1_1.TabIndex = 31
        Me.lblLast_saved_counter_value_1_1.Text = "75897587"
        Me.lblLast_saved_counter_value_1_1.Visible = False
        '
        'lblCounter_value_1_5
        '
        Me.lblCounter_value_1_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblCounter_value_1_5.Location = New System.Drawing.Point(178, 181)
        Me.lblCounter_value_1_5.Name = "lblCounter_value_1_5"
        Me.lblCounter_value_1_5.Size = New System.Drawing.Size(183, 24)
        Me.lblCounter_value_1_5.TabIndex = 30
        Me.lblCounter_value_1_5.Text = "75897587"
        Me.lblCounter_value_1_5.Visible = False
        '
        'lblCounter_value_1_4
        '
        Me.lblCounter_value_1_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblCounter_value_1_4.Location = New System.Drawing.Point(178, 145)
        Me.lblCounter_value_1_4.Name = "lblCounter_value_1_4"
        Me.lblCounter_value_1_4.Size = New System.Drawing.Size(183, 24)
        Me.lblCounter_value_1_4.TabIndex = 29
        Me.lblCounter_value_1_4.Text = "75897587"
        Me.lblCounter_value_1_4.Visible = False
        '
        'lblCounter_value_1_3
        '
        Me.lblCounter_value_1_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblCounter_value_1_3.Location = New System.Drawing.Point(178, 109)
        Me.lblCounter_value_1_3.Name = "lblCounter_value_1_3"
        Me.lblCounter_value_1_3.Size = New System.Drawing.Size(183, 24)
        Me.lblCounter_value_1_3.TabIndex = 28
        Me.lblCounter_value_1_3.Text = "75897587"
        Me.lblCounter_value_1_3.Visible = False
        '
        'lblCounter_value_1_2
        '
        Me.lblCounter_value_1_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblCounter_value_1_2.Location = New System.Drawing.Point(178, 73)
        Me.lblCounter_value_1_2.Name = "lblCounter_value_1_2"
        Me.lblCounter_value_1_2.Size = New System.Drawing.Size(183, 24)
        Me.lblCounter_value_1_2.TabIndex = 27
        Me.lblCounter_value_1_2.Text = "75897587"
        Me.lblCounter_value_1_2.Visible = False
        '
        'lblCounter_value_1_1
        '
        Me.lblCounter_value_1_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblCounter_value_1_1.Location = New System.Drawing.Point(178, 37)
        Me.lblCounter_value_1_1.Name = "lblCounter_value_1_1"
        Me.lblCounter_value_1_1.Size = New System.Drawing.Size(183, 24)
        Me.lblCounter_value_1_1.TabIndex = 26
        Me.lblCounter_value_1_1.Text = "75897587"
        Me.lblCounter_value_1_1.Visible = False
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label3.Location = New System.Drawing.Point(203, 122)
        Me.Label3.MaximumSize = New System.Drawing.Size(0, 39)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(0, 39)
        Me.Label3.TabIndex = 12
        Me.Label3.Text = "1254875"
        Me.Label3.Visible = False
        '
        'lblCurrent_counter_value_header_1
        '
        Me.lblCurrent_counter_value_header_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblCurrent_counter_value_header_1.Location = New System.Drawing.Point(199, 28)
        Me.lblCurrent_counter_value_header_1.MaximumSize = New System.Drawing.Size(0, 24)
        Me.lblCurrent_counter_value_header_1.MinimumSize = New System.Drawing.Size(0, 24)
        Me.lblCurrent_counter_value_header_1.Name = "lblCurrent_counter_value_header_1"
        Me.lblCurrent_counter_value_header_1.Size = New System.Drawing.Size(0, 24)
        Me.lblCurrent_counter_value_header_1.TabIndex = 9
        Me.lblCurrent_counter_value_header_1.Text = "Current counter value"
        Me.lblCurrent_counter_value_header_1.Visible = False
        '
        'lblCurrent_counter_value_1_1
        '
        Me.lblCurrent_counter_value_1_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblCurrent_counter_value_1_1.Location = New System.Drawing.Point(203, 61)
        Me.lblCurrent_counter_value_1_1.MaximumSize = New System.Drawing.Size(0, 39)
        Me.lblCurrent_counter_value_1_1.Name = "lblCurrent_counter_value_1_1"
        Me.lblCurrent_counter_value_1_1.Size = New System.Drawing.Size(0, 39)
        Me.lblCurrent_counter_value_1_1.TabIndex = 8
        Me.lblCurrent_counter_value_1_1.Text = "1254875"
        Me.lblCurrent_counter_value_1_1.Visible = False
        '
        'lblCounters_wo1_wo_qty_value
        '
        Me.lblCounters_wo1_wo_qty_value.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold)
        Me.lblCounters_wo1_wo_qty_value.Location = New System.Drawing.Point(388, 65)
        Me.lblCounters_wo1_wo_qty_value.Name = "lblCounters_wo1_wo_qty_value"
        Me.lblCounters_wo1_wo_qty_value.Size = New System.Drawing.Size(268, 39)
        Me.lblCounters_wo1_wo_qty_value.TabIndex = 7
        Me.lblCounters_wo1_wo_qty_value.Text = "QTY-Number goes here"
        '
        'btnReset_order_1
        '
        Me.btnReset_order_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.btnReset_order_1.Location = New System.Drawing.Point(42, 70)
        Me.btnReset_order_1.Name = "btnReset_order_1"
        Me.btnReset_order_1.Size = New System.Drawing.Size(229, 30)
        Me.btnReset_order_1.TabIndex = 5
        Me.btnReset_order_1.Text = "Avsluta order"
        Me.btnReset_order_1.UseVisualStyleBackColor = True
        '
        'btnCoil_1_5
        '
        Me.btnCoil_1_5.BackColor = System.Drawing.SystemColors.Control
        Me.btnCoil_1_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.btnCoil_1_5.Location = New System.Drawing.Point(775, 14)
        Me.btnCoil_1_5.Name = "btnCoil_1_5"
        Me.btnCoil_1_5.Size = New System.Drawing.Size(117, 40)
        Me.btnCoil_1_5.TabIndex = 4
        Me.btnCoil_1_5.Text = "Coil 5"
        Me.btnCoil_1_5.UseVisualStyleBackColor = False
        '
        'btnCoil_1_4
        '
        Me.btnCoil_1_4.BackColor = System.Drawing.Color.Red
        Me.btnCoil_1_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.btnCoil_1_4.Location = New System.Drawing.Point(652, 14)
        Me.btnCoil_1_4.Name = "btnCoil_1_4"
        Me.btnCoil_1_4.Size = New System.Drawing.Size(117, 40)
        Me.btnCoil_1_4.TabIndex = 3
        Me.btnCoil_1_4.Text = "Coil 4"
        Me.btnCoil_1_4.UseVisualStyleBackColor = False
        '
        'btnCoil_1_3
        '
        Me.btnCoil_1_3.BackColor = System.Drawing.Color.Red
        Me.btnCoil_1_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.btnCoil_1_3.Location = New System.Drawing.Point(526, 14)
        Me.btnCoil_1_3.Name = "btnCoil_1_3"
        Me.btnCoil_1_3.Size = New System.Drawing.Size(117, 40)
        Me.btnCoil_1_3.TabIndex = 2
        Me.btnCoil_1_3.Text = "Coil 3"
        Me.btnCoil_1_3.UseVisualStyleBackColor = False
        '
        'btnCoil_1_2
        '
        Me.btnCoil_1_2.BackColor = System.Drawing.Color.Red
        Me.btnCoil_1_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.btnCoil_1_2.Location = New System.Drawing.Point(403, 14)
        Me.btnCoil_1_2.Name = "btnCoil_1_2"
        Me.btnCoil_1_2.Size = New System.Drawing.Size(117, 40)
        Me.btnCoil_1_2.TabIndex = 1
        Me.btnCoil_1_2.Text = "Coil 2"
        Me.btnCoil_1_2.UseVisualStyleBackColor = False
        '
        'btnCoil_1_1
        '
        Me.btnCoil_1_1.BackColor = System.Drawing.Color.Red
        Me.btnCoil_1_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.btnCoil_1_1.Location = New System.Drawing.Point(278, 14)
        Me.btnCoil_1_1.Name = "btnCoil_1_1"
        Me.btnCoil_1_1.Size = New System.Drawing.Size(117, 40)
        Me.btnCoil_1_1.TabIndex = 0
        Me.btnCoil_1_1.Text = "Coil 1"
        Me.btnCoil_1_1.UseVisualStyleBackColor = False
        '
        'lblCounters_wo2_wo_qty_value
        '
        Me.lblCounters_wo2_wo_qty_value.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCounters_wo2_wo_qty_value.Location = New System.Drawing.Point(388, 65)
        Me.lblCounters_wo2_wo_qty_value.Name = "lblCounters_wo2_wo_qty_value"
        Me.lblCounters_wo2_wo_qty_value.Size = New System.Drawing.Size(268, 39)
        Me.lblCounters_wo2_wo_qty_value.TabIndex = 54
        Me.lblCounters_wo2_wo_qty_value.Text = "QTY-Number goes here"
        '
        'btnReset_order_2
        '
        Me.btnReset_order_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.btnReset_order_2.Location = New System.Drawing.Point(42, 70)
        Me.btnReset_order_2.Name = "btnReset_order_2"
        Me.btnReset_order_2.Size = New System.Drawing.Size(229, 30)
        Me.btnReset_order_2.TabIndex = 52
        Me.btnReset_order_2.Text = "Avsluta order"
        Me.btnReset_order_2.UseVisualStyleBackColor = True
        '
        'btnCoil_2_5
        '
        Me.btnCoil_2_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.btnCoil_2_5.Location = New System.Drawing.Point(775, 14)
        Me.btnCoil_2_5.Name = "btnCoil_2_5"
        Me.btnCoil_2_5.Size = New System.Drawing.Size(117, 40)
        Me.btnCoil_2_5.TabIndex = 51
        Me.btnCoil_2_5.Text = "Coil 5"
        Me.btnCoil_2_5.UseVisualStyleBackColor = True
        '
        'btnCoil_2_4
        '
        Me.btnCoil_2_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.btnCoil_2_4.Location = New System.Drawing.Point(652, 14)
        Me.btnCoil_2_4.Name = "btnCoil_2_4"
        Me.btnCoil_2_4.Size = New System.Drawing.Size(117, 40)
        Me.btnCoil_2_4.TabIndex = 50
        Me.btnCoil_2_4.Text = "Coil 4"
        Me.btnCoil_2_4.UseVisualStyleBackColor = True
        '
        'btnCoil_2_3
        '
        Me.btnCoil_2_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.btnCoil_2_3.Location = New System.Drawing.Point(526, 14)
        Me.btnCoil_2_3.Name = "btnCoil_2_3"
        Me.btnCoil_2_3.Size = New System.Drawing.Size(117, 40)
        Me.btnCoil_2_3.TabIndex = 49
        Me.btnCoil_2_3.Text = "Coil 3"
        Me.btnCoil_2_3.UseVisualStyleBackColor = True
        '
        'btnCoil_2_2
        '
        Me.btnCoil_2_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.btnCoil_2_2.Location = New System.Drawing.Point(403, 14)
        Me.btnCoil_2_2.Name = "btnCoil_2_2"
        Me.btnCoil_2_2.Size = New System.Drawing.Size(117, 40)
        Me.btnCoil_2_2.TabIndex = 48
        Me.btnCoil_2_2.Text = "Coil 2"
        Me.btnCoil_2_2.UseVisualStyleBackColor = True
        '
        'btnCoil_2_1
        '
        Me.btnCoil_2_1.BackColor = System.Drawing.SystemColors.Control
        Me.btnCoil_2_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.btnCoil_2_1.Location = New System.Drawing.Point(278, 14)
        Me.btnCoil_2_1.Name = "btnCoil_2_1"
        Me.btnCoil_2_1.Size = New System.Drawing.Size(117, 40)
        Me.btnCoil_2_1.TabIndex = 47
        Me.btnCoil_2_1.Text = "Coil 1"
        Me.btnCoil_2_1.UseVisualStyleBackColor = False
        '
        'gpbCounters_header
        '
        Me.gpbCounters_header.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbCounters_header.BackColor = System.Drawing.Color.Transparent
        Me.gpbCounters_header.Controls.Add(Me.btnUpdate)
        Me.gpbCounters_header.Controls.Add(Me.lblWO_counter_value_1_5)
        Me.gpbCounters_header.Controls.Add(Me.lblWO_counter_value_1_4)
        Me.gpbCounters_header.Controls.Add(Me.picCounter)
        Me.gpbCounters_header.Controls.Add(Me.lblCounter_header)
        Me.gpbCounters_header.Controls.Add(Me.lblWO_counter_value_1_1)
        Me.gpbCounters_header.Controls.Add(Me.lblWO_counter_value_1_2)
        Me.gpbCounters_header.Controls.Add(Me.lblWO_counter_value_1_3)
        Me.gpbCounters_header.Location = New System.Drawing.Point(14, -4)
        Me.gpbCounters_header.Name = "gpbCounters_header"
        Me.gpbCounters_header.Size = New System.Drawing.Size(1147, 40)
        Me.gpbCounters_header.TabIndex = 66
        Me.gpbCounters_header.TabStop = False
        '
        'btnUpdate
        '
        Me.btnUpdate.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.btnUpdate.Location = New System.Drawing.Point(929, 11)
        Me.btnUpdate.Name = "btnUpdate"
        Me.btnUpdate.Size = New System.Drawing.Size(138, 27)
        Me.btnUpdate.TabIndex = 98
        Me.btnUpdate.Text = "Uppdatera DB"
        Me.btnUpdate.UseVisualStyleBackColor = True
        Me.btnUpdate.Visible = False
        '
        'lblWO_counter_value_1_5
        '
        Me.lblWO_counter_value_1_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblWO_counter_value_1_5.Location = New System.Drawing.Point(796, 12)
        Me.lblWO_counter_value_1_5.Name = "lblWO_counter_value_1_5"
        Me.lblWO_counter_value_1_5.Size = New System.Drawing.Size(131, 24)
        Me.lblWO_counter_value_1_5.TabIndex = 47
        Me.lblWO_counter_value_1_5.Text = "75897587"
        '
        'lblWO_counter_value_1_4
        '
        Me.lblWO_counter_value_1_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblWO_counter_value_1_4.Location = New System.Drawing.Point(671, 11)
        Me.lblWO_counter_value_1_4.Name = "lblWO_counter_value_1_4"
        Me.lblWO_counter_value_1_4.Size = New System.Drawing.Size(119, 24)
        Me.lblWO_counter_value_1_4.TabIndex = 46
        Me.lblWO_counter_value_1_4.Text = "75897587"
        '
        'picCounter
        '
        Me.picCounter.Image = CType(resources.GetObject("picCounter.Image"), System.Drawing.Image)
        Me.picCounter.Location = New System.Drawing.Point(6, 9)
        Me.picCounter.Name = "picCounter"
        Me.picCounter.Size = New System.Drawing.Size(32, 28)
        Me.picCounter.TabIndex = 1
        Me.picCounter.TabStop = False
        '
        'lblCounter_header
        '
        Me.lblCounter_header.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCounter_header.Location = New System.Drawing.Point(34, 12)
        Me.lblCounter_header.Name = "lblCounter_header"
        Me.lblCounter_header.Size = New System.Drawing.Size(248, 24)
        Me.lblCounter_header.TabIndex = 0
        Me.lblCounter_header.Text = "Counters"
        '
        'lblWO_counter_value_1_3
        '
        Me.lblWO_counter_value_1_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblWO_counter_value_1_3.Location = New System.Drawing.Point(549, 11)
        Me.lblWO_counter_value_1_3.Name = "lblWO_counter_value_1_3"
        Me.lblWO_counter_value_1_3.Size = New System.Drawing.Size(115, 24)
        Me.lblWO_counter_value_1_3.TabIndex = 44
        Me.lblWO_counter_value_1_3.Text = "75897587"
        '
        'bgwUpdate_counters
        '
        '
        'bgwSave_counter_values
        '
        '
        'tmrUpdate_counters
        '
        Me.tmrUpdate_counters.Interval = 595
        '
        'tmrSave_values
        '
        Me.tmrSave_values.Interval = 2500
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label1.Location = New System.Drawing.Point(16, 17)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(159, 20)
        Me.Label1.TabIndex = 92
        Me.Label1.Text = "Workorder-counter"
        Me.Label1.Visible = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label2.Location = New System.Drawing.Point(579, 17)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(180, 20)
        Me.Label2.TabIndex = 91
        Me.Label2.Text = "Coil changed state at"
        Me.Label2.Visible = False
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label11.Location = New System.Drawing.Point(367, 15)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(209, 20)
        Me.Label11.TabIndex = 90
        Me.Label11.Text = "Last saved counter value"
        Me.Label11.Visible = False
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label16.Location = New System.Drawing.Point(178, 15)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(182, 20)
        Me.Label16.TabIndex = 89
        Me.Label16.Text = "Current counter value"
        Me.Label16.Visible = False
        '
        'gbpCounter_main
        '
        Me.gbpCounter_main.Controls.Add(Me.GroupBox5)
        Me.gbpCounter_main.Controls.Add(Me.GroupBox4)
        Me.gbpCounter_main.Controls.Add(Me.GroupBox3)
        Me.gbpCounter_main.Controls.Add(Me.GroupBox2)
        Me.gbpCounter_main.Controls.Add(Me.GroupBox1)
        Me.gbpCounter_main.Location = New System.Drawing.Point(14, 36)
        Me.gbpCounter_main.Name = "gbpCounter_main"
        Me.gbpCounter_main.Size = New System.Drawing.Size(1147, 589)
        Me.gbpCounter_main.TabIndex = 67
        Me.gbpCounter_main.TabStop = False
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.lblWO_info_pos_5)
        Me.GroupBox5.Controls.Add(Me.btnCoil_5_wo_qty)
        Me.GroupBox5.Controls.Add(Me.lblCounters_wo5_wo_qty_header)
        Me.GroupBox5.Controls.Add(Me.Label8)
        Me.GroupBox5.Controls.Add(Me.btnCancel)
        Me.GroupBox5.Controls.Add(Me.txtCoil_wo_text_5)
        Me.GroupBox5.Controls.Add(Me.btnReset_order_5)
        Me.GroupBox5.Controls.Add(Me.btnCoil_5_1)
        Me.GroupBox5.Controls.Add(Me.btnCoil_5_2)
        Me.GroupBox5.Controls.Add(Me.btnCoil_5_3)
        Me.GroupBox5.Controls.Add(Me.btnCoil_5_4)
        Me.GroupBox5.Controls.Add(Me.btnCoil_5_5)
        Me.GroupBox5.Controls.Add(Me.lblCounters_wo5_wo_qty_value)
        Me.GroupBox5.Location = New System.Drawing.Point(6, 456)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(1129, 119)
        Me.GroupBox5.TabIndex = 4
        Me.GroupBox5.TabStop = False
        '
        'lblWO_info_pos_5
        '
        Me.lblWO_info_pos_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWO_info_pos_5.Location = New System.Drawing.Point(651, 57)
        Me.lblWO_info_pos_5.Name = "lblWO_info_pos_5"
        Me.lblWO_info_pos_5.Size = New System.Drawing.Size(241, 49)
        Me.lblWO_info_pos_5.TabIndex = 100
        Me.lblWO_info_pos_5.Text = "Part:100252" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "WO-No : 123456789" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.lblWO_info_pos_5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'btnCoil_5_wo_qty
        '
        Me.btnCoil_5_wo_qty.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.btnCoil_5_wo_qty.Location = New System.Drawing.Point(923, 14)
        Me.btnCoil_5_wo_qty.Name = "btnCoil_5_wo_qty"
        Me.btnCoil_5_wo_qty.Size = New System.Drawing.Size(138, 40)
        Me.btnCoil_5_wo_qty.TabIndex = 99
        Me.btnCoil_5_wo_qty.Text = "Starta order"
        Me.btnCoil_5_wo_qty.UseVisualStyleBackColor = True
        '
        'lblCounters_wo5_wo_qty_header
        '
        Me.lblCounters_wo5_wo_qty_header.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold)
        Me.lblCounters_wo5_wo_qty_header.Location = New System.Drawing.Point(282, 65)
        Me.lblCounters_wo5_wo_qty_header.Name = "lblCounters_wo5_wo_qty_header"
        Me.lblCounters_wo5_wo_qty_header.Size = New System.Drawing.Size(111, 39)
        Me.lblCounters_wo5_wo_qty_header.TabIndex = 98
        Me.lblCounters_wo5_wo_qty_header.Text = "Antal"
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(6, 22)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(32, 53)
        Me.Label8.TabIndex = 96
        Me.Label8.Text = "5"
        '
        'btnCancel
        '
        Me.btnCancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.btnCancel.Location = New System.Drawing.Point(923, 70)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(202, 41)
        Me.btnCancel.TabIndex = 58
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'txtCoil_wo_text_5
        '
        Me.txtCoil_wo_text_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold)
        Me.txtCoil_wo_text_5.Location = New System.Drawing.Point(44, 14)
        Me.txtCoil_wo_text_5.Multiline = True
        Me.txtCoil_wo_text_5.Name = "txtCoil_wo_text_5"
        Me.txtCoil_wo_text_5.Size = New System.Drawing.Size(228, 50)
        Me.txtCoil_wo_text_5.TabIndex = 57
        '
        'btnReset_order_5
        '
        Me.btnReset_order_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.btnReset_order_5.Location = New System.Drawing.Point(42, 70)
        Me.btnReset_order_5.Name = "btnReset_order_5"
        Me.btnReset_order_5.Size = New System.Drawing.Size(229, 30)
        Me.btnReset_order_5.TabIndex = 52
        Me.btnReset_order_5.Text = "Avsluta order"
        Me.btnReset_order_5.UseVisualStyleBackColor = True
        '
        'btnCoil_5_1
        '
        Me.btnCoil_5_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.btnCoil_5_1.Location = New System.Drawing.Point(278, 14)
        Me.btnCoil_5_1.Name = "btnCoil_5_1"
        Me.btnCoil_5_1.Size = New System.Drawing.Size(117, 40)
        Me.btnCoil_5_1.TabIndex = 47
        Me.btnCoil_5_1.Text = "Coil 1"
        Me.btnCoil_5_1.UseVisualStyleBackColor = True
        '
        'btnCoil_5_2
        '
        Me.btnCoil_5_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.btnCoil_5_2.Location = New System.Drawing.Point(403, 14)
        Me.btnCoil_5_2.Name = "btnCoil_5_2"
        Me.btnCoil_5_2.Size = New System.Drawing.Size(117, 40)
        Me.btnCoil_5_2.TabIndex = 48
        Me.btnCoil_5_2.Text = "Coil 2"
        Me.btnCoil_5_2.UseVisualStyleBackColor = True
        '
        'btnCoil_5_3
        '
        Me.btnCoil_5_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.btnCoil_5_3.Location = New System.Drawing.Point(526, 14)
        Me.btnCoil_5_3.Name = "btnCoil_5_3"
        Me.btnCoil_5_3.Size = New System.Drawing.Size(117, 40)
        Me.btnCoil_5_3.TabIndex = 49
        Me.btnCoil_5_3.Text = "Coil 3"
        Me.btnCoil_5_3.UseVisualStyleBackColor = True
        '
        'btnCoil_5_4
        '
        Me.btnCoil_5_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.btnCoil_5_4.Location = New System.Drawing.Point(652, 14)
        Me.btnCoil_5_4.Name = "btnCoil_5_4"
        Me.btnCoil_5_4.Size = New System.Drawing.Size(117, 40)
        Me.btnCoil_5_4.TabIndex = 50
        Me.btnCoil_5_4.Text = "Coil 4"
        Me.btnCoil_5_4.UseVisualStyleBackColor = True
        '
        'btnCoil_5_5
        '
        Me.btnCoil_5_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.btnCoil_5_5.Location = New System.Drawing.Point(775, 14)
        Me.btnCoil_5_5.Name = "btnCoil_5_5"
        Me.btnCoil_5_5.Size = New System.Drawing.Size(117, 40)
        Me.btnCoil_5_5.TabIndex = 51
        Me.btnCoil_5_5.Text = "Coil 5"
        Me.btnCoil_5_5.UseVisualStyleBackColor = True
        '
        'lblCounters_wo5_wo_qty_value
        '
        Me.lblCounters_wo5_wo_qty_value.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold)
        Me.lblCounters_wo5_wo_qty_value.Location = New System.Drawing.Point(388, 65)
        Me.lblCounters_wo5_wo_qty_value.Name = "lblCounters_wo5_wo_qty_value"
        Me.lblCounters_wo5_wo_qty_value.Size = New System.Drawing.Size(268, 39)
        Me.lblCounters_wo5_wo_qty_value.TabIndex = 54
        Me.lblCounters_wo5_wo_qty_value.Text = "QTY-Number goes here"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.lblWO_info_pos_4)
        Me.GroupBox4.Controls.Add(Me.btnCoil_4_wo_qty)
        Me.GroupBox4.Controls.Add(Me.lblCounters_wo4_wo_qty_header)
        Me.GroupBox4.Controls.Add(Me.Label7)
        Me.GroupBox4.Controls.Add(Me.txtCoil_wo_text_4)
        Me.GroupBox4.Controls.Add(Me.btnReset_order_4)
        Me.GroupBox4.Controls.Add(Me.btnCoil_4_1)
        Me.GroupBox4.Controls.Add(Me.btnCoil_4_2)
        Me.GroupBox4.Controls.Add(Me.btnCoil_4_3)
        Me.GroupBox4.Controls.Add(Me.btnCoil_4_4)
        Me.GroupBox4.Controls.Add(Me.btnCoil_4_5)
        Me.GroupBox4.Controls.Add(Me.lblCounters_wo4_wo_qty_value)
        Me.GroupBox4.Location = New System.Drawing.Point(6, 346)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(1129, 109)
        Me.GroupBox4.TabIndex = 3
        Me.GroupBox4.TabStop = False
        '
        'lblWO_info_pos_4
        '
        Me.lblWO_info_pos_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWO_info_pos_4.Location = New System.Drawing.Point(651, 57)
        Me.lblWO_info_pos_4.Name = "lblWO_info_pos_4"
        Me.lblWO_info_pos_4.Size = New System.Drawing.Size(241, 49)
        Me.lblWO_info_pos_4.TabIndex = 99
        Me.lblWO_info_pos_4.Text = "Part:100252" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "WO-No : 123456789" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.lblWO_info_pos_4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'btnCoil_4_wo_qty
        '
        Me.btnCoil_4_wo_qty.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.btnCoil_4_wo_qty.Location = New System.Drawing.Point(923, 14)
        Me.btnCoil_4_wo_qty.Name = "btnCoil_4_wo_qty"
        Me.btnCoil_4_wo_qty.Size = New System.Drawing.Size(138, 40)
        Me.btnCoil_4_wo_qty.TabIndex = 98
        Me.btnCoil_4_wo_qty.Text = "Starta order"
        Me.btnCoil_4_wo_qty.UseVisualStyleBackColor = True
        '
        'lblCounters_wo4_wo_qty_header
        '
        Me.lblCounters_wo4_wo_qty_header.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold)
        Me.lblCounters_wo4_wo_qty_header.Location = New System.Drawing.Point(282, 65)
        Me.lblCounters_wo4_wo_qty_header.Name = "lblCounters_wo4_wo_qty_header"
        Me.lblCounters_wo4_wo_qty_header.Size = New System.Drawing.Size(111, 39)
        Me.lblCounters_wo4_wo_qty_header.TabIndex = 97
        Me.lblCounters_wo4_wo_qty_header.Text = "Antal"
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(6, 22)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(32, 53)
        Me.Label7.TabIndex = 96
        Me.Label7.Text = "4"
        '
        'txtCoil_wo_text_4
        '
        Me.txtCoil_wo_text_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold)
        Me.txtCoil_wo_text_4.Location = New System.Drawing.Point(44, 14)
        Me.txtCoil_wo_text_4.Multiline = True
        Me.txtCoil_wo_text_4.Name = "txtCoil_wo_text_4"
        Me.txtCoil_wo_text_4.Size = New System.Drawing.Size(228, 50)
        Me.txtCoil_wo_text_4.TabIndex = 57
        '
        'btnReset_order_4
        '
        Me.btnReset_order_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.btnReset_order_4.Location = New System.Drawing.Point(42, 70)
        Me.btnReset_order_4.Name = "btnReset_order_4"
        Me.btnReset_order_4.Size = New System.Drawing.Size(229, 30)
        Me.btnReset_order_4.TabIndex = 52
        Me.btnReset_order_4.Text = "Avsluta order"
        Me.btnReset_order_4.UseVisualStyleBackColor = True
        '
        'btnCoil_4_1
        '
        Me.btnCoil_4_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.btnCoil_4_1.Location = New System.Drawing.Point(278, 14)
        Me.btnCoil_4_1.Name = "btnCoil_4_1"
        Me.btnCoil_4_1.Size = New System.Drawing.Size(117, 40)
        Me.btnCoil_4_1.TabIndex = 47
        Me.btnCoil_4_1.Text = "Coil 1"
        Me.btnCoil_4_1.UseVisualStyleBackColor = True
        '
        'btnCoil_4_2
        '
        Me.btnCoil_4_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.btnCoil_4_2.Location = New System.Drawing.Point(403, 14)
        Me.btnCoil_4_2.Name = "btnCoil_4_2"
        Me.btnCoil_4_2.Size = New System.Drawing.Size(117, 40)
        Me.btnCoil_4_2.TabIndex = 48
        Me.btnCoil_4_2.Text = "Coil 2"
        Me.btnCoil_4_2.UseVisualStyleBackColor = True
        '
        'btnCoil_4_3
        '
        Me.btnCoil_4_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.btnCoil_4_3.Location = New System.Drawing.Point(526, 14)
        Me.btnCoil_4_3.Name = "btnCoil_4_3"
        Me.btnCoil_4_3.Size = New System.Drawing.Size(117, 40)
        Me.btnCoil_4_3.TabIndex = 49
        Me.btnCoil_4_3.Text = "Coil 3"
        Me.btnCoil_4_3.UseVisualStyleBackColor = True
        '
        'btnCoil_4_4
        '
        Me.btnCoil_4_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.btnCoil_4_4.Location = New System.Drawing.Point(652, 14)
        Me.btnCoil_4_4.Name = "btnCoil_4_4"
        Me.btnCoil_4_4.Size = New System.Drawing.Size(117, 40)
        Me.btnCoil_4_4.TabIndex = 50
        Me.btnCoil_4_4.Text = "Coil 4"
        Me.btnCoil_4_4.UseVisualStyleBackColor = True
        '
        'btnCoil_4_5
        '
        Me.btnCoil_4_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.btnCoil_4_5.Location = New System.Drawing.Point(775, 14)
        Me.btnCoil_4_5.Name = "btnCoil_4_5"
        Me.btnCoil_4_5.Size = New System.Drawing.Size(117, 40)
        Me.btnCoil_4_5.TabIndex = 51
        Me.btnCoil_4_5.Text = "Coil 5"
        Me.btnCoil_4_5.UseVisualStyleBackColor = True
        '
        'lblCounters_wo4_wo_qty_value
        '
        Me.lblCounters_wo4_wo_qty_value.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold)
        Me.lblCounters_wo4_wo_qty_value.Location = New System.Drawing.Point(388, 65)
        Me.lblCounters_wo4_wo_qty_value.Name = "lblCounters_wo4_wo_qty_value"
        Me.lblCounters_wo4_wo_qty_value.Size = New System.Drawing.Size(268, 39)
        Me.lblCounters_wo4_wo_qty_value.TabIndex = 54
        Me.lblCounters_wo4_wo_qty_value.Text = "QTY-Number goes here"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.lblWO_info_pos_3)
        Me.GroupBox3.Controls.Add(Me.btnCoil_3_wo_qty)
        Me.GroupBox3.Controls.Add(Me.lblCounters_wo3_wo_qty_header)
        Me.GroupBox3.Controls.Add(Me.Label6)
        Me.GroupBox3.Controls.Add(Me.txtCoil_wo_text_3)
        Me.GroupBox3.Controls.Add(Me.btnReset_order_3)
        Me.GroupBox3.Controls.Add(Me.btnCoil_3_1)
        Me.GroupBox3.Controls.Add(Me.btnCoil_3_2)
        Me.GroupBox3.Controls.Add(Me.btnCoil_3_3)
        Me.GroupBox3.Controls.Add(Me.btnCoil_3_4)
        Me.GroupBox3.Controls.Add(Me.btnCoil_3_5)
        Me.GroupBox3.Controls.Add(Me.lblCounters_wo3_wo_qty_value)
        Me.GroupBox3.Location = New System.Drawing.Point(8, 236)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(1129, 109)
        Me.GroupBox3.TabIndex = 2
        Me.GroupBox3.TabStop = False
        '
        'lblWO_info_pos_3
        '
        Me.lblWO_info_pos_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWO_info_pos_3.Location = New System.Drawing.Point(651, 57)
        Me.lblWO_info_pos_3.Name = "lblWO_info_pos_3"
        Me.lblWO_info_pos_3.Size = New System.Drawing.Size(241, 49)
        Me.lblWO_info_pos_3.TabIndex = 100
        Me.lblWO_info_pos_3.Text = "Part:100252" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "WO-No : 123456789" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.lblWO_info_pos_3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'btnCoil_3_wo_qty
        '
        Me.btnCoil_3_wo_qty.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.btnCoil_3_wo_qty.Location = New System.Drawing.Point(921, 14)
        Me.btnCoil_3_wo_qty.Name = "btnCoil_3_wo_qty"
        Me.btnCoil_3_wo_qty.Size = New System.Drawing.Size(138, 40)
        Me.btnCoil_3_wo_qty.TabIndex = 99
        Me.btnCoil_3_wo_qty.Text = "Starta order"
        Me.btnCoil_3_wo_qty.UseVisualStyleBackColor = True
        '
        'lblCounters_wo3_wo_qty_header
        '
        Me.lblCounters_wo3_wo_qty_header.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold)
        Me.lblCounters_wo3_wo_qty_header.Location = New System.Drawing.Point(282, 65)
        Me.lblCounters_wo3_wo_qty_header.Name = "lblCounters_wo3_wo_qty_header"
        Me.lblCounters_wo3_wo_qty_header.Size = New System.Drawing.Size(111, 39)
        Me.lblCounters_wo3_wo_qty_header.TabIndex = 98
        Me.lblCounters_wo3_wo_qty_header.Text = "Antal"
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(6, 22)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(32, 53)
        Me.Label6.TabIndex = 96
        Me.Label6.Text = "3"
        '
        'txtCoil_wo_text_3
        '
        Me.txtCoil_wo_text_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold)
        Me.txtCoil_wo_text_3.Location = New System.Drawing.Point(44, 14)
        Me.txtCoil_wo_text_3.Multiline = True
        Me.txtCoil_wo_text_3.Name = "txtCoil_wo_text_3"
        Me.txtCoil_wo_text_3.Size = New System.Drawing.Size(228, 50)
        Me.txtCoil_wo_text_3.TabIndex = 56
        '
        'btnReset_order_3
        '
        Me.btnReset_order_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.btnReset_order_3.Location = New System.Drawing.Point(42, 70)
        Me.btnReset_order_3.Name = "btnReset_order_3"
        Me.btnReset_order_3.Size = New System.Drawing.Size(229, 30)
        Me.btnReset_order_3.TabIndex = 52
        Me.btnReset_order_3.Text = "Avsluta order"
        Me.btnReset_order_3.UseVisualStyleBackColor = True
        '
        'btnCoil_3_1
        '
        Me.btnCoil_3_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.btnCoil_3_1.Location = New System.Drawing.Point(278, 14)
        Me.btnCoil_3_1.Name = "btnCoil_3_1"
        Me.btnCoil_3_1.Size = New System.Drawing.Size(117, 40)
        Me.btnCoil_3_1.TabIndex = 47
        Me.btnCoil_3_1.Text = "Coil 1"
        Me.btnCoil_3_1.UseVisualStyleBackColor = True
        '
        'btnCoil_3_2
        '
        Me.btnCoil_3_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.btnCoil_3_2.Location = New System.Drawing.Point(403, 14)
        Me.btnCoil_3_2.Name = "btnCoil_3_2"
        Me.btnCoil_3_2.Size = New System.Drawing.Size(117, 40)
        Me.btnCoil_3_2.TabIndex = 48
        Me.btnCoil_3_2.Text = "Coil 2"
        Me.btnCoil_3_2.UseVisualStyleBackColor = True
        '
        'btnCoil_3_3
        '
        Me.btnCoil_3_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.btnCoil_3_3.Location = New System.Drawing.Point(526, 14)
        Me.btnCoil_3_3.Name = "btnCoil_3_3"
        Me.btnCoil_3_3.Size = New System.Drawing.Size(117, 40)
        Me.btnCoil_3_3.TabIndex = 49
        Me.btnCoil_3_3.Text = "Coil 3"
        Me.btnCoil_3_3.UseVisualStyleBackColor = True
        '
        'btnCoil_3_4
        '
        Me.btnCoil_3_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.btnCoil_3_4.Location = New System.Drawing.Point(652, 14)
        Me.btnCoil_3_4.Name = "btnCoil_3_4"
        Me.btnCoil_3_4.Size = New System.Drawing.Size(117, 40)
        Me.btnCoil_3_4.TabIndex = 50
        Me.btnCoil_3_4.Text = "Coil 4"
        Me.btnCoil_3_4.UseVisualStyleBackColor = True
        '
        'btnCoil_3_5
        '
        Me.btnCoil_3_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.btnCoil_3_5.Location = New System.Drawing.Point(775, 14)
        Me.btnCoil_3_5.Name = "btnCoil_3_5"
        Me.btnCoil_3_5.Size = New System.Drawing.Size(117, 40)
        Me.btnCoil_3_5.TabIndex = 51
        Me.btnCoil_3_5.Text = "Coil 5"
        Me.btnCoil_3_5.UseVisualStyleBackColor = True
        '
        'lblCounters_wo3_wo_qty_value
        '
        Me.lblCounters_wo3_wo_qty_value.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold)
        Me.lblCounters_wo3_wo_qty_value.Location = New System.Drawing.Point(388, 65)
        Me.lblCounters_wo3_wo_qty_value.Name = "lblCounters_wo3_wo_qty_value"
        Me.lblCounters_wo3_wo_qty_value.Size = New System.Drawing.Size(268, 39)
        Me.lblCounters_wo3_wo_qty_value.TabIndex = 54
        Me.lblCounters_wo3_wo_qty_value.Text = "QTY-Number goes here"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.lblWO_info_pos_2)
        Me.GroupBox2.Controls.Add(Me.btnCoil_2_wo_qty)
        Me.GroupBox2.Controls.Add(Me.lblCounters_wo2_wo_qty_header)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.txtCoil_wo_text_2)
        Me.GroupBox2.Controls.Add(Me.btnReset_order_2)
        Me.GroupBox2.Controls.Add(Me.btnCoil_2_1)
        Me.GroupBox2.Controls.Add(Me.btnCoil_2_2)
        Me.GroupBox2.Controls.Add(Me.btnCoil_2_3)
        Me.GroupBox2.Controls.Add(Me.btnCoil_2_4)
        Me.GroupBox2.Controls.Add(Me.btnCoil_2_5)
        Me.GroupBox2.Controls.Add(Me.lblCounters_wo2_wo_qty_value)
        Me.GroupBox2.Location = New System.Drawing.Point(8, 126)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(1129, 109)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        '
        'lblWO_info_pos_2
        '
        Me.lblWO_info_pos_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWO_info_pos_2.Location = New System.Drawing.Point(651, 57)
        Me.lblWO_info_pos_2.Name = "lblWO_info_pos_2"
        Me.lblWO_info_pos_2.Size = New System.Drawing.Size(241, 49)
        Me.lblWO_info_pos_2.TabIndex = 99
        Me.lblWO_info_pos_2.Text = "Part:100252" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "WO-No : 123456789" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.lblWO_info_pos_2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'btnCoil_2_wo_qty
        '
        Me.btnCoil_2_wo_qty.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.btnCoil_2_wo_qty.Location = New System.Drawing.Point(921, 14)
        Me.btnCoil_2_wo_qty.Name = "btnCoil_2_wo_qty"
        Me.btnCoil_2_wo_qty.Size = New System.Drawing.Size(138, 40)
        Me.btnCoil_2_wo_qty.TabIndex = 98
        Me.btnCoil_2_wo_qty.Text = "Starta order"
        Me.btnCoil_2_wo_qty.UseVisualStyleBackColor = True
        '
        'lblCounters_wo2_wo_qty_header
        '
        Me.lblCounters_wo2_wo_qty_header.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold)
        Me.lblCounters_wo2_wo_qty_header.Location = New System.Drawing.Point(282, 65)
        Me.lblCounters_wo2_wo_qty_header.Name = "lblCounters_wo2_wo_qty_header"
        Me.lblCounters_wo2_wo_qty_header.Size = New System.Drawing.Size(111, 39)
        Me.lblCounters_wo2_wo_qty_header.TabIndex = 97
        Me.lblCounters_wo2_wo_qty_header.Text = "Antal"
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(6, 22)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(32, 53)
        Me.Label5.TabIndex = 96
        Me.Label5.Text = "2"
        '
        'txtCoil_wo_text_2
        '
        Me.txtCoil_wo_text_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold)
        Me.txtCoil_wo_text_2.Location = New System.Drawing.Point(44, 14)
        Me.txtCoil_wo_text_2.Multiline = True
        Me.txtCoil_wo_text_2.Name = "txtCoil_wo_text_2"
        Me.txtCoil_wo_text_2.Size = New System.Drawing.Size(228, 50)
        Me.txtCoil_wo_text_2.TabIndex = 55
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.lblWO_info_pos_1)
        Me.GroupBox1.Controls.Add(Me.btnCoil_1_wo_qty)
        Me.GroupBox1.Controls.Add(Me.lblCounters_wo1_wo_qty_header)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.GroupBox6)
        Me.GroupBox1.Controls.Add(Me.txtCoil_wo_text_1)
        Me.GroupBox1.Controls.Add(Me.lblCounters_wo1_wo_qty_value)
        Me.GroupBox1.Controls.Add(Me.btnCoil_1_1)
        Me.GroupBox1.Controls.Add(Me.btnCoil_1_2)
        Me.GroupBox1.Controls.Add(Me.btnCoil_1_3)
        Me.GroupBox1.Controls.Add(Me.btnCoil_1_4)
        Me.GroupBox1.Controls.Add(Me.btnCoil_1_5)
        Me.GroupBox1.Controls.Add(Me.btnReset_order_1)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(1129, 109)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        '
        'lblWO_info_pos_1
        '
        Me.lblWO_info_pos_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWO_info_pos_1.Location = New System.Drawing.Point(651, 57)
        Me.lblWO_info_pos_1.Name = "lblWO_info_pos_1"
        Me.lblWO_info_pos_1.Size = New System.Drawing.Size(241, 49)
        Me.lblWO_info_pos_1.TabIndex = 98
        Me.lblWO_info_pos_1.Text = "Part:100252" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "WO-No : 123456789" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.lblWO_info_pos_1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'btnCoil_1_wo_qty
        '
        Me.btnCoil_1_wo_qty.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.btnCoil_1_wo_qty.Location = New System.Drawing.Point(921, 14)
        Me.btnCoil_1_wo_qty.Name = "btnCoil_1_wo_qty"
        Me.btnCoil_1_wo_qty.Size = New System.Drawing.Size(138, 40)
        Me.btnCoil_1_wo_qty.TabIndex = 97
        Me.btnCoil_1_wo_qty.Text = "Starta order"
        Me.btnCoil_1_wo_qty.UseVisualStyleBackColor = True
        '
        'lblCounters_wo1_wo_qty_header
        '
        Me.lblCounters_wo1_wo_qty_header.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold)
        Me.lblCounters_wo1_wo_qty_header.Location = New System.Drawing.Point(282, 65)
        Me.lblCounters_wo1_wo_qty_header.Name = "lblCounters_wo1_wo_qty_header"
        Me.lblCounters_wo1_wo_qty_header.Size = New System.Drawing.Size(111, 39)
        Me.lblCounters_wo1_wo_qty_header.TabIndex = 96
        Me.lblCounters_wo1_wo_qty_header.Text = "Antal"
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(6, 22)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(32, 53)
        Me.Label4.TabIndex = 95
        Me.Label4.Text = "1"
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.Label1)
        Me.GroupBox6.Controls.Add(Me.lblLast_saved_counter_value_1_1)
        Me.GroupBox6.Controls.Add(Me.lblLast_saved_counter_value_1_2)
        Me.GroupBox6.Controls.Add(Me.lblCounter_value_1_5)
        Me.GroupBox6.Controls.Add(Me.Label2)
        Me.GroupBox6.Controls.Add(Me.lblLast_saved_counter_value_1_3)
        Me.GroupBox6.Controls.Add(Me.lblCounter_value_1_4)
        Me.GroupBox6.Controls.Add(Me.Label11)
        Me.GroupBox6.Controls.Add(Me.lblLast_saved_counter_value_1_4)
        Me.GroupBox6.Controls.Add(Me.lblCounter_value_1_3)
        Me.GroupBox6.Controls.Add(Me.Label16)
        Me.GroupBox6.Controls.Add(Me.lblLast_saved_counter_value_1_5)
        Me.GroupBox6.Controls.Add(Me.lblCounter_value_1_2)
        Me.GroupBox6.Controls.Add(Me.lblCoil_stopped_counter_value_1_1)
        Me.GroupBox6.Controls.Add(Me.lblCounter_value_1_1)
        Me.GroupBox6.Controls.Add(Me.lblCoil_stopped_counter_value_1_2)
        Me.GroupBox6.Controls.Add(Me.lblCoil_stopped_counter_value_1_3)
        Me.GroupBox6.Controls.Add(Me.lblCoil_stopped_counter_value_1_4)
        Me.GroupBox6.Controls.Add(Me.lblCoil_stopped_counter_value_1_5)
        Me.GroupBox6.Controls.Add(Me.lblCurrent_counter_value_1_1)
        Me.GroupBox6.Controls.Add(Me.Label3)
        Me.GroupBox6.Controls.Add(Me.lblCurrent_counter_value_header_1)
        Me.GroupBox6.Location = New System.Drawing.Point(1069, 22)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(43, 42)
        Me.GroupBox6.TabIndex = 94
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "DEBUG-INFO : OSYNLIG"
        Me.GroupBox6.Visible = False
        '
        'txtCoil_wo_text_1
        '
        Me.txtCoil_wo_text_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCoil_wo_text_1.Location = New System.Drawing.Point(44, 14)
        Me.txtCoil_wo_text_1.Multiline = True
        Me.txtCoil_wo_text_1.Name = "txtCoil_wo_text_1"
        Me.txtCoil_wo_text_1.Size = New System.Drawing.Size(228, 50)
        Me.txtCoil_wo_text_1.TabIndex = 93
        '
        'tmrRed_green_coil_state
        '
        Me.tmrRed_green_coil_state.Enabled = True
        Me.tmrRed_green_coil_state.Interval = 888
        '
        'bgwRed_green_coil_state
        '
        '
        'EasyDAClient1
        '
        '
        'tmr_count_value_color
        '
        Me.tmr_count_value_color.Enabled = True
        Me.tmr_count_value_color.Interval = 1000
        '
        'tmrUpdate_Belleren_statistics
        '
        Me.tmrUpdate_Belleren_statistics.Enabled = True
        Me.tmrUpdate_Belleren_statistics.Interval = 300000
        '
        'bgwUpdate_Belleren_statistics
        '
        '
        'tmrCheck_events
        '
        Me.tmrCheck_events.Enabled = True
        Me.tmrCheck_events.Interval = 3000
        '
        'tmrTEST_Update_count
        '
        Me.tmrTEST_Update_count.Enabled = True
        Me.tmrTEST_Update_count.Interval = 500
        '
        'gpbDebug
        '
        Me.gpbDebug.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbDebug.BackColor = System.Drawing.Color.Transparent
        Me.gpbDebug.Controls.Add(Me.btnCoil5_plus_1billion)
        Me.gpbDebug.Controls.Add(Me.btnCoil5_minus_1000)
        Me.gpbDebug.Controls.Add(Me.btnCoil5_plus_1000)
        Me.gpbDebug.Controls.Add(Me.btnCoil4_plus_1billion)
        Me.gpbDebug.Controls.Add(Me.btnCoil4_minus_1000)
        Me.gpbDebug.Controls.Add(Me.btnCoil4_plus_1000)
        Me.gpbDebug.Controls.Add(Me.btnCoil3_plus_1billion)
        Me.gpbDebug.Controls.Add(Me.btnCoil3_minus_1000)
        Me.gpbDebug.Controls.Add(Me.btnCoil3_plus_1000)
        Me.gpbDebug.Controls.Add(Me.btnCoil2_plus_1billion)
        Me.gpbDebug.Controls.Add(Me.btnCoil2_minus_1000)
        Me.gpbDebug.Controls.Add(Me.btnCoil2_plus_1000)
        Me.gpbDebug.Controls.Add(Me.btnCoil1_plus_1billion)
        Me.gpbDebug.Controls.Add(Me.btnCoil1_minus_1000)
        Me.gpbDebug.Controls.Add(Me.btnCoil1_plus_1000)
        Me.gpbDebug.Location = New System.Drawing.Point(14, 631)
        Me.gpbDebug.Name = "gpbDebug"
        Me.gpbDebug.Size = New System.Drawing.Size(1147, 151)
        Me.gpbDebug.TabIndex = 68
        Me.gpbDebug.TabStop = False
        '
        'btnCoil5_plus_1billion
        '
        Me.btnCoil5_plus_1billion.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.btnCoil5_plus_1billion.Location = New System.Drawing.Point(659, 85)
        Me.btnCoil5_plus_1billion.Name = "btnCoil5_plus_1billion"
        Me.btnCoil5_plus_1billion.Size = New System.Drawing.Size(138, 27)
        Me.btnCoil5_plus_1billion.TabIndex = 112
        Me.btnCoil5_plus_1billion.Text = "Coil 5 + 1billion"
        Me.btnCoil5_plus_1billion.UseVisualStyleBackColor = True
        '
        'btnCoil5_minus_1000
        '
        Me.btnCoil5_minus_1000.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.btnCoil5_minus_1000.Location = New System.Drawing.Point(659, 52)
        Me.btnCoil5_minus_1000.Name = "btnCoil5_minus_1000"
        Me.btnCoil5_minus_1000.Size = New System.Drawing.Size(138, 27)
        Me.btnCoil5_minus_1000.TabIndex = 111
        Me.btnCoil5_minus_1000.Text = "Coil 5 - 1000"
        Me.btnCoil5_minus_1000.UseVisualStyleBackColor = True
        '
        'btnCoil5_plus_1000
        '
        Me.btnCoil5_plus_1000.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.btnCoil5_plus_1000.Location = New System.Drawing.Point(661, 19)
        Me.btnCoil5_plus_1000.Name = "btnCoil5_plus_1000"
        Me.btnCoil5_plus_1000.Size = New System.Drawing.Size(138, 27)
        Me.btnCoil5_plus_1000.TabIndex = 110
        Me.btnCoil5_plus_1000.Text = "Coil 5 + 1000"
        Me.btnCoil5_plus_1000.UseVisualStyleBackColor = True
        '
        'btnCoil4_plus_1billion
        '
        Me.btnCoil4_plus_1billion.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.btnCoil4_plus_1billion.Location = New System.Drawing.Point(499, 85)
        Me.btnCoil4_plus_1billion.Name = "btnCoil4_plus_1billion"
        Me.btnCoil4_plus_1billion.Size = New System.Drawing.Size(138, 27)
        Me.btnCoil4_plus_1billion.TabIndex = 109
        Me.btnCoil4_plus_1billion.Text = "Coil 4 + 1billion"
        Me.btnCoil4_plus_1billion.UseVisualStyleBackColor = True
        '
        'btnCoil4_minus_1000
        '
        Me.btnCoil4_minus_1000.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.btnCoil4_minus_1000.Location = New System.Drawing.Point(499, 52)
        Me.btnCoil4_minus_1000.Name = "btnCoil4_minus_1000"
        Me.btnCoil4_minus_1000.Size = New System.Drawing.Size(138, 27)
        Me.btnCoil4_minus_1000.TabIndex = 108
        Me.btnCoil4_minus_1000.Text = "Coil 4 - 1000"
        Me.btnCoil4_minus_1000.UseVisualStyleBackColor = True
        '
        'btnCoil4_plus_1000
        '
        Me.btnCoil4_plus_1000.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.btnCoil4_plus_1000.Location = New System.Drawing.Point(501, 19)
        Me.btnCoil4_plus_1000.Name = "btnCoil4_plus_1000"
        Me.btnCoil4_plus_1000.Size = New System.Drawing.Size(138, 27)
        Me.btnCoil4_plus_1000.TabIndex = 107
        Me.btnCoil4_plus_1000.Text = "Coil 4 + 1000"
        Me.btnCoil4_plus_1000.UseVisualStyleBackColor = True
        '
        'btnCoil3_plus_1billion
        '
        Me.btnCoil3_plus_1billion.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.btnCoil3_plus_1billion.Location = New System.Drawing.Point(333, 85)
        Me.btnCoil3_plus_1billion.Name = "btnCoil3_plus_1billion"
        Me.btnCoil3_plus_1billion.Size = New System.Drawing.Size(138, 27)
        Me.btnCoil3_plus_1billion.TabIndex = 106
        Me.btnCoil3_plus_1billion.Text = "Coil 3 + 1billion"
        Me.btnCoil3_plus_1billion.UseVisualStyleBackColor = True
        '
        'btnCoil3_minus_1000
        '
        Me.btnCoil3_minus_1000.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.btnCoil3_minus_1000.Location = New System.Drawing.Point(333, 52)
        Me.btnCoil3_minus_1000.Name = "btnCoil3_minus_1000"
        Me.btnCoil3_minus_1000.Size = New System.Drawing.Size(138, 27)
        Me.btnCoil3_minus_1000.TabIndex = 105
        Me.btnCoil3_minus_1000.Text = "Coil 3 - 1000"
        Me.btnCoil3_minus_1000.UseVisualStyleBackColor = True
        '
        'btnCoil3_plus_1000
        '
        Me.btnCoil3_plus_1000.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.btnCoil3_plus_1000.Location = New System.Drawing.Point(335, 19)
        Me.btnCoil3_plus_1000.Name = "btnCoil3_plus_1000"
        Me.btnCoil3_plus_1000.Size = New System.Drawing.Size(138, 27)
        Me.btnCoil3_plus_1000.TabIndex = 104
        Me.btnCoil3_plus_1000.Text = "Coil 3 + 1000"
        Me.btnCoil3_plus_1000.UseVisualStyleBackColor = True
        '
        'btnCoil2_plus_1billion
        '
        Me.btnCoil2_plus_1billion.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.btnCoil2_plus_1billion.Location = New System.Drawing.Point(172, 85)
        Me.btnCoil2_plus_1billion.Name = "btnCoil2_plus_1billion"
        Me.btnCoil2_plus_1billion.Size = New System.Drawing.Size(138, 27)
        Me.btnCoil2_plus_1billion.TabIndex = 103
        Me.btnCoil2_plus_1billion.Text = "Coil 2 + 1billion"
        Me.btnCoil2_plus_1billion.UseVisualStyleBackColor = True
        '
        'btnCoil2_minus_1000
        '
        Me.btnCoil2_minus_1000.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.btnCoil2_minus_1000.Location = New System.Drawing.Point(172, 52)
        Me.btnCoil2_minus_1000.Name = "btnCoil2_minus_1000"
        Me.btnCoil2_minus_1000.Size = New System.Drawing.Size(138, 27)
        Me.btnCoil2_minus_1000.TabIndex = 102
        Me.btnCoil2_minus_1000.Text = "Coil 2 - 1000"
        Me.btnCoil2_minus_1000.UseVisualStyleBackColor = True
        '
        'btnCoil2_plus_1000
        '
        Me.btnCoil2_plus_1000.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.btnCoil2_plus_1000.Location = New System.Drawing.Point(174, 19)
        Me.btnCoil2_plus_1000.Name = "btnCoil2_plus_1000"
        Me.btnCoil2_plus_1000.Size = New System.Drawing.Size(138, 27)
        Me.btnCoil2_plus_1000.TabIndex = 101
        Me.btnCoil2_plus_1000.Text = "Coil 2 + 1000"
        Me.btnCoil2_plus_1000.UseVisualStyleBackColor = True
        '
        'btnCoil1_plus_1billion
        '
        Me.btnCoil1_plus_1billion.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.btnCoil1_plus_1billion.Location = New System.Drawing.Point(6, 85)
        Me.btnCoil1_plus_1billion.Name = "btnCoil1_plus_1billion"
        Me.btnCoil1_plus_1billion.Size = New System.Drawing.Size(138, 27)
        Me.btnCoil1_plus_1billion.TabIndex = 100
        Me.btnCoil1_plus_1billion.Text = "Coil 1 + 1billion"
        Me.btnCoil1_plus_1billion.UseVisualStyleBackColor = True
        '
        'btnCoil1_minus_1000
        '
        Me.btnCoil1_minus_1000.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.btnCoil1_minus_1000.Location = New System.Drawing.Point(6, 52)
        Me.btnCoil1_minus_1000.Name = "btnCoil1_minus_1000"
        Me.btnCoil1_minus_1000.Size = New System.Drawing.Size(138, 27)
        Me.btnCoil1_minus_1000.TabIndex = 99
        Me.btnCoil1_minus_1000.Text = "Coil 1 - 1000"
        Me.btnCoil1_minus_1000.UseVisualStyleBackColor = True
        '
        'btnCoil1_plus_1000
        '
        Me.btnCoil1_plus_1000.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.btnCoil1_plus_1000.Location = New System.Drawing.Point(8, 19)
        Me.btnCoil1_plus_1000.Name = "btnCoil1_plus_1000"
        Me.btnCoil1_plus_1000.Size = New System.Drawing.Size(138, 27)
        Me.btnCoil1_plus_1000.TabIndex = 98
        Me.btnCoil1_plus_1000.Text = "Coil 1 + 1000"
        Me.btnCoil1_plus_1000.UseVisualStyleBackColor = True
        '
        'tmrWatchdog
        '
        Me.tmrWatchdog.Enabled = True
        Me.tmrWatchdog.Interval = 5000
        '
        'frmCounters
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1169, 630)
        Me.ControlBox = False
        Me.Controls.Add(Me.gpbDebug)
        Me.Controls.Add(Me.gbpCounter_main)
        Me.Controls.Add(Me.gpbCounters_header)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmCounters"
        Me.Text = "frmCounters"
        Me.gpbCounters_header.ResumeLayout(False)
        CType(Me.picCounter, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbpCounter_main.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.gpbDebug.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
