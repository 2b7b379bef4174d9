Partial Class frmDashboard_object_settings
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim PushTransition1 As DevExpress.Utils.Animation.PushTransition = New DevExpress.Utils.Animation.PushTransition()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDashboard_object_settings))
        Me.btnUp = New DevExpress.XtraEditors.SimpleButton()
        Me.btnDown = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSave_layout = New DevExpress.XtraEditors.SimpleButton()
        Me.btnChart_wizard = New DevExpress.XtraEditors.SimpleButton()
        Me.txtGauge_max_value = New System.Windows.Forms.TextBox()
        Me.lblGauge_max_value = New System.Windows.Forms.Label()
        Me.txtGauge_min_value = New System.Windows.Forms.TextBox()
        Me.lblGauge_min_value = New System.Windows.Forms.Label()
        Me.txtGauge_minor_tickcount = New System.Windows.Forms.TextBox()
        Me.lblGauge_minor_tickcount = New System.Windows.Forms.Label()
        Me.txtGauge_major_tickcount = New System.Windows.Forms.TextBox()
        Me.lblGauge_major_tickcount = New System.Windows.Forms.Label()
        Me.txtGauge_red_range_end = New System.Windows.Forms.TextBox()
        Me.lblGauge_red_range_end = New System.Windows.Forms.Label()
        Me.txtGauge_red_range_start = New System.Windows.Forms.TextBox()
        Me.lblGauge_red_range_start = New System.Windows.Forms.Label()
        Me.txtGauge_yellow_range_end = New System.Windows.Forms.TextBox()
        Me.lblGauge_yellow_range_end = New System.Windows.Forms.Label()
        Me.txtGauge_yellow_range_start = New System.Windows.Forms.TextBox()
        Me.lblGauge_yellow_range_start = New System.Windows.Forms.Label()
        Me.txtGauge_green_range_end = New System.Windows.Forms.TextBox()
        Me.lblGauge_green_range_end = New System.Windows.Forms.Label()
        Me.txtGauge_green_range_start = New System.Windows.Forms.TextBox()
        Me.lblGauge_green_range_start = New System.Windows.Forms.Label()
        Me.txtGauge_decimals_shown_value = New System.Windows.Forms.TextBox()
        Me.lblGauge_decimals_shown = New System.Windows.Forms.Label()
        Me.WorkspaceManager1 = New DevExpress.Utils.WorkspaceManager()
        Me.lblText_color = New DevExpress.XtraEditors.LabelControl()
        Me.cmbText_color = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.lblBackground_color = New DevExpress.XtraEditors.LabelControl()
        Me.txtRange_4_start = New System.Windows.Forms.TextBox()
        Me.lblRange4_start = New System.Windows.Forms.Label()
        Me.cmbRange_1_color = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.cmbRange_2_color = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.txtRange_4_end = New System.Windows.Forms.TextBox()
        Me.lblRange_4_end = New System.Windows.Forms.Label()
        Me.cmbRange_3_color = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.cmbRange_4_color = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.lblRange_1_color = New System.Windows.Forms.Label()
        Me.lblRange_2_color = New System.Windows.Forms.Label()
        Me.lblRange_3_color = New System.Windows.Forms.Label()
        Me.lblRange_4_color = New System.Windows.Forms.Label()
        Me.lblDefault_color = New System.Windows.Forms.Label()
        Me.cmbDefault_color = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.btnMove_down = New DevExpress.XtraEditors.SimpleButton()
        Me.btnMove_up = New DevExpress.XtraEditors.SimpleButton()
        Me.btnMove_right = New DevExpress.XtraEditors.SimpleButton()
        Me.btnMove_left = New DevExpress.XtraEditors.SimpleButton()
        Me.sePosx = New DevExpress.XtraEditors.SpinEdit()
        Me.sePosy = New DevExpress.XtraEditors.SpinEdit()
        Me.lblXpos = New DevExpress.XtraEditors.LabelControl()
        Me.lblYpos = New DevExpress.XtraEditors.LabelControl()
        Me.lblHeight = New DevExpress.XtraEditors.LabelControl()
        Me.lblWidth = New DevExpress.XtraEditors.LabelControl()
        Me.seHeight = New DevExpress.XtraEditors.SpinEdit()
        Me.seWidth = New DevExpress.XtraEditors.SpinEdit()
        Me.timArrow_buttons = New System.Windows.Forms.Timer(Me.components)
        Me.seSplitter_position = New DevExpress.XtraEditors.SpinEdit()
        Me.lblSplitter_position = New System.Windows.Forms.Label()
        Me.btnRemove_object = New DevExpress.XtraEditors.SimpleButton()
        Me.ceCheckbox_1 = New DevExpress.XtraEditors.CheckEdit()
        Me.lblCheckbox_1 = New System.Windows.Forms.Label()
        Me.lblCheckbox_2 = New System.Windows.Forms.Label()
        Me.ceCheckbox_2 = New DevExpress.XtraEditors.CheckEdit()
        Me.lblCheckbox_3 = New System.Windows.Forms.Label()
        Me.ceCheckbox_3 = New DevExpress.XtraEditors.CheckEdit()
        Me.lblSpin_edit_1 = New System.Windows.Forms.Label()
        Me.seSpin_edit_1 = New DevExpress.XtraEditors.SpinEdit()
        Me.lblSpin_edit_2 = New System.Windows.Forms.Label()
        Me.seSpin_edit_2 = New DevExpress.XtraEditors.SpinEdit()
        Me.lblLabel_pos_y = New DevExpress.XtraEditors.LabelControl()
        Me.lblLabel_pos_x = New DevExpress.XtraEditors.LabelControl()
        Me.seLabel_pos_y = New DevExpress.XtraEditors.SpinEdit()
        Me.seLabel_pos_x = New DevExpress.XtraEditors.SpinEdit()
        Me.btnLabel_left = New DevExpress.XtraEditors.SimpleButton()
        Me.btnLabel_right = New DevExpress.XtraEditors.SimpleButton()
        Me.btnLabel_down = New DevExpress.XtraEditors.SimpleButton()
        Me.btnLabel_up = New DevExpress.XtraEditors.SimpleButton()
        Me.timLabel_arrow_buttons = New System.Windows.Forms.Timer(Me.components)
        Me.lblFont = New DevExpress.XtraEditors.LabelControl()
        Me.feFont = New DevExpress.XtraEditors.FontEdit()
        Me.lblFont_size = New DevExpress.XtraEditors.LabelControl()
        Me.seSize = New DevExpress.XtraEditors.SpinEdit()
        CType(Me.cmbText_color.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbRange_1_color.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbRange_2_color.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbRange_3_color.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbRange_4_color.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbDefault_color.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sePosx.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sePosy.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.seHeight.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.seWidth.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.seSplitter_position.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceCheckbox_1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceCheckbox_2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceCheckbox_3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.seSpin_edit_1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.seSpin_edit_2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.seLabel_pos_y.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.seLabel_pos_x.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.feFont.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.seSize.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnUp
        '
        Me.btnUp.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnUp.Location = New System.Drawing.Point(492, 512)
        Me.btnUp.Name = "btnUp"
        Me.btnUp.Size = New System.Drawing.Size(24, 23)
        Me.btnUp.TabIndex = 0
        Me.btnUp.Text = "↑"
        Me.btnUp.Visible = False
        '
        'btnDown
        '
        Me.btnDown.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDown.Location = New System.Drawing.Point(492, 541)
        Me.btnDown.Name = "btnDown"
        Me.btnDown.Size = New System.Drawing.Size(24, 23)
        Me.btnDown.TabIndex = 1
        Me.btnDown.Text = "↓"
        Me.btnDown.Visible = False
        '
        'btnSave_layout
        '
        Me.btnSave_layout.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSave_layout.Location = New System.Drawing.Point(522, 541)
        Me.btnSave_layout.Name = "btnSave_layout"
        Me.btnSave_layout.Size = New System.Drawing.Size(75, 23)
        Me.btnSave_layout.TabIndex = 2
        Me.btnSave_layout.Text = "save layot"
        Me.btnSave_layout.Visible = False
        '
        'btnChart_wizard
        '
        Me.btnChart_wizard.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnChart_wizard.Location = New System.Drawing.Point(522, 512)
        Me.btnChart_wizard.Name = "btnChart_wizard"
        Me.btnChart_wizard.Size = New System.Drawing.Size(75, 23)
        Me.btnChart_wizard.TabIndex = 3
        Me.btnChart_wizard.Text = "Chart wizard"
        Me.btnChart_wizard.Visible = False
        '
        'txtGauge_max_value
        '
        Me.txtGauge_max_value.Location = New System.Drawing.Point(166, 276)
        Me.txtGauge_max_value.Name = "txtGauge_max_value"
        Me.txtGauge_max_value.Size = New System.Drawing.Size(140, 21)
        Me.txtGauge_max_value.TabIndex = 256
        Me.txtGauge_max_value.Visible = False
        '
        'lblGauge_max_value
        '
        Me.lblGauge_max_value.Location = New System.Drawing.Point(12, 279)
        Me.lblGauge_max_value.Name = "lblGauge_max_value"
        Me.lblGauge_max_value.Size = New System.Drawing.Size(148, 20)
        Me.lblGauge_max_value.TabIndex = 255
        Me.lblGauge_max_value.Text = "Max. value"
        Me.lblGauge_max_value.Visible = False
        '
        'txtGauge_min_value
        '
        Me.txtGauge_min_value.Location = New System.Drawing.Point(166, 246)
        Me.txtGauge_min_value.Name = "txtGauge_min_value"
        Me.txtGauge_min_value.Size = New System.Drawing.Size(140, 21)
        Me.txtGauge_min_value.TabIndex = 254
        Me.txtGauge_min_value.Visible = False
        '
        'lblGauge_min_value
        '
        Me.lblGauge_min_value.Location = New System.Drawing.Point(12, 249)
        Me.lblGauge_min_value.Name = "lblGauge_min_value"
        Me.lblGauge_min_value.Size = New System.Drawing.Size(148, 20)
        Me.lblGauge_min_value.TabIndex = 253
        Me.lblGauge_min_value.Text = "Min. value"
        Me.lblGauge_min_value.Visible = False
        '
        'txtGauge_minor_tickcount
        '
        Me.txtGauge_minor_tickcount.Location = New System.Drawing.Point(166, 216)
        Me.txtGauge_minor_tickcount.Name = "txtGauge_minor_tickcount"
        Me.txtGauge_minor_tickcount.Size = New System.Drawing.Size(140, 21)
        Me.txtGauge_minor_tickcount.TabIndex = 252
        Me.txtGauge_minor_tickcount.Visible = False
        '
        'lblGauge_minor_tickcount
        '
        Me.lblGauge_minor_tickcount.Location = New System.Drawing.Point(12, 219)
        Me.lblGauge_minor_tickcount.Name = "lblGauge_minor_tickcount"
        Me.lblGauge_minor_tickcount.Size = New System.Drawing.Size(148, 20)
        Me.lblGauge_minor_tickcount.TabIndex = 251
        Me.lblGauge_minor_tickcount.Text = "Minor tickcount"
        Me.lblGauge_minor_tickcount.Visible = False
        '
        'txtGauge_major_tickcount
        '
        Me.txtGauge_major_tickcount.Location = New System.Drawing.Point(166, 186)
        Me.txtGauge_major_tickcount.Name = "txtGauge_major_tickcount"
        Me.txtGauge_major_tickcount.Size = New System.Drawing.Size(140, 21)
        Me.txtGauge_major_tickcount.TabIndex = 250
        Me.txtGauge_major_tickcount.Visible = False
        '
        'lblGauge_major_tickcount
        '
        Me.lblGauge_major_tickcount.Location = New System.Drawing.Point(12, 189)
        Me.lblGauge_major_tickcount.Name = "lblGauge_major_tickcount"
        Me.lblGauge_major_tickcount.Size = New System.Drawing.Size(148, 20)
        Me.lblGauge_major_tickcount.TabIndex = 249
        Me.lblGauge_major_tickcount.Text = "Major tickcount"
        Me.lblGauge_major_tickcount.Visible = False
        '
        'txtGauge_red_range_end
        '
        Me.txtGauge_red_range_end.Location = New System.Drawing.Point(166, 156)
        Me.txtGauge_red_range_end.Name = "txtGauge_red_range_end"
        Me.txtGauge_red_range_end.Size = New System.Drawing.Size(140, 21)
        Me.txtGauge_red_range_end.TabIndex = 248
        Me.txtGauge_red_range_end.Visible = False
        '
        'lblGauge_red_range_end
        '
        Me.lblGauge_red_range_end.Location = New System.Drawing.Point(12, 159)
        Me.lblGauge_red_range_end.Name = "lblGauge_red_range_end"
        Me.lblGauge_red_range_end.Size = New System.Drawing.Size(148, 20)
        Me.lblGauge_red_range_end.TabIndex = 247
        Me.lblGauge_red_range_end.Text = "Red range, end"
        Me.lblGauge_red_range_end.Visible = False
        '
        'txtGauge_red_range_start
        '
        Me.txtGauge_red_range_start.Location = New System.Drawing.Point(166, 126)
        Me.txtGauge_red_range_start.Name = "txtGauge_red_range_start"
        Me.txtGauge_red_range_start.Size = New System.Drawing.Size(140, 21)
        Me.txtGauge_red_range_start.TabIndex = 246
        Me.txtGauge_red_range_start.Visible = False
        '
        'lblGauge_red_range_start
        '
        Me.lblGauge_red_range_start.Location = New System.Drawing.Point(12, 129)
        Me.lblGauge_red_range_start.Name = "lblGauge_red_range_start"
        Me.lblGauge_red_range_start.Size = New System.Drawing.Size(148, 20)
        Me.lblGauge_red_range_start.TabIndex = 245
        Me.lblGauge_red_range_start.Text = "Red range, start"
        Me.lblGauge_red_range_start.Visible = False
        '
        'txtGauge_yellow_range_end
        '
        Me.txtGauge_yellow_range_end.Location = New System.Drawing.Point(166, 96)
        Me.txtGauge_yellow_range_end.Name = "txtGauge_yellow_range_end"
        Me.txtGauge_yellow_range_end.Size = New System.Drawing.Size(140, 21)
        Me.txtGauge_yellow_range_end.TabIndex = 244
        Me.txtGauge_yellow_range_end.Visible = False
        '
        'lblGauge_yellow_range_end
        '
        Me.lblGauge_yellow_range_end.Location = New System.Drawing.Point(12, 99)
        Me.lblGauge_yellow_range_end.Name = "lblGauge_yellow_range_end"
        Me.lblGauge_yellow_range_end.Size = New System.Drawing.Size(148, 20)
        Me.lblGauge_yellow_range_end.TabIndex = 243
        Me.lblGauge_yellow_range_end.Text = "Yellow range, end"
        Me.lblGauge_yellow_range_end.Visible = False
        '
        'txtGauge_yellow_range_start
        '
        Me.txtGauge_yellow_range_start.Location = New System.Drawing.Point(166, 66)
        Me.txtGauge_yellow_range_start.Name = "txtGauge_yellow_range_start"
        Me.txtGauge_yellow_range_start.Size = New System.Drawing.Size(140, 21)
        Me.txtGauge_yellow_range_start.TabIndex = 242
        Me.txtGauge_yellow_range_start.Visible = False
        '
        'lblGauge_yellow_range_start
        '
        Me.lblGauge_yellow_range_start.Location = New System.Drawing.Point(12, 69)
        Me.lblGauge_yellow_range_start.Name = "lblGauge_yellow_range_start"
        Me.lblGauge_yellow_range_start.Size = New System.Drawing.Size(148, 20)
        Me.lblGauge_yellow_range_start.TabIndex = 241
        Me.lblGauge_yellow_range_start.Text = "Yellow range, start"
        Me.lblGauge_yellow_range_start.Visible = False
        '
        'txtGauge_green_range_end
        '
        Me.txtGauge_green_range_end.Location = New System.Drawing.Point(166, 36)
        Me.txtGauge_green_range_end.Name = "txtGauge_green_range_end"
        Me.txtGauge_green_range_end.Size = New System.Drawing.Size(140, 21)
        Me.txtGauge_green_range_end.TabIndex = 240
        Me.txtGauge_green_range_end.Visible = False
        '
        'lblGauge_green_range_end
        '
        Me.lblGauge_green_range_end.Location = New System.Drawing.Point(12, 39)
        Me.lblGauge_green_range_end.Name = "lblGauge_green_range_end"
        Me.lblGauge_green_range_end.Size = New System.Drawing.Size(148, 20)
        Me.lblGauge_green_range_end.TabIndex = 239
        Me.lblGauge_green_range_end.Text = "Green range, end"
        Me.lblGauge_green_range_end.Visible = False
        '
        'txtGauge_green_range_start
        '
        Me.txtGauge_green_range_start.Location = New System.Drawing.Point(166, 6)
        Me.txtGauge_green_range_start.Name = "txtGauge_green_range_start"
        Me.txtGauge_green_range_start.Size = New System.Drawing.Size(140, 21)
        Me.txtGauge_green_range_start.TabIndex = 238
        Me.txtGauge_green_range_start.Visible = False
        '
        'lblGauge_green_range_start
        '
        Me.lblGauge_green_range_start.Location = New System.Drawing.Point(12, 9)
        Me.lblGauge_green_range_start.Name = "lblGauge_green_range_start"
        Me.lblGauge_green_range_start.Size = New System.Drawing.Size(148, 20)
        Me.lblGauge_green_range_start.TabIndex = 237
        Me.lblGauge_green_range_start.Text = "Green range, start"
        Me.lblGauge_green_range_start.Visible = False
        '
        'txtGauge_decimals_shown_value
        '
        Me.txtGauge_decimals_shown_value.Location = New System.Drawing.Point(166, 306)
        Me.txtGauge_decimals_shown_value.Name = "txtGauge_decimals_shown_value"
        Me.txtGauge_decimals_shown_value.Size = New System.Drawing.Size(140, 21)
        Me.txtGauge_decimals_shown_value.TabIndex = 258
        Me.txtGauge_decimals_shown_value.Visible = False
        '
        'lblGauge_decimals_shown
        '
        Me.lblGauge_decimals_shown.Location = New System.Drawing.Point(12, 309)
        Me.lblGauge_decimals_shown.Name = "lblGauge_decimals_shown"
        Me.lblGauge_decimals_shown.Size = New System.Drawing.Size(148, 20)
        Me.lblGauge_decimals_shown.TabIndex = 257
        Me.lblGauge_decimals_shown.Text = "Number of decimals shown"
        Me.lblGauge_decimals_shown.Visible = False
        '
        'WorkspaceManager1
        '
        Me.WorkspaceManager1.TargetControl = Me
        Me.WorkspaceManager1.TransitionType = PushTransition1
        '
        'lblText_color
        '
        Me.lblText_color.Location = New System.Drawing.Point(15, 339)
        Me.lblText_color.Name = "lblText_color"
        Me.lblText_color.Size = New System.Drawing.Size(48, 13)
        Me.lblText_color.TabIndex = 260
        Me.lblText_color.Text = "Text color"
        Me.lblText_color.Visible = False
        '
        'cmbText_color
        '
        Me.cmbText_color.Location = New System.Drawing.Point(166, 336)
        Me.cmbText_color.Name = "cmbText_color"
        Me.cmbText_color.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbText_color.Properties.Appearance.Options.UseFont = True
        Me.cmbText_color.Properties.AutoComplete = False
        Me.cmbText_color.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbText_color.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbText_color.Size = New System.Drawing.Size(140, 20)
        Me.cmbText_color.TabIndex = 259
        Me.cmbText_color.Visible = False
        '
        'lblBackground_color
        '
        Me.lblBackground_color.Location = New System.Drawing.Point(15, 306)
        Me.lblBackground_color.Name = "lblBackground_color"
        Me.lblBackground_color.Size = New System.Drawing.Size(82, 13)
        Me.lblBackground_color.TabIndex = 260
        Me.lblBackground_color.Text = "background color"
        Me.lblBackground_color.Visible = False
        '
        'txtRange_4_start
        '
        Me.txtRange_4_start.Location = New System.Drawing.Point(166, 366)
        Me.txtRange_4_start.Name = "txtRange_4_start"
        Me.txtRange_4_start.Size = New System.Drawing.Size(140, 21)
        Me.txtRange_4_start.TabIndex = 262
        Me.txtRange_4_start.Visible = False
        '
        'lblRange4_start
        '
        Me.lblRange4_start.Location = New System.Drawing.Point(12, 369)
        Me.lblRange4_start.Name = "lblRange4_start"
        Me.lblRange4_start.Size = New System.Drawing.Size(148, 20)
        Me.lblRange4_start.TabIndex = 261
        Me.lblRange4_start.Text = "Range 4 start"
        Me.lblRange4_start.Visible = False
        '
        'cmbRange_1_color
        '
        Me.cmbRange_1_color.Location = New System.Drawing.Point(166, 426)
        Me.cmbRange_1_color.Name = "cmbRange_1_color"
        Me.cmbRange_1_color.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbRange_1_color.Properties.Appearance.Options.UseFont = True
        Me.cmbRange_1_color.Properties.AutoComplete = False
        Me.cmbRange_1_color.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbRange_1_color.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbRange_1_color.Size = New System.Drawing.Size(140, 20)
        Me.cmbRange_1_color.TabIndex = 263
        Me.cmbRange_1_color.Visible = False
        '
        'cmbRange_2_color
        '
        Me.cmbRange_2_color.Location = New System.Drawing.Point(166, 456)
        Me.cmbRange_2_color.Name = "cmbRange_2_color"
        Me.cmbRange_2_color.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbRange_2_color.Properties.Appearance.Options.UseFont = True
        Me.cmbRange_2_color.Properties.AutoComplete = False
        Me.cmbRange_2_color.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbRange_2_color.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbRange_2_color.Size = New System.Drawing.Size(140, 20)
        Me.cmbRange_2_color.TabIndex = 266
        Me.cmbRange_2_color.Visible = False
        '
        'txtRange_4_end
        '
        Me.txtRange_4_end.Location = New System.Drawing.Point(166, 396)
        Me.txtRange_4_end.Name = "txtRange_4_end"
        Me.txtRange_4_end.Size = New System.Drawing.Size(140, 21)
        Me.txtRange_4_end.TabIndex = 265
        Me.txtRange_4_end.Visible = False
        '
        'lblRange_4_end
        '
        Me.lblRange_4_end.Location = New System.Drawing.Point(12, 399)
        Me.lblRange_4_end.Name = "lblRange_4_end"
        Me.lblRange_4_end.Size = New System.Drawing.Size(148, 20)
        Me.lblRange_4_end.TabIndex = 264
        Me.lblRange_4_end.Text = "Range 4 end"
        Me.lblRange_4_end.Visible = False
        '
        'cmbRange_3_color
        '
        Me.cmbRange_3_color.Location = New System.Drawing.Point(166, 486)
        Me.cmbRange_3_color.Name = "cmbRange_3_color"
        Me.cmbRange_3_color.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbRange_3_color.Properties.Appearance.Options.UseFont = True
        Me.cmbRange_3_color.Properties.AutoComplete = False
        Me.cmbRange_3_color.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbRange_3_color.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbRange_3_color.Size = New System.Drawing.Size(140, 20)
        Me.cmbRange_3_color.TabIndex = 269
        Me.cmbRange_3_color.Visible = False
        '
        'cmbRange_4_color
        '
        Me.cmbRange_4_color.Location = New System.Drawing.Point(166, 516)
        Me.cmbRange_4_color.Name = "cmbRange_4_color"
        Me.cmbRange_4_color.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbRange_4_color.Properties.Appearance.Options.UseFont = True
        Me.cmbRange_4_color.Properties.AutoComplete = False
        Me.cmbRange_4_color.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbRange_4_color.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbRange_4_color.Size = New System.Drawing.Size(140, 20)
        Me.cmbRange_4_color.TabIndex = 272
        Me.cmbRange_4_color.Visible = False
        '
        'lblRange_1_color
        '
        Me.lblRange_1_color.Location = New System.Drawing.Point(12, 429)
        Me.lblRange_1_color.Name = "lblRange_1_color"
        Me.lblRange_1_color.Size = New System.Drawing.Size(148, 20)
        Me.lblRange_1_color.TabIndex = 273
        Me.lblRange_1_color.Text = "Range 1 Color"
        Me.lblRange_1_color.Visible = False
        '
        'lblRange_2_color
        '
        Me.lblRange_2_color.Location = New System.Drawing.Point(12, 459)
        Me.lblRange_2_color.Name = "lblRange_2_color"
        Me.lblRange_2_color.Size = New System.Drawing.Size(148, 20)
        Me.lblRange_2_color.TabIndex = 274
        Me.lblRange_2_color.Text = "Range 2 Color"
        Me.lblRange_2_color.Visible = False
        '
        'lblRange_3_color
        '
        Me.lblRange_3_color.Location = New System.Drawing.Point(12, 489)
        Me.lblRange_3_color.Name = "lblRange_3_color"
        Me.lblRange_3_color.Size = New System.Drawing.Size(148, 20)
        Me.lblRange_3_color.TabIndex = 275
        Me.lblRange_3_color.Text = "Range 3 Color"
        Me.lblRange_3_color.Visible = False
        '
        'lblRange_4_color
        '
        Me.lblRange_4_color.Location = New System.Drawing.Point(12, 519)
        Me.lblRange_4_color.Name = "lblRange_4_color"
        Me.lblRange_4_color.Size = New System.Drawing.Size(148, 20)
        Me.lblRange_4_color.TabIndex = 276
        Me.lblRange_4_color.Text = "Range 4 Color"
        Me.lblRange_4_color.Visible = False
        '
        'lblDefault_color
        '
        Me.lblDefault_color.Location = New System.Drawing.Point(12, 549)
        Me.lblDefault_color.Name = "lblDefault_color"
        Me.lblDefault_color.Size = New System.Drawing.Size(148, 20)
        Me.lblDefault_color.TabIndex = 278
        Me.lblDefault_color.Text = "Default color"
        Me.lblDefault_color.Visible = False
        '
        'cmbDefault_color
        '
        Me.cmbDefault_color.Location = New System.Drawing.Point(166, 546)
        Me.cmbDefault_color.Name = "cmbDefault_color"
        Me.cmbDefault_color.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbDefault_color.Properties.Appearance.Options.UseFont = True
        Me.cmbDefault_color.Properties.AutoComplete = False
        Me.cmbDefault_color.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbDefault_color.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbDefault_color.Size = New System.Drawing.Size(140, 20)
        Me.cmbDefault_color.TabIndex = 277
        Me.cmbDefault_color.Visible = False
        '
        'btnMove_down
        '
        Me.btnMove_down.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnMove_down.Location = New System.Drawing.Point(543, 35)
        Me.btnMove_down.Name = "btnMove_down"
        Me.btnMove_down.Size = New System.Drawing.Size(24, 23)
        Me.btnMove_down.TabIndex = 280
        Me.btnMove_down.Text = "↓"
        '
        'btnMove_up
        '
        Me.btnMove_up.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnMove_up.Location = New System.Drawing.Point(543, 6)
        Me.btnMove_up.Name = "btnMove_up"
        Me.btnMove_up.Size = New System.Drawing.Size(24, 23)
        Me.btnMove_up.TabIndex = 279
        Me.btnMove_up.Text = "↑"
        '
        'btnMove_right
        '
        Me.btnMove_right.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnMove_right.Location = New System.Drawing.Point(573, 35)
        Me.btnMove_right.Name = "btnMove_right"
        Me.btnMove_right.Size = New System.Drawing.Size(24, 23)
        Me.btnMove_right.TabIndex = 281
        Me.btnMove_right.Text = "→"
        '
        'btnMove_left
        '
        Me.btnMove_left.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnMove_left.Location = New System.Drawing.Point(513, 35)
        Me.btnMove_left.Name = "btnMove_left"
        Me.btnMove_left.Size = New System.Drawing.Size(24, 23)
        Me.btnMove_left.TabIndex = 282
        Me.btnMove_left.Text = "←"
        '
        'sePosx
        '
        Me.sePosx.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.sePosx.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.sePosx.Location = New System.Drawing.Point(384, 6)
        Me.sePosx.Name = "sePosx"
        Me.sePosx.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.sePosx.Size = New System.Drawing.Size(100, 20)
        Me.sePosx.TabIndex = 283
        '
        'sePosy
        '
        Me.sePosy.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.sePosy.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.sePosy.Location = New System.Drawing.Point(384, 36)
        Me.sePosy.Name = "sePosy"
        Me.sePosy.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.sePosy.Size = New System.Drawing.Size(100, 20)
        Me.sePosy.TabIndex = 284
        '
        'lblXpos
        '
        Me.lblXpos.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblXpos.Location = New System.Drawing.Point(318, 9)
        Me.lblXpos.Name = "lblXpos"
        Me.lblXpos.Size = New System.Drawing.Size(27, 13)
        Me.lblXpos.TabIndex = 285
        Me.lblXpos.Text = "x-pos"
        '
        'lblYpos
        '
        Me.lblYpos.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblYpos.Location = New System.Drawing.Point(318, 39)
        Me.lblYpos.Name = "lblYpos"
        Me.lblYpos.Size = New System.Drawing.Size(27, 13)
        Me.lblYpos.TabIndex = 286
        Me.lblYpos.Text = "y-pos"
        '
        'lblHeight
        '
        Me.lblHeight.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblHeight.Location = New System.Drawing.Point(318, 99)
        Me.lblHeight.Name = "lblHeight"
        Me.lblHeight.Size = New System.Drawing.Size(30, 13)
        Me.lblHeight.TabIndex = 290
        Me.lblHeight.Text = "height"
        '
        'lblWidth
        '
        Me.lblWidth.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblWidth.Location = New System.Drawing.Point(318, 69)
        Me.lblWidth.Name = "lblWidth"
        Me.lblWidth.Size = New System.Drawing.Size(26, 13)
        Me.lblWidth.TabIndex = 289
        Me.lblWidth.Text = "width"
        '
        'seHeight
        '
        Me.seHeight.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.seHeight.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.seHeight.Location = New System.Drawing.Point(384, 96)
        Me.seHeight.Name = "seHeight"
        Me.seHeight.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.seHeight.Size = New System.Drawing.Size(100, 20)
        Me.seHeight.TabIndex = 288
        '
        'seWidth
        '
        Me.seWidth.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.seWidth.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.seWidth.Location = New System.Drawing.Point(384, 66)
        Me.seWidth.Name = "seWidth"
        Me.seWidth.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.seWidth.Size = New System.Drawing.Size(100, 20)
        Me.seWidth.TabIndex = 287
        '
        'timArrow_buttons
        '
        '
        'seSplitter_position
        '
        Me.seSplitter_position.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.seSplitter_position.Location = New System.Drawing.Point(466, 396)
        Me.seSplitter_position.Name = "seSplitter_position"
        Me.seSplitter_position.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.seSplitter_position.Size = New System.Drawing.Size(140, 20)
        Me.seSplitter_position.TabIndex = 291
        Me.seSplitter_position.Visible = False
        '
        'lblSplitter_position
        '
        Me.lblSplitter_position.Location = New System.Drawing.Point(312, 396)
        Me.lblSplitter_position.Name = "lblSplitter_position"
        Me.lblSplitter_position.Size = New System.Drawing.Size(148, 20)
        Me.lblSplitter_position.TabIndex = 292
        Me.lblSplitter_position.Text = "Splitter position"
        Me.lblSplitter_position.Visible = False
        '
        'btnRemove_object
        '
        Me.btnRemove_object.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnRemove_object.Location = New System.Drawing.Point(522, 483)
        Me.btnRemove_object.Name = "btnRemove_object"
        Me.btnRemove_object.Size = New System.Drawing.Size(75, 23)
        Me.btnRemove_object.TabIndex = 293
        Me.btnRemove_object.Text = "Remove_object"
        Me.btnRemove_object.Visible = False
        '
        'ceCheckbox_1
        '
        Me.ceCheckbox_1.Location = New System.Drawing.Point(466, 366)
        Me.ceCheckbox_1.Name = "ceCheckbox_1"
        Me.ceCheckbox_1.Properties.Caption = ""
        Me.ceCheckbox_1.Size = New System.Drawing.Size(75, 19)
        Me.ceCheckbox_1.TabIndex = 294
        Me.ceCheckbox_1.Visible = False
        '
        'lblCheckbox_1
        '
        Me.lblCheckbox_1.Location = New System.Drawing.Point(312, 369)
        Me.lblCheckbox_1.Name = "lblCheckbox_1"
        Me.lblCheckbox_1.Size = New System.Drawing.Size(148, 20)
        Me.lblCheckbox_1.TabIndex = 295
        Me.lblCheckbox_1.Text = "ccheckbox_1"
        Me.lblCheckbox_1.Visible = False
        '
        'lblCheckbox_2
        '
        Me.lblCheckbox_2.Location = New System.Drawing.Point(312, 339)
        Me.lblCheckbox_2.Name = "lblCheckbox_2"
        Me.lblCheckbox_2.Size = New System.Drawing.Size(148, 20)
        Me.lblCheckbox_2.TabIndex = 297
        Me.lblCheckbox_2.Text = "checkbox_2"
        Me.lblCheckbox_2.Visible = False
        '
        'ceCheckbox_2
        '
        Me.ceCheckbox_2.Location = New System.Drawing.Point(466, 337)
        Me.ceCheckbox_2.Name = "ceCheckbox_2"
        Me.ceCheckbox_2.Properties.Caption = ""
        Me.ceCheckbox_2.Size = New System.Drawing.Size(75, 19)
        Me.ceCheckbox_2.TabIndex = 296
        Me.ceCheckbox_2.Visible = False
        '
        'lblCheckbox_3
        '
        Me.lblCheckbox_3.Location = New System.Drawing.Point(312, 309)
        Me.lblCheckbox_3.Name = "lblCheckbox_3"
        Me.lblCheckbox_3.Size = New System.Drawing.Size(148, 20)
        Me.lblCheckbox_3.TabIndex = 299
        Me.lblCheckbox_3.Text = "checkbox_3"
        Me.lblCheckbox_3.Visible = False
        '
        'ceCheckbox_3
        '
        Me.ceCheckbox_3.Location = New System.Drawing.Point(466, 306)
        Me.ceCheckbox_3.Name = "ceCheckbox_3"
        Me.ceCheckbox_3.Properties.Caption = ""
        Me.ceCheckbox_3.Size = New System.Drawing.Size(75, 19)
        Me.ceCheckbox_3.TabIndex = 298
        Me.ceCheckbox_3.Visible = False
        '
        'lblSpin_edit_1
        '
        Me.lblSpin_edit_1.Location = New System.Drawing.Point(312, 422)
        Me.lblSpin_edit_1.Name = "lblSpin_edit_1"
        Me.lblSpin_edit_1.Size = New System.Drawing.Size(148, 20)
        Me.lblSpin_edit_1.TabIndex = 301
        Me.lblSpin_edit_1.Text = "Spin edit 1"
        Me.lblSpin_edit_1.Visible = False
        '
        'seSpin_edit_1
        '
        Me.seSpin_edit_1.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.seSpin_edit_1.Location = New System.Drawing.Point(466, 422)
        Me.seSpin_edit_1.Name = "seSpin_edit_1"
        Me.seSpin_edit_1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.seSpin_edit_1.Size = New System.Drawing.Size(140, 20)
        Me.seSpin_edit_1.TabIndex = 300
        Me.seSpin_edit_1.Visible = False
        '
        'lblSpin_edit_2
        '
        Me.lblSpin_edit_2.Location = New System.Drawing.Point(312, 448)
        Me.lblSpin_edit_2.Name = "lblSpin_edit_2"
        Me.lblSpin_edit_2.Size = New System.Drawing.Size(148, 20)
        Me.lblSpin_edit_2.TabIndex = 303
        Me.lblSpin_edit_2.Text = "Spin edit 2"
        Me.lblSpin_edit_2.Visible = False
        '
        'seSpin_edit_2
        '
        Me.seSpin_edit_2.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.seSpin_edit_2.Location = New System.Drawing.Point(466, 448)
        Me.seSpin_edit_2.Name = "seSpin_edit_2"
        Me.seSpin_edit_2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.seSpin_edit_2.Size = New System.Drawing.Size(140, 20)
        Me.seSpin_edit_2.TabIndex = 302
        Me.seSpin_edit_2.Visible = False
        '
        'lblLabel_pos_y
        '
        Me.lblLabel_pos_y.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblLabel_pos_y.Location = New System.Drawing.Point(318, 159)
        Me.lblLabel_pos_y.Name = "lblLabel_pos_y"
        Me.lblLabel_pos_y.Size = New System.Drawing.Size(27, 13)
        Me.lblLabel_pos_y.TabIndex = 311
        Me.lblLabel_pos_y.Text = "y-pos"
        Me.lblLabel_pos_y.Visible = False
        '
        'lblLabel_pos_x
        '
        Me.lblLabel_pos_x.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblLabel_pos_x.Location = New System.Drawing.Point(318, 130)
        Me.lblLabel_pos_x.Name = "lblLabel_pos_x"
        Me.lblLabel_pos_x.Size = New System.Drawing.Size(27, 13)
        Me.lblLabel_pos_x.TabIndex = 310
        Me.lblLabel_pos_x.Text = "x-pos"
        Me.lblLabel_pos_x.Visible = False
        '
        'seLabel_pos_y
        '
        Me.seLabel_pos_y.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.seLabel_pos_y.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.seLabel_pos_y.Enabled = False
        Me.seLabel_pos_y.Location = New System.Drawing.Point(384, 156)
        Me.seLabel_pos_y.Name = "seLabel_pos_y"
        Me.seLabel_pos_y.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.seLabel_pos_y.Size = New System.Drawing.Size(100, 20)
        Me.seLabel_pos_y.TabIndex = 309
        Me.seLabel_pos_y.Visible = False
        '
        'seLabel_pos_x
        '
        Me.seLabel_pos_x.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.seLabel_pos_x.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.seLabel_pos_x.Enabled = False
        Me.seLabel_pos_x.Location = New System.Drawing.Point(384, 127)
        Me.seLabel_pos_x.Name = "seLabel_pos_x"
        Me.seLabel_pos_x.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.seLabel_pos_x.Size = New System.Drawing.Size(100, 20)
        Me.seLabel_pos_x.TabIndex = 308
        Me.seLabel_pos_x.Visible = False
        '
        'btnLabel_left
        '
        Me.btnLabel_left.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnLabel_left.Enabled = False
        Me.btnLabel_left.Location = New System.Drawing.Point(513, 154)
        Me.btnLabel_left.Name = "btnLabel_left"
        Me.btnLabel_left.Size = New System.Drawing.Size(24, 23)
        Me.btnLabel_left.TabIndex = 307
        Me.btnLabel_left.Text = "←"
        Me.btnLabel_left.Visible = False
        '
        'btnLabel_right
        '
        Me.btnLabel_right.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnLabel_right.Enabled = False
        Me.btnLabel_right.Location = New System.Drawing.Point(573, 154)
        Me.btnLabel_right.Name = "btnLabel_right"
        Me.btnLabel_right.Size = New System.Drawing.Size(24, 23)
        Me.btnLabel_right.TabIndex = 306
        Me.btnLabel_right.Text = "→"
        Me.btnLabel_right.Visible = False
        '
        'btnLabel_down
        '
        Me.btnLabel_down.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnLabel_down.Enabled = False
        Me.btnLabel_down.Location = New System.Drawing.Point(543, 154)
        Me.btnLabel_down.Name = "btnLabel_down"
        Me.btnLabel_down.Size = New System.Drawing.Size(24, 23)
        Me.btnLabel_down.TabIndex = 305
        Me.btnLabel_down.Text = "↓"
        Me.btnLabel_down.Visible = False
        '
        'btnLabel_up
        '
        Me.btnLabel_up.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnLabel_up.Enabled = False
        Me.btnLabel_up.Location = New System.Drawing.Point(543, 125)
        Me.btnLabel_up.Name = "btnLabel_up"
        Me.btnLabel_up.Size = New System.Drawing.Size(24, 23)
        Me.btnLabel_up.TabIndex = 304
        Me.btnLabel_up.Text = "↑"
        Me.btnLabel_up.Visible = False
        '
        'timLabel_arrow_buttons
        '
        '
        'lblFont
        '
        Me.lblFont.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblFont.Location = New System.Drawing.Point(318, 189)
        Me.lblFont.Name = "lblFont"
        Me.lblFont.Size = New System.Drawing.Size(22, 13)
        Me.lblFont.TabIndex = 312
        Me.lblFont.Text = "Font"
        Me.lblFont.Visible = False
        '
        'feFont
        '
        Me.feFont.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.feFont.Location = New System.Drawing.Point(384, 186)
        Me.feFont.Name = "feFont"
        Me.feFont.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.feFont.Size = New System.Drawing.Size(100, 20)
        Me.feFont.TabIndex = 313
        Me.feFont.Visible = False
        '
        'lblFont_size
        '
        Me.lblFont_size.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblFont_size.Location = New System.Drawing.Point(318, 219)
        Me.lblFont_size.Name = "lblFont_size"
        Me.lblFont_size.Size = New System.Drawing.Size(43, 13)
        Me.lblFont_size.TabIndex = 315
        Me.lblFont_size.Text = "Font size"
        Me.lblFont_size.Visible = False
        '
        'seSize
        '
        Me.seSize.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.seSize.EditValue = New Decimal(New Integer() {5, 0, 0, 0})
        Me.seSize.Enabled = False
        Me.seSize.Location = New System.Drawing.Point(384, 216)
        Me.seSize.Name = "seSize"
        Me.seSize.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.seSize.Properties.MaxValue = New Decimal(New Integer() {10000000, 0, 0, 0})
        Me.seSize.Properties.MinValue = New Decimal(New Integer() {5, 0, 0, 0})
        Me.seSize.Size = New System.Drawing.Size(100, 20)
        Me.seSize.TabIndex = 314
        Me.seSize.Visible = False
        '
        'frmDashboard_object_settings
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(614, 574)
        Me.Controls.Add(Me.lblFont_size)
        Me.Controls.Add(Me.seSize)
        Me.Controls.Add(Me.feFont)
        Me.Controls.Add(Me.lblFont)
        Me.Controls.Add(Me.lblLabel_pos_y)
        Me.Controls.Add(Me.lblLabel_pos_x)
        Me.Controls.Add(Me.seLabel_pos_y)
        Me.Controls.Add(Me.seLabel_pos_x)
        Me.Controls.Add(Me.btnLabel_left)
        Me.Controls.Add(Me.btnLabel_right)
        Me.Controls.Add(Me.btnLabel_down)
        Me.Controls.Add(Me.btnLabel_up)
        Me.Controls.Add(Me.lblSpin_edit_2)
        Me.Controls.Add(Me.seSpin_edit_2)
        Me.Controls.Add(Me.lblSpin_edit_1)
        Me.Controls.Add(Me.seSpin_edit_1)
        Me.Controls.Add(Me.lblCheckbox_3)
        Me.Controls.Add(Me.ceCheckbox_3)
        Me.Controls.Add(Me.lblCheckbox_2)
        Me.Controls.Add(Me.ceCheckbox_2)
        Me.Controls.Add(Me.lblCheckbox_1)
        Me.Controls.Add(Me.ceCheckbox_1)
        Me.Controls.Add(Me.btnRemove_object)
        Me.Controls.Add(Me.lblSplitter_position)
        Me.Controls.Add(Me.seSplitter_position)
        Me.Controls.Add(Me.lblHeight)
        Me.Controls.Add(Me.lblWidth)
        Me.Controls.Add(Me.seHeight)
        Me.Controls.Add(Me.seWidth)
        Me.Controls.Add(Me.lblYpos)
        Me.Controls.Add(Me.lblXpos)
        Me.Controls.Add(Me.sePosy)
        Me.Controls.Add(Me.sePosx)
        Me.Controls.Add(Me.btnMove_left)
        Me.Controls.Add(Me.btnMove_right)
        Me.Controls.Add(Me.btnMove_down)
        Me.Controls.Add(Me.btnMove_up)
        Me.Controls.Add(Me.lblDefault_color)
        Me.Controls.Add(Me.cmbDefault_color)
        Me.Controls.Add(Me.lblRange_4_color)
        Me.Controls.Add(Me.lblRange_3_color)
        Me.Controls.Add(Me.lblRange_2_color)
        Me.Controls.Add(Me.lblRange_1_color)
        Me.Controls.Add(Me.cmbRange_4_color)
        Me.Controls.Add(Me.cmbRange_3_color)
        Me.Controls.Add(Me.cmbRange_2_color)
        Me.Controls.Add(Me.txtRange_4_end)
        Me.Controls.Add(Me.lblRange_4_end)
        Me.Controls.Add(Me.cmbRange_1_color)
        Me.Controls.Add(Me.txtRange_4_start)
        Me.Controls.Add(Me.lblRange4_start)
        Me.Controls.Add(Me.lblText_color)
        Me.Controls.Add(Me.cmbText_color)
        Me.Controls.Add(Me.txtGauge_decimals_shown_value)
        Me.Controls.Add(Me.lblGauge_decimals_shown)
        Me.Controls.Add(Me.txtGauge_max_value)
        Me.Controls.Add(Me.lblGauge_max_value)
        Me.Controls.Add(Me.txtGauge_min_value)
        Me.Controls.Add(Me.lblGauge_min_value)
        Me.Controls.Add(Me.txtGauge_minor_tickcount)
        Me.Controls.Add(Me.lblGauge_minor_tickcount)
        Me.Controls.Add(Me.txtGauge_major_tickcount)
        Me.Controls.Add(Me.lblGauge_major_tickcount)
        Me.Controls.Add(Me.txtGauge_red_range_end)
        Me.Controls.Add(Me.lblGauge_red_range_end)
        Me.Controls.Add(Me.txtGauge_red_range_start)
        Me.Controls.Add(Me.lblGauge_red_range_start)
        Me.Controls.Add(Me.txtGauge_yellow_range_end)
        Me.Controls.Add(Me.lblGauge_yellow_range_end)
        Me.Controls.Add(Me.txtGauge_yellow_range_start)
        Me.Controls.Add(Me.lblGauge_yellow_range_start)
        Me.Controls.Add(Me.txtGauge_green_range_end)
        Me.Controls.Add(Me.lblGauge_green_range_end)
        Me.Controls.Add(Me.txtGauge_green_range_start)
        Me.Controls.Add(Me.lblGauge_green_range_start)
        Me.Controls.Add(Me.btnChart_wizard)
        Me.Controls.Add(Me.btnSave_layout)
        Me.Controls.Add(Me.btnDown)
        Me.Controls.Add(Me.btnUp)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmDashboard_object_settings"
        Me.Text = "frmDasboard_graph_viewer_settings"
        CType(Me.cmbText_color.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbRange_1_color.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbRange_2_color.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbRange_3_color.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbRange_4_color.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbDefault_color.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sePosx.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sePosy.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.seHeight.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.seWidth.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.seSplitter_position.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceCheckbox_1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceCheckbox_2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceCheckbox_3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.seSpin_edit_1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.seSpin_edit_2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.seLabel_pos_y.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.seLabel_pos_x.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.feFont.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.seSize.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
