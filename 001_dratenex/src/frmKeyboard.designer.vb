Partial Class frmKeyboard
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmKeyboard))
        Me.btnStop_text_minus = New System.Windows.Forms.Button()
        Me.button_key_shift = New System.Windows.Forms.Button()
        Me.button_key_ae = New System.Windows.Forms.Button()
        Me.button_key_space = New System.Windows.Forms.Button()
        Me.button_key_dot = New System.Windows.Forms.Button()
        Me.button_key_comma = New System.Windows.Forms.Button()
        Me.button_key_m = New System.Windows.Forms.Button()
        Me.button_key_n = New System.Windows.Forms.Button()
        Me.button_key_b = New System.Windows.Forms.Button()
        Me.button_key_v = New System.Windows.Forms.Button()
        Me.button_key_c = New System.Windows.Forms.Button()
        Me.button_key_x = New System.Windows.Forms.Button()
        Me.button_key_z = New System.Windows.Forms.Button()
        Me.button_key_oo = New System.Windows.Forms.Button()
        Me.button_key_l = New System.Windows.Forms.Button()
        Me.button_key_k = New System.Windows.Forms.Button()
        Me.button_key_j = New System.Windows.Forms.Button()
        Me.button_key_h = New System.Windows.Forms.Button()
        Me.button_key_g = New System.Windows.Forms.Button()
        Me.button_key_f = New System.Windows.Forms.Button()
        Me.button_key_d = New System.Windows.Forms.Button()
        Me.button_key_s = New System.Windows.Forms.Button()
        Me.button_key_a = New System.Windows.Forms.Button()
        Me.button_key_aa = New System.Windows.Forms.Button()
        Me.button_key_p = New System.Windows.Forms.Button()
        Me.button_key_o = New System.Windows.Forms.Button()
        Me.button_key_i = New System.Windows.Forms.Button()
        Me.button_key_u = New System.Windows.Forms.Button()
        Me.button_key_y = New System.Windows.Forms.Button()
        Me.button_key_t = New System.Windows.Forms.Button()
        Me.button_key_r = New System.Windows.Forms.Button()
        Me.button_key_e = New System.Windows.Forms.Button()
        Me.button_key_w = New System.Windows.Forms.Button()
        Me.button_key_q = New System.Windows.Forms.Button()
        Me.button_key_plus = New System.Windows.Forms.Button()
        Me.button_key_0 = New System.Windows.Forms.Button()
        Me.button_key_9 = New System.Windows.Forms.Button()
        Me.button_key_8 = New System.Windows.Forms.Button()
        Me.button_key_7 = New System.Windows.Forms.Button()
        Me.button_key_6 = New System.Windows.Forms.Button()
        Me.button_key_5 = New System.Windows.Forms.Button()
        Me.button_key_4 = New System.Windows.Forms.Button()
        Me.button_key_3 = New System.Windows.Forms.Button()
        Me.button_key_2 = New System.Windows.Forms.Button()
        Me.button_key_1 = New System.Windows.Forms.Button()
        Me.btnKeyboard_text_save = New System.Windows.Forms.Button()
        Me.btnKeyboard_cancel = New System.Windows.Forms.Button()
        Me.btnKeyboard_text_delete = New System.Windows.Forms.Button()
        Me.txtInput_text = New System.Windows.Forms.TextBox()
        Me.btnKeyboard_return = New System.Windows.Forms.Button()
        Me.tabpInput = New System.Windows.Forms.TabControl()
        Me.tabpInput_long_text = New System.Windows.Forms.TabPage()
        Me.btnSpecial_char = New System.Windows.Forms.Button()
        Me.gpbInput_long_text_header = New System.Windows.Forms.GroupBox()
        Me.lblInput_long_text_header = New System.Windows.Forms.Label()
        Me.tabpInput_numeric_only = New System.Windows.Forms.TabPage()
        Me.cmdSF190 = New System.Windows.Forms.Button()
        Me.btnNumeric_only_key_minus = New System.Windows.Forms.Button()
        Me.btnNumeric_only_key_dot = New System.Windows.Forms.Button()
        Me.gpbNumeric_only_header = New System.Windows.Forms.GroupBox()
        Me.lbltabpInput_Numeric_only_header = New System.Windows.Forms.Label()
        Me.txtNumeric_only_text = New System.Windows.Forms.TextBox()
        Me.btnNumeric_only_key_1 = New System.Windows.Forms.Button()
        Me.btnNumeric_only_key_2 = New System.Windows.Forms.Button()
        Me.btnNumeric_only_key_3 = New System.Windows.Forms.Button()
        Me.btnNumeric_only_key_4 = New System.Windows.Forms.Button()
        Me.btnNumeric_only_key_5 = New System.Windows.Forms.Button()
        Me.btnNumeric_only_key_6 = New System.Windows.Forms.Button()
        Me.btnNumeric_only_key_7 = New System.Windows.Forms.Button()
        Me.btnNumeric_only_key_8 = New System.Windows.Forms.Button()
        Me.btnNumeric_only_key_9 = New System.Windows.Forms.Button()
        Me.btnNumeric_only_key_0 = New System.Windows.Forms.Button()
        Me.btnNumeric_only_delete = New System.Windows.Forms.Button()
        Me.btnNumeric_only_cancel = New System.Windows.Forms.Button()
        Me.btnNumeric_only_save = New System.Windows.Forms.Button()
        Me.tabpInput_single_drop_down = New System.Windows.Forms.TabPage()
        Me.btnInput_single_drop_down_cancel = New System.Windows.Forms.Button()
        Me.btnInput_single_drop_down_save = New System.Windows.Forms.Button()
        Me.cboInput_single_drop_down_result = New System.Windows.Forms.ComboBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.lblInput_single_drop_down_header = New System.Windows.Forms.Label()
        Me.tabpInput_search = New System.Windows.Forms.TabPage()
        Me.btnKeyboard_search_key_1 = New System.Windows.Forms.Button()
        Me.btnKeyboard_search_manually = New System.Windows.Forms.Button()
        Me.txtKeyboard_search_text = New System.Windows.Forms.TextBox()
        Me.dgvSearch_results = New System.Windows.Forms.DataGridView()
        Me.btnKeyboard_search_key_d = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.lblKeyboard_search_header = New System.Windows.Forms.Label()
        Me.btnKeyboard_search_key_s = New System.Windows.Forms.Button()
        Me.btnKeyboard_search_key_q = New System.Windows.Forms.Button()
        Me.btnKeyboard_search_all = New System.Windows.Forms.Button()
        Me.btnKeyboard_search_key_b = New System.Windows.Forms.Button()
        Me.btnKeyboard_search_key_f = New System.Windows.Forms.Button()
        Me.btnKeyboard_search_key_n = New System.Windows.Forms.Button()
        Me.btnKeyboard_search_key_a = New System.Windows.Forms.Button()
        Me.btnKeyboard_search_key_w = New System.Windows.Forms.Button()
        Me.btnKeyboard_search_key_delete = New System.Windows.Forms.Button()
        Me.btnKeyboard_search_key_plus = New System.Windows.Forms.Button()
        Me.btnKeyboard_search_key_g = New System.Windows.Forms.Button()
        Me.btnKeyboard_search_key_v = New System.Windows.Forms.Button()
        Me.btnKeyboard_search_key_2 = New System.Windows.Forms.Button()
        Me.btnKeyboard_search_key_m = New System.Windows.Forms.Button()
        Me.btnKeyboard_search_key_aa = New System.Windows.Forms.Button()
        Me.btnKeyboard_search_key_e = New System.Windows.Forms.Button()
        Me.btnKeyboard_search_cancel = New System.Windows.Forms.Button()
        Me.btnKeyboard_search_key_0 = New System.Windows.Forms.Button()
        Me.btnKeyboard_search_key_h = New System.Windows.Forms.Button()
        Me.btnKeyboard_search_key_c = New System.Windows.Forms.Button()
        Me.btnKeyboard_search_key_3 = New System.Windows.Forms.Button()
        Me.btnKeyboard_search_key_comma = New System.Windows.Forms.Button()
        Me.btnKeyboard_search_key_p = New System.Windows.Forms.Button()
        Me.btnKeyboard_search_key_r = New System.Windows.Forms.Button()
        Me.btnKeyboard_search_save = New System.Windows.Forms.Button()
        Me.btnKeyboard_search_key_9 = New System.Windows.Forms.Button()
        Me.btnKeyboard_search_key_j = New System.Windows.Forms.Button()
        Me.btnKeyboard_search_key_x = New System.Windows.Forms.Button()
        Me.btnKeyboard_search_key_4 = New System.Windows.Forms.Button()
        Me.btnKeyboard_search_key_dot = New System.Windows.Forms.Button()
        Me.btnKeyboard_search_key_o = New System.Windows.Forms.Button()
        Me.btnKeyboard_search_key_t = New System.Windows.Forms.Button()
        Me.btnKeyboard_search_key_dash = New System.Windows.Forms.Button()
        Me.btnKeyboard_search_key_8 = New System.Windows.Forms.Button()
        Me.btnKeyboard_search_key_k = New System.Windows.Forms.Button()
        Me.btnKeyboard_search_key_z = New System.Windows.Forms.Button()
        Me.btnKeyboard_search_key_5 = New System.Windows.Forms.Button()
        Me.btnKeyboard_search_key_space = New System.Windows.Forms.Button()
        Me.btnKeyboard_search_key_i = New System.Windows.Forms.Button()
        Me.btnKeyboard_search_key_y = New System.Windows.Forms.Button()
        Me.btnKeyboard_search_key_shift = New System.Windows.Forms.Button()
        Me.btnKeyboard_search_key_7 = New System.Windows.Forms.Button()
        Me.btnKeyboard_search_key_l = New System.Windows.Forms.Button()
        Me.btnKeyboard_search_key_oe = New System.Windows.Forms.Button()
        Me.btnKeyboard_search_key_6 = New System.Windows.Forms.Button()
        Me.btnKeyboard_search_key_ae = New System.Windows.Forms.Button()
        Me.btnKeyboard_search_key_u = New System.Windows.Forms.Button()
        Me.tabpInput_choose_by_grid = New System.Windows.Forms.TabPage()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.lblChoose_by_grid_header = New System.Windows.Forms.Label()
        Me.btnKeyboard_choose_by_grid_cancel = New System.Windows.Forms.Button()
        Me.btnKeyboard_choose_by_grid_choose = New System.Windows.Forms.Button()
        Me.dgvChoose_by_grid = New System.Windows.Forms.DataGridView()
        Me.tabpInput_choose_multiple_by_grid = New System.Windows.Forms.TabPage()
        Me.btnChoose_multiple_by_grid_cancel = New System.Windows.Forms.Button()
        Me.btnChoose_multiple_by_grid_ok = New System.Windows.Forms.Button()
        Me.dgvChoose_multiple_by_grid = New System.Windows.Forms.DataGridView()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.lblChoose_multiple_by_grid_header = New System.Windows.Forms.Label()
        Me.tabpPush_over_selection = New System.Windows.Forms.TabPage()
        Me.btnCancel_selection = New System.Windows.Forms.Button()
        Me.btnSave_selection = New System.Windows.Forms.Button()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.btnPush_selected_items = New System.Windows.Forms.Button()
        Me.btnPush_back_items = New System.Windows.Forms.Button()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.lblPush_over_selection_header = New System.Windows.Forms.Label()
        Me.lstSelected_items = New System.Windows.Forms.ListBox()
        Me.lstAvailable_items = New System.Windows.Forms.ListBox()
        Me.picLogga = New System.Windows.Forms.PictureBox()
        Me.picTop = New System.Windows.Forms.PictureBox()
        Me.bgwFrmKeyboard_assign_searchresults = New System.ComponentModel.BackgroundWorker()
        Me.tabpInput.SuspendLayout()
        Me.tabpInput_long_text.SuspendLayout()
        Me.gpbInput_long_text_header.SuspendLayout()
        Me.tabpInput_numeric_only.SuspendLayout()
        Me.gpbNumeric_only_header.SuspendLayout()
        Me.tabpInput_single_drop_down.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.tabpInput_search.SuspendLayout()
        CType(Me.dgvSearch_results, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.tabpInput_choose_by_grid.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.dgvChoose_by_grid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabpInput_choose_multiple_by_grid.SuspendLayout()
        CType(Me.dgvChoose_multiple_by_grid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        Me.tabpPush_over_selection.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        CType(Me.picLogga, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTop, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnStop_text_minus
        '
        Me.btnStop_text_minus.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnStop_text_minus.Location = New System.Drawing.Point(623, 447)
        Me.btnStop_text_minus.Name = "btnStop_text_minus"
        Me.btnStop_text_minus.Size = New System.Drawing.Size(50, 50)
        Me.btnStop_text_minus.TabIndex = 120
        Me.btnStop_text_minus.Tag = "-"
        Me.btnStop_text_minus.Text = "-"
        Me.btnStop_text_minus.UseVisualStyleBackColor = True
        '
        'button_key_shift
        '
        Me.button_key_shift.AutoEllipsis = True
        Me.button_key_shift.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.button_key_shift.Location = New System.Drawing.Point(31, 447)
        Me.button_key_shift.Name = "button_key_shift"
        Me.button_key_shift.Size = New System.Drawing.Size(82, 50)
        Me.button_key_shift.TabIndex = 119
        Me.button_key_shift.Text = "SHIFT"
        Me.button_key_shift.UseVisualStyleBackColor = True
        '
        'button_key_ae
        '
        Me.button_key_ae.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.button_key_ae.Location = New System.Drawing.Point(647, 391)
        Me.button_key_ae.Name = "button_key_ae"
        Me.button_key_ae.Size = New System.Drawing.Size(50, 50)
        Me.button_key_ae.TabIndex = 118
        Me.button_key_ae.Tag = "ä"
        Me.button_key_ae.Text = "Ä"
        Me.button_key_ae.UseVisualStyleBackColor = True
        '
        'button_key_space
        '
        Me.button_key_space.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.button_key_space.Location = New System.Drawing.Point(143, 503)
        Me.button_key_space.Name = "button_key_space"
        Me.button_key_space.Size = New System.Drawing.Size(442, 50)
        Me.button_key_space.TabIndex = 117
        Me.button_key_space.UseVisualStyleBackColor = True
        '
        'button_key_dot
        '
        Me.button_key_dot.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.button_key_dot.Location = New System.Drawing.Point(567, 447)
        Me.button_key_dot.Name = "button_key_dot"
        Me.button_key_dot.Size = New System.Drawing.Size(50, 50)
        Me.button_key_dot.TabIndex = 116
        Me.button_key_dot.Tag = "."
        Me.button_key_dot.Text = "."
        Me.button_key_dot.UseVisualStyleBackColor = True
        '
        'button_key_comma
        '
        Me.button_key_comma.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.button_key_comma.Location = New System.Drawing.Point(511, 447)
        Me.button_key_comma.Name = "button_key_comma"
        Me.button_key_comma.Size = New System.Drawing.Size(50, 50)
        Me.button_key_comma.TabIndex = 115
        Me.button_key_comma.Tag = ","
        Me.button_key_comma.Text = ","
        Me.button_key_comma.UseVisualStyleBackColor = True
        '
        'button_key_m
        '
        Me.button_key_m.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.button_key_m.Location = New System.Drawing.Point(455, 447)
        Me.button_key_m.Name = "button_key_m"
        Me.button_key_m.Size = New System.Drawing.Size(50, 50)
        Me.button_key_m.TabIndex = 114
        Me.button_key_m.Tag = "m"
        Me.button_key_m.Text = "M"
        Me.button_key_m.UseVisualStyleBackColor = True
        '
        'button_key_n
        '
        Me.button_key_n.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.button_key_n.Location = New System.Drawing.Point(399, 447)
        Me.button_key_n.Name = "button_key_n"
        Me.button_key_n.Size = New System.Drawing.Size(50, 50)
        Me.button_key_n.TabIndex = 113
        Me.button_key_n.Tag = "n"
        Me.button_key_n.Text = "N"
        Me.button_key_n.UseVisualStyleBackColor = True
        '
        'button_key_b
        '
        Me.button_key_b.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.button_key_b.Location = New System.Drawing.Point(343, 447)
        Me.button_key_b.Name = "button_key_b"
        Me.button_key_b.Size = New System.Drawing.Size(50, 50)
        Me.button_key_b.TabIndex = 112
        Me.button_key_b.Tag = "b"
        Me.button_key_b.Text = "B"
        Me.button_key_b.UseVisualStyleBackColor = True
        '
        'button_key_v
        '
        Me.button_key_v.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.button_key_v.Location = New System.Drawing.Point(287, 447)
        Me.button_key_v.Name = "button_key_v"
        Me.button_key_v.Size = New System.Drawing.Size(50, 50)
        Me.button_key_v.TabIndex = 111
        Me.button_key_v.Tag = "v"
        Me.button_key_v.Text = "V"
        Me.button_key_v.UseVisualStyleBackColor = True
        '
        'button_key_c
        '
        Me.button_key_c.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.button_key_c.Location = New System.Drawing.Point(231, 447)
        Me.button_key_c.Name = "button_key_c"
        Me.button_key_c.Size = New System.Drawing.Size(50, 50)
        Me.button_key_c.TabIndex = 110
        Me.button_key_c.Tag = "c"
        Me.button_key_c.Text = "C"
        Me.button_key_c.UseVisualStyleBackColor = True
        '
        'button_key_x
        '
        Me.button_key_x.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.button_key_x.Location = New System.Drawing.Point(175, 447)
        Me.button_key_x.Name = "button_key_x"
        Me.button_key_x.Size = New System.Drawing.Size(50, 50)
        Me.button_key_x.TabIndex = 109
        Me.button_key_x.Tag = "x"
        Me.button_key_x.Text = "X"
        Me.button_key_x.UseVisualStyleBackColor = True
        '
        'button_key_z
        '
        Me.button_key_z.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.button_key_z.Location = New System.Drawing.Point(119, 447)
        Me.button_key_z.Name = "button_key_z"
        Me.button_key_z.Size = New System.Drawing.Size(50, 50)
        Me.button_key_z.TabIndex = 108
        Me.button_key_z.Tag = "z"
        Me.button_key_z.Text = "Z"
        Me.button_key_z.UseVisualStyleBackColor = True
        '
        'button_key_oo
        '
        Me.button_key_oo.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.button_key_oo.Location = New System.Drawing.Point(591, 391)
        Me.button_key_oo.Name = "button_key_oo"
        Me.button_key_oo.Size = New System.Drawing.Size(50, 50)
        Me.button_key_oo.TabIndex = 107
        Me.button_key_oo.Tag = "ö"
        Me.button_key_oo.Text = "Ö"
        Me.button_key_oo.UseVisualStyleBackColor = True
        '
        'button_key_l
        '
        Me.button_key_l.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.button_key_l.Location = New System.Drawing.Point(535, 391)
        Me.button_key_l.Name = "button_key_l"
        Me.button_key_l.Size = New System.Drawing.Size(50, 50)
        Me.button_key_l.TabIndex = 106
        Me.button_key_l.Tag = "l"
        Me.button_key_l.Text = "L"
        Me.button_key_l.UseVisualStyleBackColor = True
        '
        'button_key_k
        '
        Me.button_key_k.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.button_key_k.Location = New System.Drawing.Point(479, 391)
        Me.button_key_k.Name = "button_key_k"
        Me.button_key_k.Size = New System.Drawing.Size(50, 50)
        Me.button_key_k.TabIndex = 105
        Me.button_key_k.Tag = "k"
        Me.button_key_k.Text = "K"
        Me.button_key_k.UseVisualStyleBackColor = True
        '
        'button_key_j
        '
        Me.button_key_j.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.button_key_j.Location = New System.Drawing.Point(423, 391)
        Me.button_key_j.Name = "button_key_j"
        Me.button_key_j.Size = New System.Drawing.Size(50, 50)
        Me.button_key_j.TabIndex = 104
        Me.button_key_j.Tag = "j"
        Me.button_key_j.Text = "J"
        Me.button_key_j.UseVisualStyleBackColor = True
        '
        'button_key_h
        '
        Me.button_key_h.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.button_key_h.Location = New System.Drawing.Point(367, 391)
        Me.button_key_h.Name = "button_key_h"
        Me.button_key_h.Size = New System.Drawing.Size(50, 50)
        Me.button_key_h.TabIndex = 103
        Me.button_key_h.Tag = "h"
        Me.button_key_h.Text = "H"
        Me.button_key_h.UseVisualStyleBackColor = True
        '
        'button_key_g
        '
        Me.button_key_g.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.button_key_g.Location = New System.Drawing.Point(311, 391)
        Me.button_key_g.Name = "button_key_g"
        Me.button_key_g.Size = New System.Drawing.Size(50, 50)
        Me.button_key_g.TabIndex = 102
        Me.button_key_g.Tag = "g"
        Me.button_key_g.Text = "G"
        Me.button_key_g.UseVisualStyleBackColor = True
        '
        'button_key_f
        '
        Me.button_key_f.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.button_key_f.Location = New System.Drawing.Point(255, 391)
        Me.button_key_f.Name = "button_key_f"
        Me.button_key_f.Size = New System.Drawing.Size(50, 50)
        Me.button_key_f.TabIndex = 101
        Me.button_key_f.Tag = "f"
        Me.button_key_f.Text = "F"
        Me.button_key_f.UseVisualStyleBackColor = True
        '
        'button_key_d
        '
        Me.button_key_d.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.button_key_d.Location = New System.Drawing.Point(199, 391)
        Me.button_key_d.Name = "button_key_d"
        Me.button_key_d.Size = New System.Drawing.Size(50, 50)
        Me.button_key_d.TabIndex = 100
        Me.button_key_d.Tag = "d"
        Me.button_key_d.Text = "D"
        Me.button_key_d.UseVisualStyleBackColor = True
        '
        'button_key_s
        '
        Me.button_key_s.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.button_key_s.Location = New System.Drawing.Point(143, 391)
        Me.button_key_s.Name = "button_key_s"
        Me.button_key_s.Size = New System.Drawing.Size(50, 50)
        Me.button_key_s.TabIndex = 99
        Me.button_key_s.Tag = "s"
        Me.button_key_s.Text = "S"
        Me.button_key_s.UseVisualStyleBackColor = True
        '
        'button_key_a
        '
        Me.button_key_a.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.button_key_a.Location = New System.Drawing.Point(87, 391)
        Me.button_key_a.Name = "button_key_a"
        Me.button_key_a.Size = New System.Drawing.Size(50, 50)
        Me.button_key_a.TabIndex = 98
        Me.button_key_a.Tag = "a"
        Me.button_key_a.Text = "A"
        Me.button_key_a.UseVisualStyleBackColor = True
        '
        'button_key_aa
        '
        Me.button_key_aa.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.button_key_aa.Location = New System.Drawing.Point(623, 335)
        Me.button_key_aa.Name = "button_key_aa"
        Me.button_key_aa.Size = New System.Drawing.Size(50, 50)
        Me.button_key_aa.TabIndex = 97
        Me.button_key_aa.Tag = "å"
        Me.button_key_aa.Text = "Å"
        Me.button_key_aa.UseVisualStyleBackColor = True
        '
        'button_key_p
        '
        Me.button_key_p.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.button_key_p.Location = New System.Drawing.Point(567, 335)
        Me.button_key_p.Name = "button_key_p"
        Me.button_key_p.Size = New System.Drawing.Size(50, 50)
        Me.button_key_p.TabIndex = 96
        Me.button_key_p.Tag = "p"
        Me.button_key_p.Text = "P"
        Me.button_key_p.UseVisualStyleBackColor = True
        '
        'button_key_o
        '
        Me.button_key_o.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.button_key_o.Location = New System.Drawing.Point(511, 335)
        Me.button_key_o.Name = "button_key_o"
        Me.button_key_o.Size = New System.Drawing.Size(50, 50)
        Me.button_key_o.TabIndex = 95
        Me.button_key_o.Tag = "o"
        Me.button_key_o.Text = "O"
        Me.button_key_o.UseVisualStyleBackColor = True
        '
        'button_key_i
        '
        Me.button_key_i.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.button_key_i.Location = New System.Drawing.Point(455, 335)
        Me.button_key_i.Name = "button_key_i"
        Me.button_key_i.Size = New System.Drawing.Size(50, 50)
        Me.button_key_i.TabIndex = 94
        Me.button_key_i.Tag = "i"
        Me.button_key_i.Text = "I"
        Me.button_key_i.UseVisualStyleBackColor = True
        '
        'button_key_u
        '
        Me.button_key_u.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.button_key_u.Location = New System.Drawing.Point(399, 335)
        Me.button_key_u.Name = "button_key_u"
        Me.button_key_u.Size = New System.Drawing.Size(50, 50)
        Me.button_key_u.TabIndex = 93
        Me.button_key_u.Tag = "u"
        Me.button_key_u.Text = "U"
        Me.button_key_u.UseVisualStyleBackColor = True
        '
        'button_key_y
        '
        Me.button_key_y.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.button_key_y.Location = New System.Drawing.Point(343, 335)
        Me.button_key_y.Name = "button_key_y"
        Me.button_key_y.Size = New System.Drawing.Size(50, 50)
        Me.button_key_y.TabIndex = 92
        Me.button_key_y.Tag = "y"
        Me.button_key_y.Text = "Y"
        Me.button_key_y.UseVisualStyleBackColor = True
        '
        'button_key_t
        '
        Me.button_key_t.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.button_key_t.Location = New System.Drawing.Point(287, 335)
        Me.button_key_t.Name = "button_key_t"
        Me.button_key_t.Size = New System.Drawing.Size(50, 50)
        Me.button_key_t.TabIndex = 91
        Me.button_key_t.Tag = "t"
        Me.button_key_t.Text = "T"
        Me.button_key_t.UseVisualStyleBackColor = True
        '
        'button_key_r
        '
        Me.button_key_r.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.button_key_r.Location = New System.Drawing.Point(231, 335)
        Me.button_key_r.Name = "button_key_r"
        Me.button_key_r.Size = New System.Drawing.Size(50, 50)
        Me.button_key_r.TabIndex = 90
        Me.button_key_r.Tag = "r"
        Me.button_key_r.Text = "R"
        Me.button_key_r.UseVisualStyleBackColor = True
        '
        'button_key_e
        '
        Me.button_key_e.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.button_key_e.Location = New System.Drawing.Point(175, 335)
        Me.button_key_e.Name = "button_key_e"
        Me.button_key_e.Size = New System.Drawing.Size(50, 50)
        Me.button_key_e.TabIndex = 89
        Me.button_key_e.Tag = "e"
        Me.button_key_e.Text = "E"
        Me.button_key_e.UseVisualStyleBackColor = True
        '
        'button_key_w
        '
        Me.button_key_w.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.button_key_w.Location = New System.Drawing.Point(119, 335)
        Me.button_key_w.Name = "button_key_w"
        Me.button_key_w.Size = New System.Drawing.Size(50, 50)
        Me.button_key_w.TabIndex = 88
        Me.button_key_w.Tag = "w"
        Me.button_key_w.Text = "W"
        Me.button_key_w.UseVisualStyleBackColor = True
        '
        'button_key_q
        '
        Me.button_key_q.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.button_key_q.Location = New System.Drawing.Point(63, 335)
        Me.button_key_q.Name = "button_key_q"
        Me.button_key_q.Size = New System.Drawing.Size(50, 50)
        Me.button_key_q.TabIndex = 87
        Me.button_key_q.Tag = "q"
        Me.button_key_q.Text = "Q"
        Me.button_key_q.UseVisualStyleBackColor = True
        '
        'button_key_plus
        '
        Me.button_key_plus.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.button_key_plus.Location = New System.Drawing.Point(591, 279)
        Me.button_key_plus.Name = "button_key_plus"
        Me.button_key_plus.Size = New System.Drawing.Size(50, 50)
        Me.button_key_plus.TabIndex = 86
        Me.button_key_plus.Text = "+"
        Me.button_key_plus.UseVisualStyleBackColor = True
        '
        'button_key_0
        '
        Me.button_key_0.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.button_key_0.Location = New System.Drawing.Point(535, 279)
        Me.button_key_0.Name = "button_key_0"
        Me.button_key_0.Size = New System.Drawing.Size(50, 50)
        Me.button_key_0.TabIndex = 85
        Me.button_key_0.Text = "0"
        Me.button_key_0.UseVisualStyleBackColor = True
        '
        'button_key_9
        '
        Me.button_key_9.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.button_key_9.Location = New System.Drawing.Point(479, 279)
        Me.button_key_9.Name = "button_key_9"
        Me.button_key_9.Size = New System.Drawing.Size(50, 50)
        Me.button_key_9.TabIndex = 84
        Me.button_key_9.Text = "9"
        Me.button_key_9.UseVisualStyleBackColor = True
        '
        'button_key_8
        '
        Me.button_key_8.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.button_key_8.Location = New System.Drawing.Point(423, 279)
        Me.button_key_8.Name = "button_key_8"
        Me.button_key_8.Size = New System.Drawing.Size(50, 50)
        Me.button_key_8.TabIndex = 83
        Me.button_key_8.Text = "8"
        Me.button_key_8.UseVisualStyleBackColor = True
        '
        'button_key_7
        '
        Me.button_key_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.button_key_7.Location = New System.Drawing.Point(367, 279)
        Me.button_key_7.Name = "button_key_7"
        Me.button_key_7.Size = New System.Drawing.Size(50, 50)
        Me.button_key_7.TabIndex = 82
        Me.button_key_7.Text = "7"
        Me.button_key_7.UseVisualStyleBackColor = True
        '
        'button_key_6
        '
        Me.button_key_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.button_key_6.Location = New System.Drawing.Point(311, 279)
        Me.button_key_6.Name = "button_key_6"
        Me.button_key_6.Size = New System.Drawing.Size(50, 50)
        Me.button_key_6.TabIndex = 81
        Me.button_key_6.Text = "6"
        Me.button_key_6.UseVisualStyleBackColor = True
        '
        'button_key_5
        '
        Me.button_key_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.button_key_5.Location = New System.Drawing.Point(255, 279)
        Me.button_key_5.Name = "button_key_5"
        Me.button_key_5.Size = New System.Drawing.Size(50, 50)
        Me.button_key_5.TabIndex = 80
        Me.button_key_5.Text = "5"
        Me.button_key_5.UseVisualStyleBackColor = True
        '
        'button_key_4
        '
        Me.button_key_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.button_key_4.Location = New System.Drawing.Point(199, 279)
        Me.button_key_4.Name = "button_key_4"
        Me.button_key_4.Size = New System.Drawing.Size(50, 50)
        Me.button_key_4.TabIndex = 79
        Me.button_key_4.Text = "4"
        Me.button_key_4.UseVisualStyleBackColor = True
        '
        'button_key_3
        '
        Me.button_key_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.button_key_3.Location = New System.Drawing.Point(143, 279)
        Me.button_key_3.Name = "button_key_3"
        Me.button_key_3.Size = New System.Drawing.Size(50, 50)
        Me.button_key_3.TabIndex = 78
        Me.button_key_3.Text = "3"
        Me.button_key_3.UseVisualStyleBackColor = True
        '
        'button_key_2
        '
        Me.button_key_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.button_key_2.Location = New System.Drawing.Point(87, 279)
        Me.button_key_2.Name = "button_key_2"
        Me.button_key_2.Size = New System.Drawing.Size(50, 50)
        Me.button_key_2.TabIndex = 77
        Me.button_key_2.Text = "2"
        Me.button_key_2.UseVisualStyleBackColor = True
        '
        'button_key_1
        '
        Me.button_key_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.button_key_1.Location = New System.Drawing.Point(31, 279)
        Me.button_key_1.Name = "button_key_1"
        Me.button_key_1.Size = New System.Drawing.Size(50, 50)
        Me.button_key_1.TabIndex = 76
        Me.button_key_1.Text = "1"
        Me.button_key_1.UseVisualStyleBackColor = True
        '
        'btnKeyboard_text_save
        '
        Me.btnKeyboard_text_save.AllowDrop = True
        Me.btnKeyboard_text_save.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnKeyboard_text_save.Location = New System.Drawing.Point(748, 478)
        Me.btnKeyboard_text_save.Name = "btnKeyboard_text_save"
        Me.btnKeyboard_text_save.Size = New System.Drawing.Size(140, 75)
        Me.btnKeyboard_text_save.TabIndex = 121
        Me.btnKeyboard_text_save.Text = "Spara"
        Me.btnKeyboard_text_save.UseVisualStyleBackColor = True
        '
        'btnKeyboard_cancel
        '
        Me.btnKeyboard_cancel.AllowDrop = True
        Me.btnKeyboard_cancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnKeyboard_cancel.Location = New System.Drawing.Point(748, 391)
        Me.btnKeyboard_cancel.Name = "btnKeyboard_cancel"
        Me.btnKeyboard_cancel.Size = New System.Drawing.Size(140, 75)
        Me.btnKeyboard_cancel.TabIndex = 122
        Me.btnKeyboard_cancel.Text = "Avbryt"
        Me.btnKeyboard_cancel.UseVisualStyleBackColor = True
        '
        'btnKeyboard_text_delete
        '
        Me.btnKeyboard_text_delete.AutoEllipsis = True
        Me.btnKeyboard_text_delete.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnKeyboard_text_delete.Location = New System.Drawing.Point(647, 279)
        Me.btnKeyboard_text_delete.Name = "btnKeyboard_text_delete"
        Me.btnKeyboard_text_delete.Size = New System.Drawing.Size(137, 50)
        Me.btnKeyboard_text_delete.TabIndex = 123
        Me.btnKeyboard_text_delete.Text = "Radera"
        Me.btnKeyboard_text_delete.UseVisualStyleBackColor = True
        '
        'txtInput_text
        '
        Me.txtInput_text.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtInput_text.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!, System.Drawing.FontStyle.Bold)
        Me.txtInput_text.Location = New System.Drawing.Point(8, 101)
        Me.txtInput_text.Multiline = True
        Me.txtInput_text.Name = "txtInput_text"
        Me.txtInput_text.Size = New System.Drawing.Size(880, 148)
        Me.txtInput_text.TabIndex = 124
        '
        'btnKeyboard_return
        '
        Me.btnKeyboard_return.AllowDrop = True
        Me.btnKeyboard_return.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnKeyboard_return.Location = New System.Drawing.Point(679, 333)
        Me.btnKeyboard_return.Name = "btnKeyboard_return"
        Me.btnKeyboard_return.Size = New System.Drawing.Size(137, 52)
        Me.btnKeyboard_return.TabIndex = 125
        Me.btnKeyboard_return.Text = "Return"
        Me.btnKeyboard_return.UseVisualStyleBackColor = True
        '
        'tabpInput
        '
        Me.tabpInput.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tabpInput.Controls.Add(Me.tabpInput_long_text)
        Me.tabpInput.Controls.Add(Me.tabpInput_numeric_only)
        Me.tabpInput.Controls.Add(Me.tabpInput_single_drop_down)
        Me.tabpInput.Controls.Add(Me.tabpInput_search)
        Me.tabpInput.Controls.Add(Me.tabpInput_choose_by_grid)
        Me.tabpInput.Controls.Add(Me.tabpInput_choose_multiple_by_grid)
        Me.tabpInput.Controls.Add(Me.tabpPush_over_selection)
        Me.tabpInput.Location = New System.Drawing.Point(0, 34)
        Me.tabpInput.Name = "tabpInput"
        Me.tabpInput.SelectedIndex = 0
        Me.tabpInput.Size = New System.Drawing.Size(913, 592)
        Me.tabpInput.TabIndex = 126
        '
        'tabpInput_long_text
        '
        Me.tabpInput_long_text.Controls.Add(Me.btnSpecial_char)
        Me.tabpInput_long_text.Controls.Add(Me.gpbInput_long_text_header)
        Me.tabpInput_long_text.Controls.Add(Me.txtInput_text)
        Me.tabpInput_long_text.Controls.Add(Me.btnKeyboard_return)
        Me.tabpInput_long_text.Controls.Add(Me.button_key_1)
        Me.tabpInput_long_text.Controls.Add(Me.btnKeyboard_text_delete)
        Me.tabpInput_long_text.Controls.Add(Me.button_key_2)
        Me.tabpInput_long_text.Controls.Add(Me.btnKeyboard_cancel)
        Me.tabpInput_long_text.Controls.Add(Me.button_key_3)
        Me.tabpInput_long_text.Controls.Add(Me.btnKeyboard_text_save)
        Me.tabpInput_long_text.Controls.Add(Me.button_key_4)
        Me.tabpInput_long_text.Controls.Add(Me.btnStop_text_minus)
        Me.tabpInput_long_text.Controls.Add(Me.button_key_5)
        Me.tabpInput_long_text.Controls.Add(Me.button_key_shift)
        Me.tabpInput_long_text.Controls.Add(Me.button_key_6)
        Me.tabpInput_long_text.Controls.Add(Me.button_key_ae)
        Me.tabpInput_long_text.Controls.Add(Me.button_key_7)
        Me.tabpInput_long_text.Controls.Add(Me.button_key_space)
        Me.tabpInput_long_text.Controls.Add(Me.button_key_8)
        Me.tabpInput_long_text.Controls.Add(Me.button_key_dot)
        Me.tabpInput_long_text.Controls.Add(Me.button_key_9)
        Me.tabpInput_long_text.Controls.Add(Me.button_key_comma)
        Me.tabpInput_long_text.Controls.Add(Me.button_key_0)
        Me.tabpInput_long_text.Controls.Add(Me.button_key_m)
        Me.tabpInput_long_text.Controls.Add(Me.button_key_plus)
        Me.tabpInput_long_text.Controls.Add(Me.button_key_n)
        Me.tabpInput_long_text.Controls.Add(Me.button_key_q)
        Me.tabpInput_long_text.Controls.Add(Me.button_key_b)
        Me.tabpInput_long_text.Controls.Add(Me.button_key_w)
        Me.tabpInput_long_text.Controls.Add(Me.button_key_v)
        Me.tabpInput_long_text.Controls.Add(Me.button_key_e)
        Me.tabpInput_long_text.Controls.Add(Me.button_key_c)
        Me.tabpInput_long_text.Controls.Add(Me.button_key_r)
        Me.tabpInput_long_text.Controls.Add(Me.button_key_x)
        Me.tabpInput_long_text.Controls.Add(Me.button_key_t)
        Me.tabpInput_long_text.Controls.Add(Me.button_key_z)
        Me.tabpInput_long_text.Controls.Add(Me.button_key_y)
        Me.tabpInput_long_text.Controls.Add(Me.button_key_oo)
        Me.tabpInput_long_text.Controls.Add(Me.button_key_u)
        Me.tabpInput_long_text.Controls.Add(Me.button_key_l)
        Me.tabpInput_long_text.Controls.Add(Me.button_key_i)
        Me.tabpInput_long_text.Controls.Add(Me.button_key_k)
        Me.tabpInput_long_text.Controls.Add(Me.button_key_o)
        Me.tabpInput_long_text.Controls.Add(Me.button_key_j)
        Me.tabpInput_long_text.Controls.Add(Me.button_key_p)
        Me.tabpInput_long_text.Controls.Add(Me.button_key_h)
        Me.tabpInput_long_text.Controls.Add(Me.button_key_aa)
        Me.tabpInput_long_text.Controls.Add(Me.button_key_g)
        Me.tabpInput_long_text.Controls.Add(Me.button_key_a)
        Me.tabpInput_long_text.Controls.Add(Me.button_key_f)
        Me.tabpInput_long_text.Controls.Add(Me.button_key_s)
        Me.tabpInput_long_text.Controls.Add(Me.button_key_d)
        Me.tabpInput_long_text.Location = New System.Drawing.Point(4, 22)
        Me.tabpInput_long_text.Name = "tabpInput_long_text"
        Me.tabpInput_long_text.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpInput_long_text.Size = New System.Drawing.Size(905, 566)
        Me.tabpInput_long_text.TabIndex = 0
        Me.tabpInput_long_text.Text = "tabpInput_long_text"
        Me.tabpInput_long_text.UseVisualStyleBackColor = True
        '
        'btnSpecial_char
        '
        Me.btnSpecial_char.AutoEllipsis = True
        Me.btnSpecial_char.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSpecial_char.Location = New System.Drawing.Point(790, 279)
        Me.btnSpecial_char.Name = "btnSpecial_char"
        Me.btnSpecial_char.Size = New System.Drawing.Size(98, 50)
        Me.btnSpecial_char.TabIndex = 130
        Me.btnSpecial_char.Text = "[?]"
        Me.btnSpecial_char.UseVisualStyleBackColor = True
        '
        'gpbInput_long_text_header
        '
        Me.gpbInput_long_text_header.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbInput_long_text_header.Controls.Add(Me.lblInput_long_text_header)
        Me.gpbInput_long_text_header.Location = New System.Drawing.Point(8, 20)
        Me.gpbInput_long_text_header.Name = "gpbInput_long_text_header"
        Me.gpbInput_long_text_header.Size = New System.Drawing.Size(880, 62)
        Me.gpbInput_long_text_header.TabIndex = 129
        Me.gpbInput_long_text_header.TabStop = False
        '
        'lblInput_long_text_header
        '
        Me.lblInput_long_text_header.AutoSize = True
        Me.lblInput_long_text_header.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold)
        Me.lblInput_long_text_header.Location = New System.Drawing.Point(6, 25)
        Me.lblInput_long_text_header.Name = "lblInput_long_text_header"
        Me.lblInput_long_text_header.Size = New System.Drawing.Size(251, 24)
        Me.lblInput_long_text_header.TabIndex = 0
        Me.lblInput_long_text_header.Text = "lblInput_long_text_header"
        '
        'tabpInput_numeric_only
        '
        Me.tabpInput_numeric_only.Controls.Add(Me.cmdSF190)
        Me.tabpInput_numeric_only.Controls.Add(Me.btnNumeric_only_key_minus)
        Me.tabpInput_numeric_only.Controls.Add(Me.btnNumeric_only_key_dot)
        Me.tabpInput_numeric_only.Controls.Add(Me.gpbNumeric_only_header)
        Me.tabpInput_numeric_only.Controls.Add(Me.txtNumeric_only_text)
        Me.tabpInput_numeric_only.Controls.Add(Me.btnNumeric_only_key_1)
        Me.tabpInput_numeric_only.Controls.Add(Me.btnNumeric_only_key_2)
        Me.tabpInput_numeric_only.Controls.Add(Me.btnNumeric_only_key_3)
        Me.tabpInput_numeric_only.Controls.Add(Me.btnNumeric_only_key_4)
        Me.tabpInput_numeric_only.Controls.Add(Me.btnNumeric_only_key_5)
        Me.tabpInput_numeric_only.Controls.Add(Me.btnNumeric_only_key_6)
        Me.tabpInput_numeric_only.Controls.Add(Me.btnNumeric_only_key_7)
        Me.tabpInput_numeric_only.Controls.Add(Me.btnNumeric_only_key_8)
        Me.tabpInput_numeric_only.Controls.Add(Me.btnNumeric_only_key_9)
        Me.tabpInput_numeric_only.Controls.Add(Me.btnNumeric_only_key_0)
        Me.tabpInput_numeric_only.Controls.Add(Me.btnNumeric_only_delete)
        Me.tabpInput_numeric_only.Controls.Add(Me.btnNumeric_only_cancel)
        Me.tabpInput_numeric_only.Controls.Add(Me.btnNumeric_only_save)
        Me.tabpInput_numeric_only.Location = New System.Drawing.Point(4, 22)
        Me.tabpInput_numeric_only.Name = "tabpInput_numeric_only"
        Me.tabpInput_numeric_only.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpInput_numeric_only.Size = New System.Drawing.Size(905, 566)
        Me.tabpInput_numeric_only.TabIndex = 1
        Me.tabpInput_numeric_only.Text = "tabpInput_numeric_only"
        Me.tabpInput_numeric_only.UseVisualStyleBackColor = True
        '
        'cmdSF190
        '
        Me.cmdSF190.AutoEllipsis = True
        Me.cmdSF190.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSF190.Location = New System.Drawing.Point(407, 118)
        Me.cmdSF190.Name = "cmdSF190"
        Me.cmdSF190.Size = New System.Drawing.Size(95, 75)
        Me.cmdSF190.TabIndex = 140
        Me.cmdSF190.Text = "Avsluta utan korrigering"
        Me.cmdSF190.UseVisualStyleBackColor = True
        Me.cmdSF190.Visible = False
        '
        'btnNumeric_only_key_minus
        '
        Me.btnNumeric_only_key_minus.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNumeric_only_key_minus.Location = New System.Drawing.Point(13, 341)
        Me.btnNumeric_only_key_minus.Name = "btnNumeric_only_key_minus"
        Me.btnNumeric_only_key_minus.Size = New System.Drawing.Size(60, 60)
        Me.btnNumeric_only_key_minus.TabIndex = 139
        Me.btnNumeric_only_key_minus.Text = "-"
        Me.btnNumeric_only_key_minus.UseVisualStyleBackColor = True
        '
        'btnNumeric_only_key_dot
        '
        Me.btnNumeric_only_key_dot.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNumeric_only_key_dot.Location = New System.Drawing.Point(170, 341)
        Me.btnNumeric_only_key_dot.Name = "btnNumeric_only_key_dot"
        Me.btnNumeric_only_key_dot.Size = New System.Drawing.Size(60, 60)
        Me.btnNumeric_only_key_dot.TabIndex = 138
        Me.btnNumeric_only_key_dot.Text = "."
        Me.btnNumeric_only_key_dot.UseVisualStyleBackColor = True
        '
        'gpbNumeric_only_header
        '
        Me.gpbNumeric_only_header.Controls.Add(Me.lbltabpInput_Numeric_only_header)
        Me.gpbNumeric_only_header.Location = New System.Drawing.Point(8, 6)
        Me.gpbNumeric_only_header.Name = "gpbNumeric_only_header"
        Me.gpbNumeric_only_header.Size = New System.Drawing.Size(493, 47)
        Me.gpbNumeric_only_header.TabIndex = 137
        Me.gpbNumeric_only_header.TabStop = False
        '
        'lbltabpInput_Numeric_only_header
        '
        Me.lbltabpInput_Numeric_only_header.AutoSize = True
        Me.lbltabpInput_Numeric_only_header.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold)
        Me.lbltabpInput_Numeric_only_header.Location = New System.Drawing.Point(18, 16)
        Me.lbltabpInput_Numeric_only_header.Name = "lbltabpInput_Numeric_only_header"
        Me.lbltabpInput_Numeric_only_header.Size = New System.Drawing.Size(335, 24)
        Me.lbltabpInput_Numeric_only_header.TabIndex = 0
        Me.lbltabpInput_Numeric_only_header.Text = "lbltabpInput_Numeric_only_header"
        '
        'txtNumeric_only_text
        '
        Me.txtNumeric_only_text.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!, System.Drawing.FontStyle.Bold)
        Me.txtNumeric_only_text.Location = New System.Drawing.Point(8, 64)
        Me.txtNumeric_only_text.Name = "txtNumeric_only_text"
        Me.txtNumeric_only_text.Size = New System.Drawing.Size(494, 38)
        Me.txtNumeric_only_text.TabIndex = 136
        Me.txtNumeric_only_text.Text = "txtNumeric_only_text"
        '
        'btnNumeric_only_key_1
        '
        Me.btnNumeric_only_key_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNumeric_only_key_1.Location = New System.Drawing.Point(13, 118)
        Me.btnNumeric_only_key_1.Name = "btnNumeric_only_key_1"
        Me.btnNumeric_only_key_1.Size = New System.Drawing.Size(60, 60)
        Me.btnNumeric_only_key_1.TabIndex = 126
        Me.btnNumeric_only_key_1.Text = "1"
        Me.btnNumeric_only_key_1.UseVisualStyleBackColor = True
        '
        'btnNumeric_only_key_2
        '
        Me.btnNumeric_only_key_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNumeric_only_key_2.Location = New System.Drawing.Point(92, 118)
        Me.btnNumeric_only_key_2.Name = "btnNumeric_only_key_2"
        Me.btnNumeric_only_key_2.Size = New System.Drawing.Size(60, 60)
        Me.btnNumeric_only_key_2.TabIndex = 127
        Me.btnNumeric_only_key_2.Text = "2"
        Me.btnNumeric_only_key_2.UseVisualStyleBackColor = True
        '
        'btnNumeric_only_key_3
        '
        Me.btnNumeric_only_key_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNumeric_only_key_3.Location = New System.Drawing.Point(170, 118)
        Me.btnNumeric_only_key_3.Name = "btnNumeric_only_key_3"
        Me.btnNumeric_only_key_3.Size = New System.Drawing.Size(60, 60)
        Me.btnNumeric_only_key_3.TabIndex = 128
        Me.btnNumeric_only_key_3.Text = "3"
        Me.btnNumeric_only_key_3.UseVisualStyleBackColor = True
        '
        'btnNumeric_only_key_4
        '
        Me.btnNumeric_only_key_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNumeric_only_key_4.Location = New System.Drawing.Point(13, 186)
        Me.btnNumeric_only_key_4.Name = "btnNumeric_only_key_4"
        Me.btnNumeric_only_key_4.Size = New System.Drawing.Size(60, 60)
        Me.btnNumeric_only_key_4.TabIndex = 129
        Me.btnNumeric_only_key_4.Text = "4"
        Me.btnNumeric_only_key_4.UseVisualStyleBackColor = True
        '
        'btnNumeric_only_key_5
        '
        Me.btnNumeric_only_key_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNumeric_only_key_5.Location = New System.Drawing.Point(92, 186)
        Me.btnNumeric_only_key_5.Name = "btnNumeric_only_key_5"
        Me.btnNumeric_only_key_5.Size = New System.Drawing.Size(60, 60)
        Me.btnNumeric_only_key_5.TabIndex = 130
        Me.btnNumeric_only_key_5.Text = "5"
        Me.btnNumeric_only_key_5.UseVisualStyleBackColor = True
        '
        'btnNumeric_only_key_6
        '
        Me.btnNumeric_only_key_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNumeric_only_key_6.Location = New System.Drawing.Point(170, 186)
        Me.btnNumeric_only_key_6.Name = "btnNumeric_only_key_6"
        Me.btnNumeric_only_key_6.Size = New System.Drawing.Size(60, 60)
        Me.btnNumeric_only_key_6.TabIndex = 131
        Me.btnNumeric_only_key_6.Text = "6"
        Me.btnNumeric_only_key_6.UseVisualStyleBackColor = True
        '
        'btnNumeric_only_key_7
        '
        Me.btnNumeric_only_key_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNumeric_only_key_7.Location = New System.Drawing.Point(13, 258)
        Me.btnNumeric_only_key_7.Name = "btnNumeric_only_key_7"
        Me.btnNumeric_only_key_7.Size = New System.Drawing.Size(60, 60)
        Me.btnNumeric_only_key_7.TabIndex = 132
        Me.btnNumeric_only_key_7.Text = "7"
        Me.btnNumeric_only_key_7.UseVisualStyleBackColor = True
        '
        'btnNumeric_only_key_8
        '
        Me.btnNumeric_only_key_8.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNumeric_only_key_8.Location = New System.Drawing.Point(92, 258)
        Me.btnNumeric_only_key_8.Name = "btnNumeric_only_key_8"
        Me.btnNumeric_only_key_8.Size = New System.Drawing.Size(60, 60)
        Me.btnNumeric_only_key_8.TabIndex = 133
        Me.btnNumeric_only_key_8.Text = "8"
        Me.btnNumeric_only_key_8.UseVisualStyleBackColor = True
        '
        'btnNumeric_only_key_9
        '
        Me.btnNumeric_only_key_9.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNumeric_only_key_9.Location = New System.Drawing.Point(170, 258)
        Me.btnNumeric_only_key_9.Name = "btnNumeric_only_key_9"
        Me.btnNumeric_only_key_9.Size = New System.Drawing.Size(60, 60)
        Me.btnNumeric_only_key_9.TabIndex = 134
        Me.btnNumeric_only_key_9.Text = "9"
        Me.btnNumeric_only_key_9.UseVisualStyleBackColor = True
        '
        'btnNumeric_only_key_0
        '
        Me.btnNumeric_only_key_0.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNumeric_only_key_0.Location = New System.Drawing.Point(92, 341)
        Me.btnNumeric_only_key_0.Name = "btnNumeric_only_key_0"
        Me.btnNumeric_only_key_0.Size = New System.Drawing.Size(60, 60)
        Me.btnNumeric_only_key_0.TabIndex = 135
        Me.btnNumeric_only_key_0.Text = "0"
        Me.btnNumeric_only_key_0.UseVisualStyleBackColor = True
        '
        'btnNumeric_only_delete
        '
        Me.btnNumeric_only_delete.AutoEllipsis = True
        Me.btnNumeric_only_delete.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNumeric_only_delete.Location = New System.Drawing.Point(261, 118)
        Me.btnNumeric_only_delete.Name = "btnNumeric_only_delete"
        Me.btnNumeric_only_delete.Size = New System.Drawing.Size(140, 75)
        Me.btnNumeric_only_delete.TabIndex = 125
        Me.btnNumeric_only_delete.Text = "Radera"
        Me.btnNumeric_only_delete.UseVisualStyleBackColor = True
        '
        'btnNumeric_only_cancel
        '
        Me.btnNumeric_only_cancel.AllowDrop = True
        Me.btnNumeric_only_cancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNumeric_only_cancel.Location = New System.Drawing.Point(261, 220)
        Me.btnNumeric_only_cancel.Name = "btnNumeric_only_cancel"
        Me.btnNumeric_only_cancel.Size = New System.Drawing.Size(140, 75)
        Me.btnNumeric_only_cancel.TabIndex = 124
        Me.btnNumeric_only_cancel.Text = "Avbryt"
        Me.btnNumeric_only_cancel.UseVisualStyleBackColor = True
        '
        'btnNumeric_only_save
        '
        Me.btnNumeric_only_save.AllowDrop = True
        Me.btnNumeric_only_save.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNumeric_only_save.Location = New System.Drawing.Point(261, 326)
        Me.btnNumeric_only_save.Name = "btnNumeric_only_save"
        Me.btnNumeric_only_save.Size = New System.Drawing.Size(140, 75)
        Me.btnNumeric_only_save.TabIndex = 123
        Me.btnNumeric_only_save.Text = "Spara"
        Me.btnNumeric_only_save.UseVisualStyleBackColor = True
        '
        'tabpInput_single_drop_down
        '
        Me.tabpInput_single_drop_down.Controls.Add(Me.btnInput_single_drop_down_cancel)
        Me.tabpInput_single_drop_down.Controls.Add(Me.btnInput_single_drop_down_save)
        Me.tabpInput_single_drop_down.Controls.Add(Me.cboInput_single_drop_down_result)
        Me.tabpInput_single_drop_down.Controls.Add(Me.GroupBox1)
        Me.tabpInput_single_drop_down.Location = New System.Drawing.Point(4, 22)
        Me.tabpInput_single_drop_down.Name = "tabpInput_single_drop_down"
        Me.tabpInput_single_drop_down.Size = New System.Drawing.Size(905, 566)
        Me.tabpInput_single_drop_down.TabIndex = 2
        Me.tabpInput_single_drop_down.Text = "tabpInput_single_drop_down"
        Me.tabpInput_single_drop_down.UseVisualStyleBackColor = True
        '
        'btnInput_single_drop_down_cancel
        '
        Me.btnInput_single_drop_down_cancel.AllowDrop = True
        Me.btnInput_single_drop_down_cancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnInput_single_drop_down_cancel.Location = New System.Drawing.Point(8, 265)
        Me.btnInput_single_drop_down_cancel.Name = "btnInput_single_drop_down_cancel"
        Me.btnInput_single_drop_down_cancel.Size = New System.Drawing.Size(140, 75)
        Me.btnInput_single_drop_down_cancel.TabIndex = 141
        Me.btnInput_single_drop_down_cancel.Text = "Avbryt"
        Me.btnInput_single_drop_down_cancel.UseVisualStyleBackColor = True
        '
        'btnInput_single_drop_down_save
        '
        Me.btnInput_single_drop_down_save.AllowDrop = True
        Me.btnInput_single_drop_down_save.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnInput_single_drop_down_save.Location = New System.Drawing.Point(364, 265)
        Me.btnInput_single_drop_down_save.Name = "btnInput_single_drop_down_save"
        Me.btnInput_single_drop_down_save.Size = New System.Drawing.Size(140, 75)
        Me.btnInput_single_drop_down_save.TabIndex = 140
        Me.btnInput_single_drop_down_save.Text = "Spara"
        Me.btnInput_single_drop_down_save.UseVisualStyleBackColor = True
        '
        'cboInput_single_drop_down_result
        '
        Me.cboInput_single_drop_down_result.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold)
        Me.cboInput_single_drop_down_result.FormattingEnabled = True
        Me.cboInput_single_drop_down_result.Location = New System.Drawing.Point(8, 83)
        Me.cboInput_single_drop_down_result.Name = "cboInput_single_drop_down_result"
        Me.cboInput_single_drop_down_result.Size = New System.Drawing.Size(493, 32)
        Me.cboInput_single_drop_down_result.TabIndex = 139
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.lblInput_single_drop_down_header)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 6)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(493, 47)
        Me.GroupBox1.TabIndex = 138
        Me.GroupBox1.TabStop = False
        '
        'lblInput_single_drop_down_header
        '
        Me.lblInput_single_drop_down_header.AutoSize = True
        Me.lblInput_single_drop_down_header.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold)
        Me.lblInput_single_drop_down_header.Location = New System.Drawing.Point(18, 16)
        Me.lblInput_single_drop_down_header.Name = "lblInput_single_drop_down_header"
        Me.lblInput_single_drop_down_header.Size = New System.Drawing.Size(338, 24)
        Me.lblInput_single_drop_down_header.TabIndex = 0
        Me.lblInput_single_drop_down_header.Text = "lblInput_single_drop_down_header"
        '
        'tabpInput_search
        '
        Me.tabpInput_search.Controls.Add(Me.btnKeyboard_search_key_1)
        Me.tabpInput_search.Controls.Add(Me.btnKeyboard_search_manually)
        Me.tabpInput_search.Controls.Add(Me.txtKeyboard_search_text)
        Me.tabpInput_search.Controls.Add(Me.dgvSearch_results)
        Me.tabpInput_search.Controls.Add(Me.btnKeyboard_search_key_d)
        Me.tabpInput_search.Controls.Add(Me.GroupBox2)
        Me.tabpInput_search.Controls.Add(Me.btnKeyboard_search_key_s)
        Me.tabpInput_search.Controls.Add(Me.btnKeyboard_search_key_q)
        Me.tabpInput_search.Controls.Add(Me.btnKeyboard_search_all)
        Me.tabpInput_search.Controls.Add(Me.btnKeyboard_search_key_b)
        Me.tabpInput_search.Controls.Add(Me.btnKeyboard_search_key_f)
        Me.tabpInput_search.Controls.Add(Me.btnKeyboard_search_key_n)
        Me.tabpInput_search.Controls.Add(Me.btnKeyboard_search_key_a)
        Me.tabpInput_search.Controls.Add(Me.btnKeyboard_search_key_w)
        Me.tabpInput_search.Controls.Add(Me.btnKeyboard_search_key_delete)
        Me.tabpInput_search.Controls.Add(Me.btnKeyboard_search_key_plus)
        Me.tabpInput_search.Controls.Add(Me.btnKeyboard_search_key_g)
        Me.tabpInput_search.Controls.Add(Me.btnKeyboard_search_key_v)
        Me.tabpInput_search.Controls.Add(Me.btnKeyboard_search_key_2)
        Me.tabpInput_search.Controls.Add(Me.btnKeyboard_search_key_m)
        Me.tabpInput_search.Controls.Add(Me.btnKeyboard_search_key_aa)
        Me.tabpInput_search.Controls.Add(Me.btnKeyboard_search_key_e)
        Me.tabpInput_search.Controls.Add(Me.btnKeyboard_search_cancel)
        Me.tabpInput_search.Controls.Add(Me.btnKeyboard_search_key_0)
        Me.tabpInput_search.Controls.Add(Me.btnKeyboard_search_key_h)
        Me.tabpInput_search.Controls.Add(Me.btnKeyboard_search_key_c)
        Me.tabpInput_search.Controls.Add(Me.btnKeyboard_search_key_3)
        Me.tabpInput_search.Controls.Add(Me.btnKeyboard_search_key_comma)
        Me.tabpInput_search.Controls.Add(Me.btnKeyboard_search_key_p)
        Me.tabpInput_search.Controls.Add(Me.btnKeyboard_search_key_r)
        Me.tabpInput_search.Controls.Add(Me.btnKeyboard_search_save)
        Me.tabpInput_search.Controls.Add(Me.btnKeyboard_search_key_9)
        Me.tabpInput_search.Controls.Add(Me.btnKeyboard_search_key_j)
        Me.tabpInput_search.Controls.Add(Me.btnKeyboard_search_key_x)
        Me.tabpInput_search.Controls.Add(Me.btnKeyboard_search_key_4)
        Me.tabpInput_search.Controls.Add(Me.btnKeyboard_search_key_dot)
        Me.tabpInput_search.Controls.Add(Me.btnKeyboard_search_key_o)
        Me.tabpInput_search.Controls.Add(Me.btnKeyboard_search_key_t)
        Me.tabpInput_search.Controls.Add(Me.btnKeyboard_search_key_dash)
        Me.tabpInput_search.Controls.Add(Me.btnKeyboard_search_key_8)
        Me.tabpInput_search.Controls.Add(Me.btnKeyboard_search_key_k)
        Me.tabpInput_search.Controls.Add(Me.btnKeyboard_search_key_z)
        Me.tabpInput_search.Controls.Add(Me.btnKeyboard_search_key_5)
        Me.tabpInput_search.Controls.Add(Me.btnKeyboard_search_key_space)
        Me.tabpInput_search.Controls.Add(Me.btnKeyboard_search_key_i)
        Me.tabpInput_search.Controls.Add(Me.btnKeyboard_search_key_y)
        Me.tabpInput_search.Controls.Add(Me.btnKeyboard_search_key_shift)
        Me.tabpInput_search.Controls.Add(Me.btnKeyboard_search_key_7)
        Me.tabpInput_search.Controls.Add(Me.btnKeyboard_search_key_l)
        Me.tabpInput_search.Controls.Add(Me.btnKeyboard_search_key_oe)
        Me.tabpInput_search.Controls.Add(Me.btnKeyboard_search_key_6)
        Me.tabpInput_search.Controls.Add(Me.btnKeyboard_search_key_ae)
        Me.tabpInput_search.Controls.Add(Me.btnKeyboard_search_key_u)
        Me.tabpInput_search.Location = New System.Drawing.Point(4, 22)
        Me.tabpInput_search.Name = "tabpInput_search"
        Me.tabpInput_search.Size = New System.Drawing.Size(905, 566)
        Me.tabpInput_search.TabIndex = 3
        Me.tabpInput_search.Text = "tabpInput_search"
        Me.tabpInput_search.UseVisualStyleBackColor = True
        '
        'btnKeyboard_search_key_1
        '
        Me.btnKeyboard_search_key_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnKeyboard_search_key_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnKeyboard_search_key_1.Location = New System.Drawing.Point(18, 290)
        Me.btnKeyboard_search_key_1.Name = "btnKeyboard_search_key_1"
        Me.btnKeyboard_search_key_1.Size = New System.Drawing.Size(50, 50)
        Me.btnKeyboard_search_key_1.TabIndex = 126
        Me.btnKeyboard_search_key_1.Text = "1"
        Me.btnKeyboard_search_key_1.UseVisualStyleBackColor = True
        '
        'btnKeyboard_search_manually
        '
        Me.btnKeyboard_search_manually.AllowDrop = True
        Me.btnKeyboard_search_manually.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnKeyboard_search_manually.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnKeyboard_search_manually.Location = New System.Drawing.Point(564, 244)
        Me.btnKeyboard_search_manually.Name = "btnKeyboard_search_manually"
        Me.btnKeyboard_search_manually.Size = New System.Drawing.Size(120, 39)
        Me.btnKeyboard_search_manually.TabIndex = 177
        Me.btnKeyboard_search_manually.Text = "Sök"
        Me.btnKeyboard_search_manually.UseVisualStyleBackColor = True
        Me.btnKeyboard_search_manually.Visible = False
        '
        'txtKeyboard_search_text
        '
        Me.txtKeyboard_search_text.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtKeyboard_search_text.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold)
        Me.txtKeyboard_search_text.Location = New System.Drawing.Point(306, 254)
        Me.txtKeyboard_search_text.Name = "txtKeyboard_search_text"
        Me.txtKeyboard_search_text.Size = New System.Drawing.Size(252, 29)
        Me.txtKeyboard_search_text.TabIndex = 1
        '
        'dgvSearch_results
        '
        Me.dgvSearch_results.AllowUserToAddRows = False
        Me.dgvSearch_results.AllowUserToDeleteRows = False
        Me.dgvSearch_results.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgvSearch_results.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.dgvSearch_results.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.DisplayedCells
        Me.dgvSearch_results.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvSearch_results.ColumnHeadersVisible = False
        Me.dgvSearch_results.Location = New System.Drawing.Point(18, 61)
        Me.dgvSearch_results.MultiSelect = False
        Me.dgvSearch_results.Name = "dgvSearch_results"
        Me.dgvSearch_results.ReadOnly = True
        Me.dgvSearch_results.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvSearch_results.Size = New System.Drawing.Size(856, 174)
        Me.dgvSearch_results.TabIndex = 176
        '
        'btnKeyboard_search_key_d
        '
        Me.btnKeyboard_search_key_d.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnKeyboard_search_key_d.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnKeyboard_search_key_d.Location = New System.Drawing.Point(186, 402)
        Me.btnKeyboard_search_key_d.Name = "btnKeyboard_search_key_d"
        Me.btnKeyboard_search_key_d.Size = New System.Drawing.Size(50, 50)
        Me.btnKeyboard_search_key_d.TabIndex = 150
        Me.btnKeyboard_search_key_d.Text = "D"
        Me.btnKeyboard_search_key_d.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.Controls.Add(Me.lblKeyboard_search_header)
        Me.GroupBox2.Location = New System.Drawing.Point(18, 0)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(856, 52)
        Me.GroupBox2.TabIndex = 175
        Me.GroupBox2.TabStop = False
        '
        'lblKeyboard_search_header
        '
        Me.lblKeyboard_search_header.AutoSize = True
        Me.lblKeyboard_search_header.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold)
        Me.lblKeyboard_search_header.Location = New System.Drawing.Point(6, 16)
        Me.lblKeyboard_search_header.Name = "lblKeyboard_search_header"
        Me.lblKeyboard_search_header.Size = New System.Drawing.Size(272, 24)
        Me.lblKeyboard_search_header.TabIndex = 0
        Me.lblKeyboard_search_header.Text = "lblKeyboard_search_header"
        '
        'btnKeyboard_search_key_s
        '
        Me.btnKeyboard_search_key_s.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnKeyboard_search_key_s.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnKeyboard_search_key_s.Location = New System.Drawing.Point(130, 402)
        Me.btnKeyboard_search_key_s.Name = "btnKeyboard_search_key_s"
        Me.btnKeyboard_search_key_s.Size = New System.Drawing.Size(50, 50)
        Me.btnKeyboard_search_key_s.TabIndex = 149
        Me.btnKeyboard_search_key_s.Text = "S"
        Me.btnKeyboard_search_key_s.UseVisualStyleBackColor = True
        '
        'btnKeyboard_search_key_q
        '
        Me.btnKeyboard_search_key_q.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnKeyboard_search_key_q.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnKeyboard_search_key_q.Location = New System.Drawing.Point(50, 346)
        Me.btnKeyboard_search_key_q.Name = "btnKeyboard_search_key_q"
        Me.btnKeyboard_search_key_q.Size = New System.Drawing.Size(50, 50)
        Me.btnKeyboard_search_key_q.TabIndex = 137
        Me.btnKeyboard_search_key_q.Text = "Q"
        Me.btnKeyboard_search_key_q.UseVisualStyleBackColor = True
        '
        'btnKeyboard_search_all
        '
        Me.btnKeyboard_search_all.AllowDrop = True
        Me.btnKeyboard_search_all.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnKeyboard_search_all.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnKeyboard_search_all.Location = New System.Drawing.Point(747, 244)
        Me.btnKeyboard_search_all.Name = "btnKeyboard_search_all"
        Me.btnKeyboard_search_all.Size = New System.Drawing.Size(130, 39)
        Me.btnKeyboard_search_all.TabIndex = 174
        Me.btnKeyboard_search_all.Text = "Visa alla"
        Me.btnKeyboard_search_all.UseVisualStyleBackColor = True
        '
        'btnKeyboard_search_key_b
        '
        Me.btnKeyboard_search_key_b.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnKeyboard_search_key_b.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnKeyboard_search_key_b.Location = New System.Drawing.Point(330, 458)
        Me.btnKeyboard_search_key_b.Name = "btnKeyboard_search_key_b"
        Me.btnKeyboard_search_key_b.Size = New System.Drawing.Size(50, 50)
        Me.btnKeyboard_search_key_b.TabIndex = 162
        Me.btnKeyboard_search_key_b.Text = "B"
        Me.btnKeyboard_search_key_b.UseVisualStyleBackColor = True
        '
        'btnKeyboard_search_key_f
        '
        Me.btnKeyboard_search_key_f.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnKeyboard_search_key_f.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnKeyboard_search_key_f.Location = New System.Drawing.Point(242, 402)
        Me.btnKeyboard_search_key_f.Name = "btnKeyboard_search_key_f"
        Me.btnKeyboard_search_key_f.Size = New System.Drawing.Size(50, 50)
        Me.btnKeyboard_search_key_f.TabIndex = 151
        Me.btnKeyboard_search_key_f.Text = "F"
        Me.btnKeyboard_search_key_f.UseVisualStyleBackColor = True
        '
        'btnKeyboard_search_key_n
        '
        Me.btnKeyboard_search_key_n.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnKeyboard_search_key_n.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnKeyboard_search_key_n.Location = New System.Drawing.Point(386, 458)
        Me.btnKeyboard_search_key_n.Name = "btnKeyboard_search_key_n"
        Me.btnKeyboard_search_key_n.Size = New System.Drawing.Size(50, 50)
        Me.btnKeyboard_search_key_n.TabIndex = 163
        Me.btnKeyboard_search_key_n.Text = "N"
        Me.btnKeyboard_search_key_n.UseVisualStyleBackColor = True
        '
        'btnKeyboard_search_key_a
        '
        Me.btnKeyboard_search_key_a.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnKeyboard_search_key_a.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnKeyboard_search_key_a.Location = New System.Drawing.Point(74, 402)
        Me.btnKeyboard_search_key_a.Name = "btnKeyboard_search_key_a"
        Me.btnKeyboard_search_key_a.Size = New System.Drawing.Size(50, 50)
        Me.btnKeyboard_search_key_a.TabIndex = 148
        Me.btnKeyboard_search_key_a.Text = "A"
        Me.btnKeyboard_search_key_a.UseVisualStyleBackColor = True
        '
        'btnKeyboard_search_key_w
        '
        Me.btnKeyboard_search_key_w.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnKeyboard_search_key_w.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnKeyboard_search_key_w.Location = New System.Drawing.Point(106, 346)
        Me.btnKeyboard_search_key_w.Name = "btnKeyboard_search_key_w"
        Me.btnKeyboard_search_key_w.Size = New System.Drawing.Size(50, 50)
        Me.btnKeyboard_search_key_w.TabIndex = 138
        Me.btnKeyboard_search_key_w.Text = "W"
        Me.btnKeyboard_search_key_w.UseVisualStyleBackColor = True
        '
        'btnKeyboard_search_key_delete
        '
        Me.btnKeyboard_search_key_delete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnKeyboard_search_key_delete.AutoEllipsis = True
        Me.btnKeyboard_search_key_delete.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnKeyboard_search_key_delete.Location = New System.Drawing.Point(634, 290)
        Me.btnKeyboard_search_key_delete.Name = "btnKeyboard_search_key_delete"
        Me.btnKeyboard_search_key_delete.Size = New System.Drawing.Size(107, 50)
        Me.btnKeyboard_search_key_delete.TabIndex = 173
        Me.btnKeyboard_search_key_delete.Text = "Radera"
        Me.btnKeyboard_search_key_delete.UseVisualStyleBackColor = True
        '
        'btnKeyboard_search_key_plus
        '
        Me.btnKeyboard_search_key_plus.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnKeyboard_search_key_plus.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnKeyboard_search_key_plus.Location = New System.Drawing.Point(578, 290)
        Me.btnKeyboard_search_key_plus.Name = "btnKeyboard_search_key_plus"
        Me.btnKeyboard_search_key_plus.Size = New System.Drawing.Size(50, 50)
        Me.btnKeyboard_search_key_plus.TabIndex = 136
        Me.btnKeyboard_search_key_plus.Text = "+"
        Me.btnKeyboard_search_key_plus.UseVisualStyleBackColor = True
        '
        'btnKeyboard_search_key_g
        '
        Me.btnKeyboard_search_key_g.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnKeyboard_search_key_g.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnKeyboard_search_key_g.Location = New System.Drawing.Point(298, 402)
        Me.btnKeyboard_search_key_g.Name = "btnKeyboard_search_key_g"
        Me.btnKeyboard_search_key_g.Size = New System.Drawing.Size(50, 50)
        Me.btnKeyboard_search_key_g.TabIndex = 152
        Me.btnKeyboard_search_key_g.Text = "G"
        Me.btnKeyboard_search_key_g.UseVisualStyleBackColor = True
        '
        'btnKeyboard_search_key_v
        '
        Me.btnKeyboard_search_key_v.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnKeyboard_search_key_v.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnKeyboard_search_key_v.Location = New System.Drawing.Point(274, 458)
        Me.btnKeyboard_search_key_v.Name = "btnKeyboard_search_key_v"
        Me.btnKeyboard_search_key_v.Size = New System.Drawing.Size(50, 50)
        Me.btnKeyboard_search_key_v.TabIndex = 161
        Me.btnKeyboard_search_key_v.Text = "V"
        Me.btnKeyboard_search_key_v.UseVisualStyleBackColor = True
        '
        'btnKeyboard_search_key_2
        '
        Me.btnKeyboard_search_key_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnKeyboard_search_key_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnKeyboard_search_key_2.Location = New System.Drawing.Point(74, 290)
        Me.btnKeyboard_search_key_2.Name = "btnKeyboard_search_key_2"
        Me.btnKeyboard_search_key_2.Size = New System.Drawing.Size(50, 50)
        Me.btnKeyboard_search_key_2.TabIndex = 127
        Me.btnKeyboard_search_key_2.Text = "2"
        Me.btnKeyboard_search_key_2.UseVisualStyleBackColor = True
        '
        'btnKeyboard_search_key_m
        '
        Me.btnKeyboard_search_key_m.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnKeyboard_search_key_m.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnKeyboard_search_key_m.Location = New System.Drawing.Point(442, 458)
        Me.btnKeyboard_search_key_m.Name = "btnKeyboard_search_key_m"
        Me.btnKeyboard_search_key_m.Size = New System.Drawing.Size(50, 50)
        Me.btnKeyboard_search_key_m.TabIndex = 164
        Me.btnKeyboard_search_key_m.Text = "M"
        Me.btnKeyboard_search_key_m.UseVisualStyleBackColor = True
        '
        'btnKeyboard_search_key_aa
        '
        Me.btnKeyboard_search_key_aa.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnKeyboard_search_key_aa.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnKeyboard_search_key_aa.Location = New System.Drawing.Point(610, 346)
        Me.btnKeyboard_search_key_aa.Name = "btnKeyboard_search_key_aa"
        Me.btnKeyboard_search_key_aa.Size = New System.Drawing.Size(50, 50)
        Me.btnKeyboard_search_key_aa.TabIndex = 147
        Me.btnKeyboard_search_key_aa.Text = "Å"
        Me.btnKeyboard_search_key_aa.UseVisualStyleBackColor = True
        '
        'btnKeyboard_search_key_e
        '
        Me.btnKeyboard_search_key_e.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnKeyboard_search_key_e.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnKeyboard_search_key_e.Location = New System.Drawing.Point(162, 346)
        Me.btnKeyboard_search_key_e.Name = "btnKeyboard_search_key_e"
        Me.btnKeyboard_search_key_e.Size = New System.Drawing.Size(50, 50)
        Me.btnKeyboard_search_key_e.TabIndex = 139
        Me.btnKeyboard_search_key_e.Text = "E"
        Me.btnKeyboard_search_key_e.UseVisualStyleBackColor = True
        '
        'btnKeyboard_search_cancel
        '
        Me.btnKeyboard_search_cancel.AllowDrop = True
        Me.btnKeyboard_search_cancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnKeyboard_search_cancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnKeyboard_search_cancel.Location = New System.Drawing.Point(747, 368)
        Me.btnKeyboard_search_cancel.Name = "btnKeyboard_search_cancel"
        Me.btnKeyboard_search_cancel.Size = New System.Drawing.Size(130, 64)
        Me.btnKeyboard_search_cancel.TabIndex = 172
        Me.btnKeyboard_search_cancel.Text = "Avbryt"
        Me.btnKeyboard_search_cancel.UseVisualStyleBackColor = True
        '
        'btnKeyboard_search_key_0
        '
        Me.btnKeyboard_search_key_0.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnKeyboard_search_key_0.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnKeyboard_search_key_0.Location = New System.Drawing.Point(522, 290)
        Me.btnKeyboard_search_key_0.Name = "btnKeyboard_search_key_0"
        Me.btnKeyboard_search_key_0.Size = New System.Drawing.Size(50, 50)
        Me.btnKeyboard_search_key_0.TabIndex = 135
        Me.btnKeyboard_search_key_0.Text = "0"
        Me.btnKeyboard_search_key_0.UseVisualStyleBackColor = True
        '
        'btnKeyboard_search_key_h
        '
        Me.btnKeyboard_search_key_h.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnKeyboard_search_key_h.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnKeyboard_search_key_h.Location = New System.Drawing.Point(354, 402)
        Me.btnKeyboard_search_key_h.Name = "btnKeyboard_search_key_h"
        Me.btnKeyboard_search_key_h.Size = New System.Drawing.Size(50, 50)
        Me.btnKeyboard_search_key_h.TabIndex = 153
        Me.btnKeyboard_search_key_h.Text = "H"
        Me.btnKeyboard_search_key_h.UseVisualStyleBackColor = True
        '
        'btnKeyboard_search_key_c
        '
        Me.btnKeyboard_search_key_c.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnKeyboard_search_key_c.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnKeyboard_search_key_c.Location = New System.Drawing.Point(218, 458)
        Me.btnKeyboard_search_key_c.Name = "btnKeyboard_search_key_c"
        Me.btnKeyboard_search_key_c.Size = New System.Drawing.Size(50, 50)
        Me.btnKeyboard_search_key_c.TabIndex = 160
        Me.btnKeyboard_search_key_c.Text = "C"
        Me.btnKeyboard_search_key_c.UseVisualStyleBackColor = True
        '
        'btnKeyboard_search_key_3
        '
        Me.btnKeyboard_search_key_3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnKeyboard_search_key_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnKeyboard_search_key_3.Location = New System.Drawing.Point(130, 290)
        Me.btnKeyboard_search_key_3.Name = "btnKeyboard_search_key_3"
        Me.btnKeyboard_search_key_3.Size = New System.Drawing.Size(50, 50)
        Me.btnKeyboard_search_key_3.TabIndex = 128
        Me.btnKeyboard_search_key_3.Text = "3"
        Me.btnKeyboard_search_key_3.UseVisualStyleBackColor = True
        '
        'btnKeyboard_search_key_comma
        '
        Me.btnKeyboard_search_key_comma.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnKeyboard_search_key_comma.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnKeyboard_search_key_comma.Location = New System.Drawing.Point(498, 458)
        Me.btnKeyboard_search_key_comma.Name = "btnKeyboard_search_key_comma"
        Me.btnKeyboard_search_key_comma.Size = New System.Drawing.Size(50, 50)
        Me.btnKeyboard_search_key_comma.TabIndex = 165
        Me.btnKeyboard_search_key_comma.Text = ","
        Me.btnKeyboard_search_key_comma.UseVisualStyleBackColor = True
        '
        'btnKeyboard_search_key_p
        '
        Me.btnKeyboard_search_key_p.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnKeyboard_search_key_p.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnKeyboard_search_key_p.Location = New System.Drawing.Point(554, 346)
        Me.btnKeyboard_search_key_p.Name = "btnKeyboard_search_key_p"
        Me.btnKeyboard_search_key_p.Size = New System.Drawing.Size(50, 50)
        Me.btnKeyboard_search_key_p.TabIndex = 146
        Me.btnKeyboard_search_key_p.Text = "P"
        Me.btnKeyboard_search_key_p.UseVisualStyleBackColor = True
        '
        'btnKeyboard_search_key_r
        '
        Me.btnKeyboard_search_key_r.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnKeyboard_search_key_r.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnKeyboard_search_key_r.Location = New System.Drawing.Point(218, 346)
        Me.btnKeyboard_search_key_r.Name = "btnKeyboard_search_key_r"
        Me.btnKeyboard_search_key_r.Size = New System.Drawing.Size(50, 50)
        Me.btnKeyboard_search_key_r.TabIndex = 140
        Me.btnKeyboard_search_key_r.Text = "R"
        Me.btnKeyboard_search_key_r.UseVisualStyleBackColor = True
        '
        'btnKeyboard_search_save
        '
        Me.btnKeyboard_search_save.AllowDrop = True
        Me.btnKeyboard_search_save.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnKeyboard_search_save.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnKeyboard_search_save.Location = New System.Drawing.Point(747, 514)
        Me.btnKeyboard_search_save.Name = "btnKeyboard_search_save"
        Me.btnKeyboard_search_save.Size = New System.Drawing.Size(130, 49)
        Me.btnKeyboard_search_save.TabIndex = 171
        Me.btnKeyboard_search_save.Text = "Välj"
        Me.btnKeyboard_search_save.UseVisualStyleBackColor = True
        '
        'btnKeyboard_search_key_9
        '
        Me.btnKeyboard_search_key_9.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnKeyboard_search_key_9.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnKeyboard_search_key_9.Location = New System.Drawing.Point(466, 290)
        Me.btnKeyboard_search_key_9.Name = "btnKeyboard_search_key_9"
        Me.btnKeyboard_search_key_9.Size = New System.Drawing.Size(50, 50)
        Me.btnKeyboard_search_key_9.TabIndex = 134
        Me.btnKeyboard_search_key_9.Text = "9"
        Me.btnKeyboard_search_key_9.UseVisualStyleBackColor = True
        '
        'btnKeyboard_search_key_j
        '
        Me.btnKeyboard_search_key_j.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnKeyboard_search_key_j.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnKeyboard_search_key_j.Location = New System.Drawing.Point(410, 402)
        Me.btnKeyboard_search_key_j.Name = "btnKeyboard_search_key_j"
        Me.btnKeyboard_search_key_j.Size = New System.Drawing.Size(50, 50)
        Me.btnKeyboard_search_key_j.TabIndex = 154
        Me.btnKeyboard_search_key_j.Text = "J"
        Me.btnKeyboard_search_key_j.UseVisualStyleBackColor = True
        '
        'btnKeyboard_search_key_x
        '
        Me.btnKeyboard_search_key_x.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnKeyboard_search_key_x.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnKeyboard_search_key_x.Location = New System.Drawing.Point(162, 458)
        Me.btnKeyboard_search_key_x.Name = "btnKeyboard_search_key_x"
        Me.btnKeyboard_search_key_x.Size = New System.Drawing.Size(50, 50)
        Me.btnKeyboard_search_key_x.TabIndex = 159
        Me.btnKeyboard_search_key_x.Text = "X"
        Me.btnKeyboard_search_key_x.UseVisualStyleBackColor = True
        '
        'btnKeyboard_search_key_4
        '
        Me.btnKeyboard_search_key_4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnKeyboard_search_key_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnKeyboard_search_key_4.Location = New System.Drawing.Point(186, 290)
        Me.btnKeyboard_search_key_4.Name = "btnKeyboard_search_key_4"
        Me.btnKeyboard_search_key_4.Size = New System.Drawing.Size(50, 50)
        Me.btnKeyboard_search_key_4.TabIndex = 129
        Me.btnKeyboard_search_key_4.Text = "4"
        Me.btnKeyboard_search_key_4.UseVisualStyleBackColor = True
        '
        'btnKeyboard_search_key_dot
        '
        Me.btnKeyboard_search_key_dot.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnKeyboard_search_key_dot.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnKeyboard_search_key_dot.Location = New System.Drawing.Point(554, 458)
        Me.btnKeyboard_search_key_dot.Name = "btnKeyboard_search_key_dot"
        Me.btnKeyboard_search_key_dot.Size = New System.Drawing.Size(50, 50)
        Me.btnKeyboard_search_key_dot.TabIndex = 166
        Me.btnKeyboard_search_key_dot.Text = "."
        Me.btnKeyboard_search_key_dot.UseVisualStyleBackColor = True
        '
        'btnKeyboard_search_key_o
        '
        Me.btnKeyboard_search_key_o.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnKeyboard_search_key_o.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnKeyboard_search_key_o.Location = New System.Drawing.Point(498, 346)
        Me.btnKeyboard_search_key_o.Name = "btnKeyboard_search_key_o"
        Me.btnKeyboard_search_key_o.Size = New System.Drawing.Size(50, 50)
        Me.btnKeyboard_search_key_o.TabIndex = 145
        Me.btnKeyboard_search_key_o.Text = "O"
        Me.btnKeyboard_search_key_o.UseVisualStyleBackColor = True
        '
        'btnKeyboard_search_key_t
        '
        Me.btnKeyboard_search_key_t.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnKeyboard_search_key_t.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnKeyboard_search_key_t.Location = New System.Drawing.Point(274, 346)
        Me.btnKeyboard_search_key_t.Name = "btnKeyboard_search_key_t"
        Me.btnKeyboard_search_key_t.Size = New System.Drawing.Size(50, 50)
        Me.btnKeyboard_search_key_t.TabIndex = 141
        Me.btnKeyboard_search_key_t.Text = "T"
        Me.btnKeyboard_search_key_t.UseVisualStyleBackColor = True
        '
        'btnKeyboard_search_key_dash
        '
        Me.btnKeyboard_search_key_dash.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnKeyboard_search_key_dash.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnKeyboard_search_key_dash.Location = New System.Drawing.Point(610, 458)
        Me.btnKeyboard_search_key_dash.Name = "btnKeyboard_search_key_dash"
        Me.btnKeyboard_search_key_dash.Size = New System.Drawing.Size(50, 50)
        Me.btnKeyboard_search_key_dash.TabIndex = 170
        Me.btnKeyboard_search_key_dash.Text = "-"
        Me.btnKeyboard_search_key_dash.UseVisualStyleBackColor = True
        '
        'btnKeyboard_search_key_8
        '
        Me.btnKeyboard_search_key_8.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnKeyboard_search_key_8.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnKeyboard_search_key_8.Location = New System.Drawing.Point(410, 290)
        Me.btnKeyboard_search_key_8.Name = "btnKeyboard_search_key_8"
        Me.btnKeyboard_search_key_8.Size = New System.Drawing.Size(50, 50)
        Me.btnKeyboard_search_key_8.TabIndex = 133
        Me.btnKeyboard_search_key_8.Text = "8"
        Me.btnKeyboard_search_key_8.UseVisualStyleBackColor = True
        '
        'btnKeyboard_search_key_k
        '
        Me.btnKeyboard_search_key_k.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnKeyboard_search_key_k.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnKeyboard_search_key_k.Location = New System.Drawing.Point(466, 402)
        Me.btnKeyboard_search_key_k.Name = "btnKeyboard_search_key_k"
        Me.btnKeyboard_search_key_k.Size = New System.Drawing.Size(50, 50)
        Me.btnKeyboard_search_key_k.TabIndex = 155
        Me.btnKeyboard_search_key_k.Text = "K"
        Me.btnKeyboard_search_key_k.UseVisualStyleBackColor = True
        '
        'btnKeyboard_search_key_z
        '
        Me.btnKeyboard_search_key_z.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnKeyboard_search_key_z.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnKeyboard_search_key_z.Location = New System.Drawing.Point(106, 458)
        Me.btnKeyboard_search_key_z.Name = "btnKeyboard_search_key_z"
        Me.btnKeyboard_search_key_z.Size = New System.Drawing.Size(50, 50)
        Me.btnKeyboard_search_key_z.TabIndex = 158
        Me.btnKeyboard_search_key_z.Text = "Z"
        Me.btnKeyboard_search_key_z.UseVisualStyleBackColor = True
        '
        'btnKeyboard_search_key_5
        '
        Me.btnKeyboard_search_key_5.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnKeyboard_search_key_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnKeyboard_search_key_5.Location = New System.Drawing.Point(242, 290)
        Me.btnKeyboard_search_key_5.Name = "btnKeyboard_search_key_5"
        Me.btnKeyboard_search_key_5.Size = New System.Drawing.Size(50, 50)
        Me.btnKeyboard_search_key_5.TabIndex = 130
        Me.btnKeyboard_search_key_5.Text = "5"
        Me.btnKeyboard_search_key_5.UseVisualStyleBackColor = True
        '
        'btnKeyboard_search_key_space
        '
        Me.btnKeyboard_search_key_space.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnKeyboard_search_key_space.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnKeyboard_search_key_space.Location = New System.Drawing.Point(130, 514)
        Me.btnKeyboard_search_key_space.Name = "btnKeyboard_search_key_space"
        Me.btnKeyboard_search_key_space.Size = New System.Drawing.Size(442, 50)
        Me.btnKeyboard_search_key_space.TabIndex = 167
        Me.btnKeyboard_search_key_space.Text = " "
        Me.btnKeyboard_search_key_space.UseVisualStyleBackColor = True
        '
        'btnKeyboard_search_key_i
        '
        Me.btnKeyboard_search_key_i.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnKeyboard_search_key_i.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnKeyboard_search_key_i.Location = New System.Drawing.Point(442, 346)
        Me.btnKeyboard_search_key_i.Name = "btnKeyboard_search_key_i"
        Me.btnKeyboard_search_key_i.Size = New System.Drawing.Size(50, 50)
        Me.btnKeyboard_search_key_i.TabIndex = 144
        Me.btnKeyboard_search_key_i.Text = "I"
        Me.btnKeyboard_search_key_i.UseVisualStyleBackColor = True
        '
        'btnKeyboard_search_key_y
        '
        Me.btnKeyboard_search_key_y.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnKeyboard_search_key_y.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnKeyboard_search_key_y.Location = New System.Drawing.Point(330, 346)
        Me.btnKeyboard_search_key_y.Name = "btnKeyboard_search_key_y"
        Me.btnKeyboard_search_key_y.Size = New System.Drawing.Size(50, 50)
        Me.btnKeyboard_search_key_y.TabIndex = 142
        Me.btnKeyboard_search_key_y.Text = "Y"
        Me.btnKeyboard_search_key_y.UseVisualStyleBackColor = True
        '
        'btnKeyboard_search_key_shift
        '
        Me.btnKeyboard_search_key_shift.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnKeyboard_search_key_shift.AutoEllipsis = True
        Me.btnKeyboard_search_key_shift.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnKeyboard_search_key_shift.Location = New System.Drawing.Point(18, 458)
        Me.btnKeyboard_search_key_shift.Name = "btnKeyboard_search_key_shift"
        Me.btnKeyboard_search_key_shift.Size = New System.Drawing.Size(82, 50)
        Me.btnKeyboard_search_key_shift.TabIndex = 169
        Me.btnKeyboard_search_key_shift.Text = "SHIFT"
        Me.btnKeyboard_search_key_shift.UseVisualStyleBackColor = True
        '
        'btnKeyboard_search_key_7
        '
        Me.btnKeyboard_search_key_7.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnKeyboard_search_key_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnKeyboard_search_key_7.Location = New System.Drawing.Point(354, 290)
        Me.btnKeyboard_search_key_7.Name = "btnKeyboard_search_key_7"
        Me.btnKeyboard_search_key_7.Size = New System.Drawing.Size(50, 50)
        Me.btnKeyboard_search_key_7.TabIndex = 132
        Me.btnKeyboard_search_key_7.Text = "7"
        Me.btnKeyboard_search_key_7.UseVisualStyleBackColor = True
        '
        'btnKeyboard_search_key_l
        '
        Me.btnKeyboard_search_key_l.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnKeyboard_search_key_l.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnKeyboard_search_key_l.Location = New System.Drawing.Point(522, 402)
        Me.btnKeyboard_search_key_l.Name = "btnKeyboard_search_key_l"
        Me.btnKeyboard_search_key_l.Size = New System.Drawing.Size(50, 50)
        Me.btnKeyboard_search_key_l.TabIndex = 156
        Me.btnKeyboard_search_key_l.Text = "L"
        Me.btnKeyboard_search_key_l.UseVisualStyleBackColor = True
        '
        'btnKeyboard_search_key_oe
        '
        Me.btnKeyboard_search_key_oe.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnKeyboard_search_key_oe.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnKeyboard_search_key_oe.Location = New System.Drawing.Point(578, 402)
        Me.btnKeyboard_search_key_oe.Name = "btnKeyboard_search_key_oe"
        Me.btnKeyboard_search_key_oe.Size = New System.Drawing.Size(50, 50)
        Me.btnKeyboard_search_key_oe.TabIndex = 157
        Me.btnKeyboard_search_key_oe.Text = "Ö"
        Me.btnKeyboard_search_key_oe.UseVisualStyleBackColor = True
        '
        'btnKeyboard_search_key_6
        '
        Me.btnKeyboard_search_key_6.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnKeyboard_search_key_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnKeyboard_search_key_6.Location = New System.Drawing.Point(298, 290)
        Me.btnKeyboard_search_key_6.Name = "btnKeyboard_search_key_6"
        Me.btnKeyboard_search_key_6.Size = New System.Drawing.Size(50, 50)
        Me.btnKeyboard_search_key_6.TabIndex = 131
        Me.btnKeyboard_search_key_6.Text = "6"
        Me.btnKeyboard_search_key_6.UseVisualStyleBackColor = True
        '
        'btnKeyboard_search_key_ae
        '
        Me.btnKeyboard_search_key_ae.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnKeyboard_search_key_ae.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnKeyboard_search_key_ae.Location = New System.Drawing.Point(634, 402)
        Me.btnKeyboard_search_key_ae.Name = "btnKeyboard_search_key_ae"
        Me.btnKeyboard_search_key_ae.Size = New System.Drawing.Size(50, 50)
        Me.btnKeyboard_search_key_ae.TabIndex = 168
        Me.btnKeyboard_search_key_ae.Text = "Ä"
        Me.btnKeyboard_search_key_ae.UseVisualStyleBackColor = True
        '
        'btnKeyboard_search_key_u
        '
        Me.btnKeyboard_search_key_u.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnKeyboard_search_key_u.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnKeyboard_search_key_u.Location = New System.Drawing.Point(386, 346)
        Me.btnKeyboard_search_key_u.Name = "btnKeyboard_search_key_u"
        Me.btnKeyboard_search_key_u.Size = New System.Drawing.Size(50, 50)
        Me.btnKeyboard_search_key_u.TabIndex = 143
        Me.btnKeyboard_search_key_u.Text = "U"
        Me.btnKeyboard_search_key_u.UseVisualStyleBackColor = True
        '
        'tabpInput_choose_by_grid
        '
        Me.tabpInput_choose_by_grid.Controls.Add(Me.GroupBox3)
        Me.tabpInput_choose_by_grid.Controls.Add(Me.btnKeyboard_choose_by_grid_cancel)
        Me.tabpInput_choose_by_grid.Controls.Add(Me.btnKeyboard_choose_by_grid_choose)
        Me.tabpInput_choose_by_grid.Controls.Add(Me.dgvChoose_by_grid)
        Me.tabpInput_choose_by_grid.Location = New System.Drawing.Point(4, 22)
        Me.tabpInput_choose_by_grid.Name = "tabpInput_choose_by_grid"
        Me.tabpInput_choose_by_grid.Size = New System.Drawing.Size(905, 566)
        Me.tabpInput_choose_by_grid.TabIndex = 4
        Me.tabpInput_choose_by_grid.Text = "tabpInput_choose_by_grid"
        Me.tabpInput_choose_by_grid.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox3.Controls.Add(Me.lblChoose_by_grid_header)
        Me.GroupBox3.Location = New System.Drawing.Point(13, 3)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(893, 52)
        Me.GroupBox3.TabIndex = 176
        Me.GroupBox3.TabStop = False
        '
        'lblChoose_by_grid_header
        '
        Me.lblChoose_by_grid_header.AutoSize = True
        Me.lblChoose_by_grid_header.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold)
        Me.lblChoose_by_grid_header.Location = New System.Drawing.Point(6, 16)
        Me.lblChoose_by_grid_header.Name = "lblChoose_by_grid_header"
        Me.lblChoose_by_grid_header.Size = New System.Drawing.Size(261, 24)
        Me.lblChoose_by_grid_header.TabIndex = 0
        Me.lblChoose_by_grid_header.Text = "lblChoose_by_grid_header"
        '
        'btnKeyboard_choose_by_grid_cancel
        '
        Me.btnKeyboard_choose_by_grid_cancel.AllowDrop = True
        Me.btnKeyboard_choose_by_grid_cancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnKeyboard_choose_by_grid_cancel.Location = New System.Drawing.Point(377, 490)
        Me.btnKeyboard_choose_by_grid_cancel.Name = "btnKeyboard_choose_by_grid_cancel"
        Me.btnKeyboard_choose_by_grid_cancel.Size = New System.Drawing.Size(140, 75)
        Me.btnKeyboard_choose_by_grid_cancel.TabIndex = 173
        Me.btnKeyboard_choose_by_grid_cancel.Text = "Avbryt"
        Me.btnKeyboard_choose_by_grid_cancel.UseVisualStyleBackColor = True
        '
        'btnKeyboard_choose_by_grid_choose
        '
        Me.btnKeyboard_choose_by_grid_choose.AllowDrop = True
        Me.btnKeyboard_choose_by_grid_choose.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnKeyboard_choose_by_grid_choose.Location = New System.Drawing.Point(766, 490)
        Me.btnKeyboard_choose_by_grid_choose.Name = "btnKeyboard_choose_by_grid_choose"
        Me.btnKeyboard_choose_by_grid_choose.Size = New System.Drawing.Size(140, 75)
        Me.btnKeyboard_choose_by_grid_choose.TabIndex = 172
        Me.btnKeyboard_choose_by_grid_choose.Text = "Välj"
        Me.btnKeyboard_choose_by_grid_choose.UseVisualStyleBackColor = True
        '
        'dgvChoose_by_grid
        '
        Me.dgvChoose_by_grid.AllowUserToAddRows = False
        Me.dgvChoose_by_grid.AllowUserToDeleteRows = False
        Me.dgvChoose_by_grid.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.dgvChoose_by_grid.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.dgvChoose_by_grid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvChoose_by_grid.ColumnHeadersVisible = False
        Me.dgvChoose_by_grid.Location = New System.Drawing.Point(10, 72)
        Me.dgvChoose_by_grid.Name = "dgvChoose_by_grid"
        Me.dgvChoose_by_grid.ReadOnly = True
        Me.dgvChoose_by_grid.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dgvChoose_by_grid.RowTemplate.DefaultCellStyle.Padding = New System.Windows.Forms.Padding(4)
        Me.dgvChoose_by_grid.RowTemplate.Height = 43
        Me.dgvChoose_by_grid.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvChoose_by_grid.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvChoose_by_grid.Size = New System.Drawing.Size(896, 412)
        Me.dgvChoose_by_grid.TabIndex = 0
        '
        'tabpInput_choose_multiple_by_grid
        '
        Me.tabpInput_choose_multiple_by_grid.Controls.Add(Me.btnChoose_multiple_by_grid_cancel)
        Me.tabpInput_choose_multiple_by_grid.Controls.Add(Me.btnChoose_multiple_by_grid_ok)
        Me.tabpInput_choose_multiple_by_grid.Controls.Add(Me.dgvChoose_multiple_by_grid)
        Me.tabpInput_choose_multiple_by_grid.Controls.Add(Me.GroupBox4)
        Me.tabpInput_choose_multiple_by_grid.Location = New System.Drawing.Point(4, 22)
        Me.tabpInput_choose_multiple_by_grid.Name = "tabpInput_choose_multiple_by_grid"
        Me.tabpInput_choose_multiple_by_grid.Size = New System.Drawing.Size(905, 566)
        Me.tabpInput_choose_multiple_by_grid.TabIndex = 5
        Me.tabpInput_choose_multiple_by_grid.Text = "tabInput_choose_multiple_by_grid"
        Me.tabpInput_choose_multiple_by_grid.UseVisualStyleBackColor = True
        '
        'btnChoose_multiple_by_grid_cancel
        '
        Me.btnChoose_multiple_by_grid_cancel.AllowDrop = True
        Me.btnChoose_multiple_by_grid_cancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnChoose_multiple_by_grid_cancel.Location = New System.Drawing.Point(377, 490)
        Me.btnChoose_multiple_by_grid_cancel.Name = "btnChoose_multiple_by_grid_cancel"
        Me.btnChoose_multiple_by_grid_cancel.Size = New System.Drawing.Size(140, 75)
        Me.btnChoose_multiple_by_grid_cancel.TabIndex = 180
        Me.btnChoose_multiple_by_grid_cancel.Text = "Avbryt"
        Me.btnChoose_multiple_by_grid_cancel.UseVisualStyleBackColor = True
        '
        'btnChoose_multiple_by_grid_ok
        '
        Me.btnChoose_multiple_by_grid_ok.AllowDrop = True
        Me.btnChoose_multiple_by_grid_ok.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnChoose_multiple_by_grid_ok.Location = New System.Drawing.Point(766, 490)
        Me.btnChoose_multiple_by_grid_ok.Name = "btnChoose_multiple_by_grid_ok"
        Me.btnChoose_multiple_by_grid_ok.Size = New System.Drawing.Size(140, 75)
        Me.btnChoose_multiple_by_grid_ok.TabIndex = 179
        Me.btnChoose_multiple_by_grid_ok.Text = "Välj"
        Me.btnChoose_multiple_by_grid_ok.UseVisualStyleBackColor = True
        '
        'dgvChoose_multiple_by_grid
        '
        Me.dgvChoose_multiple_by_grid.AllowUserToAddRows = False
        Me.dgvChoose_multiple_by_grid.AllowUserToDeleteRows = False
        Me.dgvChoose_multiple_by_grid.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgvChoose_multiple_by_grid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvChoose_multiple_by_grid.ColumnHeadersVisible = False
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.Firebrick
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvChoose_multiple_by_grid.DefaultCellStyle = DataGridViewCellStyle1
        Me.dgvChoose_multiple_by_grid.Location = New System.Drawing.Point(10, 72)
        Me.dgvChoose_multiple_by_grid.Name = "dgvChoose_multiple_by_grid"
        Me.dgvChoose_multiple_by_grid.ReadOnly = True
        Me.dgvChoose_multiple_by_grid.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.AutoSizeToAllHeaders
        Me.dgvChoose_multiple_by_grid.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dgvChoose_multiple_by_grid.RowTemplate.DefaultCellStyle.Padding = New System.Windows.Forms.Padding(4)
        Me.dgvChoose_multiple_by_grid.RowTemplate.Height = 43
        Me.dgvChoose_multiple_by_grid.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvChoose_multiple_by_grid.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvChoose_multiple_by_grid.ShowEditingIcon = False
        Me.dgvChoose_multiple_by_grid.Size = New System.Drawing.Size(893, 412)
        Me.dgvChoose_multiple_by_grid.TabIndex = 178
        '
        'GroupBox4
        '
        Me.GroupBox4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox4.Controls.Add(Me.lblChoose_multiple_by_grid_header)
        Me.GroupBox4.Location = New System.Drawing.Point(13, 3)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(890, 52)
        Me.GroupBox4.TabIndex = 177
        Me.GroupBox4.TabStop = False
        '
        'lblChoose_multiple_by_grid_header
        '
        Me.lblChoose_multiple_by_grid_header.AutoSize = True
        Me.lblChoose_multiple_by_grid_header.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold)
        Me.lblChoose_multiple_by_grid_header.Location = New System.Drawing.Point(6, 16)
        Me.lblChoose_multiple_by_grid_header.Name = "lblChoose_multiple_by_grid_header"
        Me.lblChoose_multiple_by_grid_header.Size = New System.Drawing.Size(345, 24)
        Me.lblChoose_multiple_by_grid_header.TabIndex = 0
        Me.lblChoose_multiple_by_grid_header.Text = "lblChoose_multiple_by_grid_header"
        '
        'tabpPush_over_selection
        '
        Me.tabpPush_over_selection.Controls.Add(Me.btnCancel_selection)
        Me.tabpPush_over_selection.Controls.Add(Me.btnSave_selection)
        Me.tabpPush_over_selection.Controls.Add(Me.TableLayoutPanel1)
        Me.tabpPush_over_selection.Location = New System.Drawing.Point(4, 22)
        Me.tabpPush_over_selection.Name = "tabpPush_over_selection"
        Me.tabpPush_over_selection.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpPush_over_selection.Size = New System.Drawing.Size(905, 566)
        Me.tabpPush_over_selection.TabIndex = 6
        Me.tabpPush_over_selection.Text = "tabpPush_over_selection"
        Me.tabpPush_over_selection.UseVisualStyleBackColor = True
        '
        'btnCancel_selection
        '
        Me.btnCancel_selection.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel_selection.Location = New System.Drawing.Point(565, 526)
        Me.btnCancel_selection.Name = "btnCancel_selection"
        Me.btnCancel_selection.Size = New System.Drawing.Size(110, 34)
        Me.btnCancel_selection.TabIndex = 182
        Me.btnCancel_selection.Text = "Cancel"
        Me.btnCancel_selection.UseVisualStyleBackColor = True
        '
        'btnSave_selection
        '
        Me.btnSave_selection.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSave_selection.Location = New System.Drawing.Point(799, 526)
        Me.btnSave_selection.Name = "btnSave_selection"
        Me.btnSave_selection.Size = New System.Drawing.Size(110, 34)
        Me.btnSave_selection.TabIndex = 181
        Me.btnSave_selection.Text = "Save"
        Me.btnSave_selection.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 3
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 40.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 40.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel2, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.GroupBox5, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.lstSelected_items, 2, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.lstAvailable_items, 0, 1)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 2
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 54.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(906, 499)
        Me.TableLayoutPanel1.TabIndex = 180
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel2.ColumnCount = 1
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.btnPush_selected_items, 0, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.btnPush_back_items, 0, 5)
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(365, 57)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 8
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(175, 439)
        Me.TableLayoutPanel2.TabIndex = 2
        '
        'btnPush_selected_items
        '
        Me.btnPush_selected_items.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPush_selected_items.Location = New System.Drawing.Point(3, 118)
        Me.btnPush_selected_items.Name = "btnPush_selected_items"
        Me.btnPush_selected_items.Size = New System.Drawing.Size(169, 34)
        Me.btnPush_selected_items.TabIndex = 0
        Me.btnPush_selected_items.Text = "--->"
        Me.btnPush_selected_items.UseVisualStyleBackColor = True
        '
        'btnPush_back_items
        '
        Me.btnPush_back_items.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPush_back_items.Location = New System.Drawing.Point(3, 280)
        Me.btnPush_back_items.Name = "btnPush_back_items"
        Me.btnPush_back_items.Size = New System.Drawing.Size(169, 34)
        Me.btnPush_back_items.TabIndex = 1
        Me.btnPush_back_items.Text = "<---"
        Me.btnPush_back_items.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.SetColumnSpan(Me.GroupBox5, 3)
        Me.GroupBox5.Controls.Add(Me.lblPush_over_selection_header)
        Me.GroupBox5.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(900, 48)
        Me.GroupBox5.TabIndex = 178
        Me.GroupBox5.TabStop = False
        '
        'lblPush_over_selection_header
        '
        Me.lblPush_over_selection_header.AutoSize = True
        Me.lblPush_over_selection_header.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold)
        Me.lblPush_over_selection_header.Location = New System.Drawing.Point(6, 16)
        Me.lblPush_over_selection_header.Name = "lblPush_over_selection_header"
        Me.lblPush_over_selection_header.Size = New System.Drawing.Size(303, 24)
        Me.lblPush_over_selection_header.TabIndex = 0
        Me.lblPush_over_selection_header.Text = "lblPush_over_selection_header"
        '
        'lstSelected_items
        '
        Me.lstSelected_items.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lstSelected_items.FormattingEnabled = True
        Me.lstSelected_items.Location = New System.Drawing.Point(546, 57)
        Me.lstSelected_items.Name = "lstSelected_items"
        Me.lstSelected_items.SelectionMode = System.Windows.Forms.SelectionMode.MultiSimple
        Me.lstSelected_items.Size = New System.Drawing.Size(357, 433)
        Me.lstSelected_items.TabIndex = 179
        '
        'lstAvailable_items
        '
        Me.lstAvailable_items.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lstAvailable_items.FormattingEnabled = True
        Me.lstAvailable_items.Location = New System.Drawing.Point(3, 57)
        Me.lstAvailable_items.Name = "lstAvailable_items"
        Me.lstAvailable_items.SelectionMode = System.Windows.Forms.SelectionMode.MultiSimple
        Me.lstAvailable_items.Size = New System.Drawing.Size(356, 433)
        Me.lstAvailable_items.TabIndex = 0
        '
        'picLogga
        '
        Me.picLogga.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.picLogga.BackColor = System.Drawing.Color.Transparent
        Me.picLogga.Image = CType(resources.GetObject("picLogga.Image"), System.Drawing.Image)
        Me.picLogga.InitialImage = CType(resources.GetObject("picLogga.InitialImage"), System.Drawing.Image)
        Me.picLogga.Location = New System.Drawing.Point(745, 0)
        Me.picLogga.Name = "picLogga"
        Me.picLogga.Size = New System.Drawing.Size(181, 35)
        Me.picLogga.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.picLogga.TabIndex = 128
        Me.picLogga.TabStop = False
        '
        'picTop
        '
        Me.picTop.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.picTop.BackColor = System.Drawing.Color.White
        Me.picTop.Image = CType(resources.GetObject("picTop.Image"), System.Drawing.Image)
        Me.picTop.Location = New System.Drawing.Point(0, 0)
        Me.picTop.Name = "picTop"
        Me.picTop.Size = New System.Drawing.Size(913, 35)
        Me.picTop.TabIndex = 127
        Me.picTop.TabStop = False
        '
        'frmKeyboard
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackColor = System.Drawing.SystemColors.Window
        Me.ClientSize = New System.Drawing.Size(915, 628)
        Me.Controls.Add(Me.picLogga)
        Me.Controls.Add(Me.picTop)
        Me.Controls.Add(Me.tabpInput)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "frmKeyboard"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmKeyboard"
        Me.TopMost = True
        Me.tabpInput.ResumeLayout(False)
        Me.tabpInput_long_text.ResumeLayout(False)
        Me.tabpInput_long_text.PerformLayout()
        Me.gpbInput_long_text_header.ResumeLayout(False)
        Me.gpbInput_long_text_header.PerformLayout()
        Me.tabpInput_numeric_only.ResumeLayout(False)
        Me.tabpInput_numeric_only.PerformLayout()
        Me.gpbNumeric_only_header.ResumeLayout(False)
        Me.gpbNumeric_only_header.PerformLayout()
        Me.tabpInput_single_drop_down.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.tabpInput_search.ResumeLayout(False)
        Me.tabpInput_search.PerformLayout()
        CType(Me.dgvSearch_results, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.tabpInput_choose_by_grid.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.dgvChoose_by_grid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabpInput_choose_multiple_by_grid.ResumeLayout(False)
        CType(Me.dgvChoose_multiple_by_grid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.tabpPush_over_selection.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        CType(Me.picLogga, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picTop, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
