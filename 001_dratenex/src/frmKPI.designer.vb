Partial Class frmKPI
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmKPI))
        Me.picBackground = New System.Windows.Forms.PictureBox()
        Me.picLogga = New System.Windows.Forms.PictureBox()
        Me.tabKPI = New System.Windows.Forms.TabControl()
        Me.tabpKPI = New System.Windows.Forms.TabPage()
        Me.gpbKPI_show = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.btnKPI_show_scroll_last = New System.Windows.Forms.Button()
        Me.btnKPI_show_scroll_down = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.btnKPI_show_scroll_up = New System.Windows.Forms.Button()
        Me.btnKPI_show_scroll_first = New System.Windows.Forms.Button()
        Me.gpbKPI_show_choice = New System.Windows.Forms.GroupBox()
        Me.lblKPI_show_a_level = New System.Windows.Forms.Label()
        Me.cmbKPI_show_a_level = New System.Windows.Forms.ComboBox()
        Me.lblKPI_show_process_level = New System.Windows.Forms.Label()
        Me.cmbKPI_show_process_level = New System.Windows.Forms.ComboBox()
        Me.lblKPI_show_stakeholder_level = New System.Windows.Forms.Label()
        Me.cmbKPI_show_stakeholder_level = New System.Windows.Forms.ComboBox()
        Me.lblKPI_show_c_level = New System.Windows.Forms.Label()
        Me.cmbKPI_show_c_level = New System.Windows.Forms.ComboBox()
        Me.lblKPI_show_b_level = New System.Windows.Forms.Label()
        Me.cmbKPI_show_b_level = New System.Windows.Forms.ComboBox()
        Me.lblKPI_show_group = New System.Windows.Forms.Label()
        Me.btnKPI_show_show = New System.Windows.Forms.Button()
        Me.cmbKPI_show_group = New System.Windows.Forms.ComboBox()
        Me.cmbKPI_show_date = New System.Windows.Forms.ComboBox()
        Me.lblKPI_show_date = New System.Windows.Forms.Label()
        Me.gpbKPI_show_edit = New System.Windows.Forms.GroupBox()
        Me.btnKPI_show_edit = New System.Windows.Forms.Button()
        Me.gpbKPI_show_1 = New System.Windows.Forms.GroupBox()
        Me.picKPI_trend_show1 = New System.Windows.Forms.PictureBox()
        Me.lblKPI_text_show_1 = New System.Windows.Forms.Label()
        Me.picKPI_show_1 = New System.Windows.Forms.PictureBox()
        Me.lblKPI_target_show_1 = New System.Windows.Forms.Label()
        Me.gpbKPI_show_2 = New System.Windows.Forms.GroupBox()
        Me.picKPI_trend_show2 = New System.Windows.Forms.PictureBox()
        Me.lblKPI_text_show_2 = New System.Windows.Forms.Label()
        Me.picKPI_show_2 = New System.Windows.Forms.PictureBox()
        Me.lblKPI_target_show_2 = New System.Windows.Forms.Label()
        Me.gpbKPI_show_3 = New System.Windows.Forms.GroupBox()
        Me.picKPI_trend_show3 = New System.Windows.Forms.PictureBox()
        Me.lblKPI_text_show_3 = New System.Windows.Forms.Label()
        Me.picKPI_show_3 = New System.Windows.Forms.PictureBox()
        Me.lblKPI_target_show_3 = New System.Windows.Forms.Label()
        Me.gpbKPI_show_20 = New System.Windows.Forms.GroupBox()
        Me.picKPI_trend_show20 = New System.Windows.Forms.PictureBox()
        Me.lblKPI_text_show_20 = New System.Windows.Forms.Label()
        Me.picKPI_show_20 = New System.Windows.Forms.PictureBox()
        Me.lblKPI_target_show_20 = New System.Windows.Forms.Label()
        Me.gpbKPI_show_4 = New System.Windows.Forms.GroupBox()
        Me.picKPI_trend_show4 = New System.Windows.Forms.PictureBox()
        Me.lblKPI_text_show_4 = New System.Windows.Forms.Label()
        Me.picKPI_show_4 = New System.Windows.Forms.PictureBox()
        Me.lblKPI_target_show_4 = New System.Windows.Forms.Label()
        Me.gpbKPI_show_19 = New System.Windows.Forms.GroupBox()
        Me.picKPI_trend_show19 = New System.Windows.Forms.PictureBox()
        Me.lblKPI_text_show_19 = New System.Windows.Forms.Label()
        Me.picKPI_show_19 = New System.Windows.Forms.PictureBox()
        Me.lblKPI_target_show_19 = New System.Windows.Forms.Label()
        Me.gpbKPI_show_5 = New System.Windows.Forms.GroupBox()
        Me.picKPI_trend_show5 = New System.Windows.Forms.PictureBox()
        Me.lblKPI_text_show_5 = New System.Windows.Forms.Label()
        Me.picKPI_show_5 = New System.Windows.Forms.PictureBox()
        Me.lblKPI_target_show_5 = New System.Windows.Forms.Label()
        Me.gpbKPI_show_18 = New System.Windows.Forms.GroupBox()
        Me.picKPI_trend_show18 = New System.Windows.Forms.PictureBox()
        Me.lblKPI_text_show_18 = New System.Windows.Forms.Label()
        Me.picKPI_show_18 = New System.Windows.Forms.PictureBox()
        Me.lblKPI_target_show_18 = New System.Windows.Forms.Label()
        Me.gpbKPI_show_6 = New System.Windows.Forms.GroupBox()
        Me.picKPI_trend_show6 = New System.Windows.Forms.PictureBox()
        Me.lblKPI_text_show_6 = New System.Windows.Forms.Label()
        Me.picKPI_show_6 = New System.Windows.Forms.PictureBox()
        Me.lblKPI_target_show_6 = New System.Windows.Forms.Label()
        Me.gpbKPI_show_17 = New System.Windows.Forms.GroupBox()
        Me.picKPI_trend_show17 = New System.Windows.Forms.PictureBox()
        Me.lblKPI_text_show_17 = New System.Windows.Forms.Label()
        Me.picKPI_show_17 = New System.Windows.Forms.PictureBox()
        Me.lblKPI_target_show_17 = New System.Windows.Forms.Label()
        Me.gpbKPI_show_16 = New System.Windows.Forms.GroupBox()
        Me.picKPI_trend_show16 = New System.Windows.Forms.PictureBox()
        Me.lblKPI_text_show_16 = New System.Windows.Forms.Label()
        Me.picKPI_show_16 = New System.Windows.Forms.PictureBox()
        Me.lblKPI_target_show_16 = New System.Windows.Forms.Label()
        Me.gpbKPI_show_7 = New System.Windows.Forms.GroupBox()
        Me.picKPI_trend_show7 = New System.Windows.Forms.PictureBox()
        Me.lblKPI_text_show_7 = New System.Windows.Forms.Label()
        Me.picKPI_show_7 = New System.Windows.Forms.PictureBox()
        Me.lblKPI_target_show_7 = New System.Windows.Forms.Label()
        Me.gpbKPI_show_15 = New System.Windows.Forms.GroupBox()
        Me.picKPI_trend_show15 = New System.Windows.Forms.PictureBox()
        Me.lblKPI_text_show_15 = New System.Windows.Forms.Label()
        Me.picKPI_show_15 = New System.Windows.Forms.PictureBox()
        Me.lblKPI_target_show_15 = New System.Windows.Forms.Label()
        Me.gpbKPI_show_8 = New System.Windows.Forms.GroupBox()
        Me.picKPI_trend_show8 = New System.Windows.Forms.PictureBox()
        Me.lblKPI_text_show_8 = New System.Windows.Forms.Label()
        Me.picKPI_show_8 = New System.Windows.Forms.PictureBox()
        Me.lblKPI_target_show_8 = New System.Windows.Forms.Label()
        Me.gpbKPI_show_14 = New System.Windows.Forms.GroupBox()
        Me.picKPI_trend_show14 = New System.Windows.Forms.PictureBox()
        Me.lblKPI_text_show_14 = New System.Windows.Forms.Label()
        Me.picKPI_show_14 = New System.Windows.Forms.PictureBox()
        Me.lblKPI_target_show_14 = New System.Windows.Forms.Label()
        Me.gpbKPI_show_9 = New System.Windows.Forms.GroupBox()
        Me.picKPI_trend_show9 = New System.Windows.Forms.PictureBox()
        Me.lblKPI_text_show_9 = New System.Windows.Forms.Label()
        Me.picKPI_show_9 = New System.Windows.Forms.PictureBox()
        Me.lblKPI_target_show_9 = New System.Windows.Forms.Label()
        Me.gpbKPI_show_12 = New System.Windows.Forms.GroupBox()
        Me.picKPI_trend_show12 = New System.Windows.Forms.PictureBox()
        Me.lblKPI_text_show_12 = New System.Windows.Forms.Label()
        Me.picKPI_show_12 = New System.Windows.Forms.PictureBox()
        Me.lblKPI_target_show_12 = New System.Windows.Forms.Label()
        Me.gpbKPI_show_13 = New System.Windows.Forms.GroupBox()
        Me.picKPI_trend_show13 = New System.Windows.Forms.PictureBox()
        Me.lblKPI_text_show_13 = New System.Windows.Forms.Label()
        Me.picKPI_show_13 = New System.Windows.Forms.PictureBox()
        Me.lblKPI_target_show_13 = New System.Windows.Forms.Label()
        Me.gpbKPI_show_10 = New System.Windows.Forms.GroupBox()
        Me.picKPI_trend_show10 = New System.Windows.Forms.PictureBox()
        Me.lblKPI_text_show_10 = New System.Windows.Forms.Label()
        Me.picKPI_show_10 = New System.Windows.Forms.PictureBox()
        Me.lblKPI_target_show_10 = New System.Windows.Forms.Label()
        Me.gpbKPI_show_11 = New System.Windows.Forms.GroupBox()
        Me.picKPI_trend_show11 = New System.Windows.Forms.PictureBox()
        Me.lblKPI_text_show_11 = New System.Windows.Forms.Label()
        Me.picKPI_show_11 = New System.Windows.Forms.PictureBox()
        Me.lblKPI_target_show_11 = New System.Windows.Forms.Label()
        Me.gpbKPI_show_head = New System.Windows.Forms.GroupBox()
        Me.picKPI_show = New System.Windows.Forms.PictureBox()
        Me.lblKPI_show_head = New System.Windows.Forms.Label()
        Me.tabpKPI_edit = New System.Windows.Forms.TabPage()
        Me.gpbKPI_edit_save = New System.Windows.Forms.GroupBox()
        Me.btnKPI_edit_edit = New System.Windows.Forms.Button()
        Me.lblKPI_edit_target = New System.Windows.Forms.Label()
        Me.txtKPI_edit_target = New System.Windows.Forms.TextBox()
        Me.gpbEdit_show_kpi = New System.Windows.Forms.GroupBox()
        Me.gpbKPI_edit_show = New System.Windows.Forms.Button()
        Me.gpbKPI_edit = New System.Windows.Forms.GroupBox()
        Me.cmbKPI_edit_type = New System.Windows.Forms.ComboBox()
        Me.lblKPI_edit_date = New System.Windows.Forms.Label()
        Me.cmbKPI_edit_date = New System.Windows.Forms.ComboBox()
        Me.btnKPI_edit_show = New System.Windows.Forms.Button()
        Me.lblKPI_edit_type = New System.Windows.Forms.Label()
        Me.cmbKPI_edit_owner = New System.Windows.Forms.ComboBox()
        Me.lblKPI_edit_owner = New System.Windows.Forms.Label()
        Me.btnKPI_edit_delete = New System.Windows.Forms.Button()
        Me.btnKPI_edit_document = New System.Windows.Forms.Button()
        Me.lblKPI_edit_formula = New System.Windows.Forms.Label()
        Me.lblKPI_edit_value_heading_z = New System.Windows.Forms.Label()
        Me.txtKPI_edit_value_z = New System.Windows.Forms.TextBox()
        Me.lblKPI_edit_value_heading_y = New System.Windows.Forms.Label()
        Me.txtKPI_edit_value_y = New System.Windows.Forms.TextBox()
        Me.lblKPI_edit_value_heading_x = New System.Windows.Forms.Label()
        Me.txtKPI_edit_value_x = New System.Windows.Forms.TextBox()
        Me.lblKPI_edit_value_heading_w = New System.Windows.Forms.Label()
        Me.txtKPI_edit_value_w = New System.Windows.Forms.TextBox()
        Me.lblKPI_edit_note = New System.Windows.Forms.Label()
        Me.txtKPI_edit_note = New System.Windows.Forms.TextBox()
        Me.lblKPI_edit_unit = New System.Windows.Forms.Label()
        Me.lblKPI_edit_chosen_KPI = New System.Windows.Forms.Label()
        Me.btnKPI_edit_update = New System.Windows.Forms.Button()
        Me.lblKPI_edit_symbol = New System.Windows.Forms.Label()
        Me.lblKPI_edit_value = New System.Windows.Forms.Label()
        Me.dgvKPI_edit = New System.Windows.Forms.DataGridView()
        Me.txtKPI_edit_value = New System.Windows.Forms.TextBox()
        Me.gpbKPI_edit_head = New System.Windows.Forms.GroupBox()
        Me.picKPI_edit = New System.Windows.Forms.PictureBox()
        Me.lblKPI_edit_head = New System.Windows.Forms.Label()
        Me.tabpDownload = New System.Windows.Forms.TabPage()
        Me.btnDownload_delete_start_ini = New System.Windows.Forms.Button()
        Me.btnDownload_download = New System.Windows.Forms.Button()
        Me.gpbDownload = New System.Windows.Forms.GroupBox()
        Me.picDownload = New System.Windows.Forms.PictureBox()
        Me.lblDownload_head = New System.Windows.Forms.Label()
        Me.msKPI = New System.Windows.Forms.MenuStrip()
        Me.tsmiFile = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmiFile_exit = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmiTools = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmiTools_option = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsmiTools_download = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmiHelp = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmiHelp_help = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmiHelp_help_sep = New System.Windows.Forms.ToolStripSeparator()
        Me.tsmiHelp_about = New System.Windows.Forms.ToolStripMenuItem()
        Me.lblVersion = New System.Windows.Forms.Label()
        CType(Me.picBackground, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picLogga, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabKPI.SuspendLayout()
        Me.tabpKPI.SuspendLayout()
        Me.gpbKPI_show.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.gpbKPI_show_choice.SuspendLayout()
        Me.gpbKPI_show_edit.SuspendLayout()
        Me.gpbKPI_show_1.SuspendLayout()
        CType(Me.picKPI_trend_show1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picKPI_show_1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbKPI_show_2.SuspendLayout()
        CType(Me.picKPI_trend_show2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picKPI_show_2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbKPI_show_3.SuspendLayout()
        CType(Me.picKPI_trend_show3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picKPI_show_3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbKPI_show_20.SuspendLayout()
        CType(Me.picKPI_trend_show20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picKPI_show_20, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbKPI_show_4.SuspendLayout()
        CType(Me.picKPI_trend_show4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picKPI_show_4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbKPI_show_19.SuspendLayout()
        CType(Me.picKPI_trend_show19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picKPI_show_19, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbKPI_show_5.SuspendLayout()
        CType(Me.picKPI_trend_show5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picKPI_show_5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbKPI_show_18.SuspendLayout()
        CType(Me.picKPI_trend_show18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picKPI_show_18, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbKPI_show_6.SuspendLayout()
        CType(Me.picKPI_trend_show6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picKPI_show_6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbKPI_show_17.SuspendLayout()
        CType(Me.picKPI_trend_show17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picKPI_show_17, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbKPI_show_16.SuspendLayout()
        CType(Me.picKPI_trend_show16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picKPI_show_16, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbKPI_show_7.SuspendLayout()
        CType(Me.picKPI_trend_show7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picKPI_show_7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbKPI_show_15.SuspendLayout()
        CType(Me.picKPI_trend_show15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picKPI_show_15, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbKPI_show_8.SuspendLayout()
        CType(Me.picKPI_trend_show8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picKPI_show_8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbKPI_show_14.SuspendLayout()
        CType(Me.picKPI_trend_show14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picKPI_show_14, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbKPI_show_9.SuspendLayout()
        CType(Me.picKPI_trend_show9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picKPI_show_9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbKPI_show_12.SuspendLayout()
        CType(Me.picKPI_trend_show12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picKPI_show_12, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbKPI_show_13.SuspendLayout()
        CType(Me.picKPI_trend_show13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picKPI_show_13, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbKPI_show_10.SuspendLayout()
        CType(Me.picKPI_trend_show10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picKPI_show_10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbKPI_show_11.SuspendLayout()
        CType(Me.picKPI_trend_show11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picKPI_show_11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbKPI_show_head.SuspendLayout()
        CType(Me.picKPI_show, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabpKPI_edit.SuspendLayout()
        Me.gpbKPI_edit_save.SuspendLayout()
        Me.gpbEdit_show_kpi.SuspendLayout()
        Me.gpbKPI_edit.SuspendLayout()
        CType(Me.dgvKPI_edit, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbKPI_edit_head.SuspendLayout()
        CType(Me.picKPI_edit, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabpDownload.SuspendLayout()
        Me.gpbDownload.SuspendLayout()
        CType(Me.picDownload, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.msKPI.SuspendLayout()
        Me.SuspendLayout()
        '
        'picBackground
        '
        Me.picBackground.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.picBackground.BackColor = System.Drawing.Color.White
        Me.picBackground.Image = CType(resources.GetObject("picBackground.Image"), System.Drawing.Image)
        Me.picBackground.Location = New System.Drawing.Point(-1, 23)
        Me.picBackground.Name = "picBackground"
        Me.picBackground.Size = New System.Drawing.Size(1028, 38)
        Me.picBackground.TabIndex = 13
        Me.picBackground.TabStop = False
        '
        'picLogga
        '
        Me.picLogga.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.picLogga.Image = CType(resources.GetObject("picLogga.Image"), System.Drawing.Image)
        Me.picLogga.Location = New System.Drawing.Point(873, 6)
        Me.picLogga.Name = "picLogga"
        Me.picLogga.Size = New System.Drawing.Size(160, 48)
        Me.picLogga.TabIndex = 14
        Me.picLogga.TabStop = False
        '
        'tabKPI
        '
        Me.tabKPI.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tabKPI.Controls.Add(Me.tabpKPI)
        Me.tabKPI.Controls.Add(Me.tabpKPI_edit)
        Me.tabKPI.Controls.Add(Me.tabpDownload)
        Me.tabKPI.Location = New System.Drawing.Point(1, 33)
        Me.tabKPI.Multiline = True
        Me.tabKPI.Name = "tabKPI"
        Me.tabKPI.SelectedIndex = 0
        Me.tabKPI.Size = New System.Drawing.Size(1028, 739)
        Me.tabKPI.TabIndex = 15
        Me.tabKPI.TabStop = False
        '
        'tabpKPI
        '
        Me.tabpKPI.Controls.Add(Me.gpbKPI_show)
        Me.tabpKPI.Controls.Add(Me.gpbKPI_show_head)
        Me.tabpKPI.Location = New System.Drawing.Point(4, 22)
        Me.tabpKPI.Name = "tabpKPI"
        Me.tabpKPI.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpKPI.Size = New System.Drawing.Size(1020, 713)
        Me.tabpKPI.TabIndex = 0
        Me.tabpKPI.Text = "KPI show"
        Me.tabpKPI.UseVisualStyleBackColor = True
        '
        'gpbKPI_show
        '
        Me.gpbKPI_show.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbKPI_show.Controls.Add(Me.TableLayoutPanel1)
        Me.gpbKPI_show.Location = New System.Drawing.Point(1, 38)
        Me.gpbKPI_show.Name = "gpbKPI_show"
        Me.gpbKPI_show.Size = New System.Drawing.Size(1020, 667)
        Me.gpbKPI_show.TabIndex = 86
        Me.gpbKPI_show.TabStop = False
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.ColumnCount = 5
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 43.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.GroupBox2, 4, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.GroupBox1, 4, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.gpbKPI_show_choice, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.gpbKPI_show_edit, 3, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.gpbKPI_show_1, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.gpbKPI_show_2, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.gpbKPI_show_3, 2, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.gpbKPI_show_20, 3, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.gpbKPI_show_4, 3, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.gpbKPI_show_19, 2, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.gpbKPI_show_5, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.gpbKPI_show_18, 1, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.gpbKPI_show_6, 1, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.gpbKPI_show_17, 0, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.gpbKPI_show_16, 3, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.gpbKPI_show_7, 2, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.gpbKPI_show_15, 2, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.gpbKPI_show_8, 3, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.gpbKPI_show_14, 1, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.gpbKPI_show_9, 0, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.gpbKPI_show_12, 3, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.gpbKPI_show_13, 0, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.gpbKPI_show_10, 1, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.gpbKPI_show_11, 2, 4)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(6, 18)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 7
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(959, 637)
        Me.TableLayoutPanel1.TabIndex = 174
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.Controls.Add(Me.btnKPI_show_scroll_last)
        Me.GroupBox2.Controls.Add(Me.btnKPI_show_scroll_down)
        Me.GroupBox2.Location = New System.Drawing.Point(919, 543)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(37, 91)
        Me.GroupBox2.TabIndex = 176
        Me.GroupBox2.TabStop = False
        '
        'btnKPI_show_scroll_last
        '
        Me.btnKPI_show_scroll_last.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnKPI_show_scroll_last.Image = CType(resources.GetObject("btnKPI_show_scroll_last.Image"), System.Drawing.Image)
        Me.btnKPI_show_scroll_last.Location = New System.Drawing.Point(0, 58)
        Me.btnKPI_show_scroll_last.Name = "btnKPI_show_scroll_last"
        Me.btnKPI_show_scroll_last.Size = New System.Drawing.Size(33, 33)
        Me.btnKPI_show_scroll_last.TabIndex = 173
        Me.btnKPI_show_scroll_last.UseVisualStyleBackColor = True
        '
        'btnKPI_show_scroll_down
        '
        Me.btnKPI_show_scroll_down.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnKPI_show_scroll_down.Image = CType(resources.GetObject("btnKPI_show_scroll_down.Image"), System.Drawing.Image)
        Me.btnKPI_show_scroll_down.Location = New System.Drawing.Point(0, 19)
        Me.btnKPI_show_scroll_down.Name = "btnKPI_show_scroll_down"
        Me.btnKPI_show_scroll_down.Size = New System.Drawing.Size(33, 33)
        Me.btnKPI_show_scroll_down.TabIndex = 172
        Me.btnKPI_show_scroll_down.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.btnKPI_show_scroll_up)
        Me.GroupBox1.Controls.Add(Me.btnKPI_show_scroll_first)
        Me.GroupBox1.Location = New System.Drawing.Point(919, 183)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(37, 84)
        Me.GroupBox1.TabIndex = 175
        Me.GroupBox1.TabStop = False
        '
        'btnKPI_show_scroll_up
        '
        Me.btnKPI_show_scroll_up.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnKPI_show_scroll_up.Image = CType(resources.GetObject("btnKPI_show_scroll_up.Image"), System.Drawing.Image)
        Me.btnKPI_show_scroll_up.Location = New System.Drawing.Point(0, 49)
        Me.btnKPI_show_scroll_up.Name = "btnKPI_show_scroll_up"
        Me.btnKPI_show_scroll_up.Size = New System.Drawing.Size(33, 33)
        Me.btnKPI_show_scroll_up.TabIndex = 171
        Me.btnKPI_show_scroll_up.UseVisualStyleBackColor = True
        '
        'btnKPI_show_scroll_first
        '
        Me.btnKPI_show_scroll_first.Image = CType(resources.GetObject("btnKPI_show_scroll_first.Image"), System.Drawing.Image)
        Me.btnKPI_show_scroll_first.Location = New System.Drawing.Point(0, 12)
        Me.btnKPI_show_scroll_first.Name = "btnKPI_show_scroll_first"
        Me.btnKPI_show_scroll_first.Size = New System.Drawing.Size(33, 33)
        Me.btnKPI_show_scroll_first.TabIndex = 170
        Me.btnKPI_show_scroll_first.UseVisualStyleBackColor = True
        '
        'gpbKPI_show_choice
        '
        Me.gpbKPI_show_choice.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbKPI_show_choice.BackColor = System.Drawing.Color.Transparent
        Me.TableLayoutPanel1.SetColumnSpan(Me.gpbKPI_show_choice, 3)
        Me.gpbKPI_show_choice.Controls.Add(Me.lblKPI_show_a_level)
        Me.gpbKPI_show_choice.Controls.Add(Me.lblKPI_show_process_level)
        Me.gpbKPI_show_choice.Controls.Add(Me.cmbKPI_show_process_level)
        Me.gpbKPI_show_choice.Controls.Add(Me.cmbKPI_show_a_level)
        Me.gpbKPI_show_choice.Controls.Add(Me.cmbKPI_show_c_level)
        Me.gpbKPI_show_choice.Controls.Add(Me.lblKPI_show_stakeholder_level)
        Me.gpbKPI_show_choice.Controls.Add(Me.cmbKPI_show_b_level)
        Me.gpbKPI_show_choice.Controls.Add(Me.cmbKPI_show_stakeholder_level)
        Me.gpbKPI_show_choice.Controls.Add(Me.lblKPI_show_b_level)
        Me.gpbKPI_show_choice.Controls.Add(Me.lblKPI_show_group)
        Me.gpbKPI_show_choice.Controls.Add(Me.lblKPI_show_c_level)
        Me.gpbKPI_show_choice.Controls.Add(Me.btnKPI_show_show)
        Me.gpbKPI_show_choice.Controls.Add(Me.cmbKPI_show_group)
        Me.gpbKPI_show_choice.Controls.Add(Me.cmbKPI_show_date)
        Me.gpbKPI_show_choice.Controls.Add(Me.lblKPI_show_date)
        Me.gpbKPI_show_choice.Location = New System.Drawing.Point(3, 3)
        Me.gpbKPI_show_choice.Name = "gpbKPI_show_choice"
        Me.TableLayoutPanel1.SetRowSpan(Me.gpbKPI_show_choice, 2)
        Me.gpbKPI_show_choice.Size = New System.Drawing.Size(681, 174)
        Me.gpbKPI_show_choice.TabIndex = 168
        Me.gpbKPI_show_choice.TabStop = False
        Me.gpbKPI_show_choice.Text = "Choice"
        '
        'lblKPI_show_a_level
        '
        Me.lblKPI_show_a_level.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKPI_show_a_level.Location = New System.Drawing.Point(352, 17)
        Me.lblKPI_show_a_level.Name = "lblKPI_show_a_level"
        Me.lblKPI_show_a_level.Size = New System.Drawing.Size(100, 19)
        Me.lblKPI_show_a_level.TabIndex = 177
        Me.lblKPI_show_a_level.Text = "A level"
        Me.lblKPI_show_a_level.Visible = False
        '
        'cmbKPI_show_a_level
        '
        Me.cmbKPI_show_a_level.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbKPI_show_a_level.FormattingEnabled = True
        Me.cmbKPI_show_a_level.Location = New System.Drawing.Point(462, 16)
        Me.cmbKPI_show_a_level.Name = "cmbKPI_show_a_level"
        Me.cmbKPI_show_a_level.Size = New System.Drawing.Size(156, 21)
        Me.cmbKPI_show_a_level.TabIndex = 176
        Me.cmbKPI_show_a_level.Visible = False
        '
        'lblKPI_show_process_level
        '
        Me.lblKPI_show_process_level.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKPI_show_process_level.Location = New System.Drawing.Point(6, 74)
        Me.lblKPI_show_process_level.Name = "lblKPI_show_process_level"
        Me.lblKPI_show_process_level.Size = New System.Drawing.Size(129, 19)
        Me.lblKPI_show_process_level.TabIndex = 175
        Me.lblKPI_show_process_level.Text = "Process level"
        '
        'cmbKPI_show_process_level
        '
        Me.cmbKPI_show_process_level.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbKPI_show_process_level.FormattingEnabled = True
        Me.cmbKPI_show_process_level.Location = New System.Drawing.Point(142, 73)
        Me.cmbKPI_show_process_level.Name = "cmbKPI_show_process_level"
        Me.cmbKPI_show_process_level.Size = New System.Drawing.Size(183, 21)
        Me.cmbKPI_show_process_level.TabIndex = 174
        '
        'lblKPI_show_stakeholder_level
        '
        Me.lblKPI_show_stakeholder_level.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKPI_show_stakeholder_level.Location = New System.Drawing.Point(6, 44)
        Me.lblKPI_show_stakeholder_level.Name = "lblKPI_show_stakeholder_level"
        Me.lblKPI_show_stakeholder_level.Size = New System.Drawing.Size(129, 19)
        Me.lblKPI_show_stakeholder_level.TabIndex = 173
        Me.lblKPI_show_stakeholder_level.Text = "Stakeholder level"
        '
        'cmbKPI_show_stakeholder_level
        '
        Me.cmbKPI_show_stakeholder_level.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbKPI_show_stakeholder_level.FormattingEnabled = True
        Me.cmbKPI_show_stakeholder_level.Location = New System.Drawing.Point(142, 43)
        Me.cmbKPI_show_stakeholder_level.Name = "cmbKPI_show_stakeholder_level"
        Me.cmbKPI_show_stakeholder_level.Size = New System.Drawing.Size(183, 21)
        Me.cmbKPI_show_stakeholder_level.TabIndex = 172
        '
        'lblKPI_show_c_level
        '
        Me.lblKPI_show_c_level.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKPI_show_c_level.Location = New System.Drawing.Point(352, 77)
        Me.lblKPI_show_c_level.Name = "lblKPI_show_c_level"
        Me.lblKPI_show_c_level.Size = New System.Drawing.Size(100, 19)
        Me.lblKPI_show_c_level.TabIndex = 171
        Me.lblKPI_show_c_level.Text = "C level"
        Me.lblKPI_show_c_level.Visible = False
        '
        'cmbKPI_show_c_level
        '
        Me.cmbKPI_show_c_level.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbKPI_show_c_level.FormattingEnabled = True
        Me.cmbKPI_show_c_level.Location = New System.Drawing.Point(462, 76)
        Me.cmbKPI_show_c_level.Name = "cmbKPI_show_c_level"
        Me.cmbKPI_show_c_level.Size = New System.Drawing.Size(156, 21)
        Me.cmbKPI_show_c_level.TabIndex = 170
        Me.cmbKPI_show_c_level.Visible = False
        '
        'lblKPI_show_b_level
        '
        Me.lblKPI_show_b_level.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKPI_show_b_level.Location = New System.Drawing.Point(352, 47)
        Me.lblKPI_show_b_level.Name = "lblKPI_show_b_level"
        Me.lblKPI_show_b_level.Size = New System.Drawing.Size(100, 19)
        Me.lblKPI_show_b_level.TabIndex = 169
        Me.lblKPI_show_b_level.Text = "B level"
        Me.lblKPI_show_b_level.Visible = False
        '
        'cmbKPI_show_b_level
        '
        Me.cmbKPI_show_b_level.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbKPI_show_b_level.FormattingEnabled = True
        Me.cmbKPI_show_b_level.Location = New System.Drawing.Point(462, 46)
        Me.cmbKPI_show_b_level.Name = "cmbKPI_show_b_level"
        Me.cmbKPI_show_b_level.Size = New System.Drawing.Size(156, 21)
        Me.cmbKPI_show_b_level.TabIndex = 168
        Me.cmbKPI_show_b_level.Visible = False
        '
        'lblKPI_show_group
        '
        Me.lblKPI_show_group.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKPI_show_group.Location = New System.Drawing.Point(6, 17)
        Me.lblKPI_show_group.Name = "lblKPI_show_group"
        Me.lblKPI_show_group.Size = New System.Drawing.Size(100, 19)
        Me.lblKPI_show_group.TabIndex = 161
        Me.lblKPI_show_group.Text = "Grupp"
        '
        'btnKPI_show_show
        '
        Me.btnKPI_show_show.Location = New System.Drawing.Point(414, 122)
        Me.btnKPI_show_show.Name = "btnKPI_show_show"
        Me.btnKPI_show_show.Size = New System.Drawing.Size(183, 27)
        Me.btnKPI_show_show.TabIndex = 167
        Me.btnKPI_show_show.Text = "Show"
        Me.btnKPI_show_show.UseVisualStyleBackColor = True
        '
        'cmbKPI_show_group
        '
        Me.cmbKPI_show_group.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbKPI_show_group.FormattingEnabled = True
        Me.cmbKPI_show_group.Location = New System.Drawing.Point(142, 16)
        Me.cmbKPI_show_group.Name = "cmbKPI_show_group"
        Me.cmbKPI_show_group.Size = New System.Drawing.Size(183, 21)
        Me.cmbKPI_show_group.TabIndex = 159
        '
        'cmbKPI_show_date
        '
        Me.cmbKPI_show_date.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbKPI_show_date.FormattingEnabled = True
        Me.cmbKPI_show_date.Location = New System.Drawing.Point(142, 103)
        Me.cmbKPI_show_date.Name = "cmbKPI_show_date"
        Me.cmbKPI_show_date.Size = New System.Drawing.Size(183, 21)
        Me.cmbKPI_show_date.TabIndex = 160
        '
        'lblKPI_show_date
        '
        Me.lblKPI_show_date.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKPI_show_date.Location = New System.Drawing.Point(6, 104)
        Me.lblKPI_show_date.Name = "lblKPI_show_date"
        Me.lblKPI_show_date.Size = New System.Drawing.Size(100, 19)
        Me.lblKPI_show_date.TabIndex = 162
        Me.lblKPI_show_date.Text = "Date"
        '
        'gpbKPI_show_edit
        '
        Me.gpbKPI_show_edit.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbKPI_show_edit.BackColor = System.Drawing.Color.Transparent
        Me.gpbKPI_show_edit.Controls.Add(Me.btnKPI_show_edit)
        Me.gpbKPI_show_edit.Location = New System.Drawing.Point(690, 3)
        Me.gpbKPI_show_edit.Name = "gpbKPI_show_edit"
        Me.TableLayoutPanel1.SetRowSpan(Me.gpbKPI_show_edit, 2)
        Me.gpbKPI_show_edit.Size = New System.Drawing.Size(223, 174)
        Me.gpbKPI_show_edit.TabIndex = 169
        Me.gpbKPI_show_edit.TabStop = False
        Me.gpbKPI_show_edit.Text = "Edit KPI"
        '
        'btnKPI_show_edit
        '
        Me.btnKPI_show_edit.Location = New System.Drawing.Point(12, 54)
        Me.btnKPI_show_edit.Name = "btnKPI_show_edit"
        Me.btnKPI_show_edit.Size = New System.Drawing.Size(90, 25)
        Me.btnKPI_show_edit.TabIndex = 167
        Me.btnKPI_show_edit.Text = "Edit"
        Me.btnKPI_show_edit.UseVisualStyleBackColor = True
        '
        'gpbKPI_show_1
        '
        Me.gpbKPI_show_1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbKPI_show_1.BackColor = System.Drawing.Color.Transparent
        Me.gpbKPI_show_1.Controls.Add(Me.picKPI_trend_show1)
        Me.gpbKPI_show_1.Controls.Add(Me.lblKPI_text_show_1)
        Me.gpbKPI_show_1.Controls.Add(Me.picKPI_show_1)
        Me.gpbKPI_show_1.Controls.Add(Me.lblKPI_target_show_1)
        Me.gpbKPI_show_1.Location = New System.Drawing.Point(3, 183)
        Me.gpbKPI_show_1.Name = "gpbKPI_show_1"
        Me.gpbKPI_show_1.Size = New System.Drawing.Size(223, 84)
        Me.gpbKPI_show_1.TabIndex = 72
        Me.gpbKPI_show_1.TabStop = False
        '
        'picKPI_trend_show1
        '
        Me.picKPI_trend_show1.Image = CType(resources.GetObject("picKPI_trend_show1.Image"), System.Drawing.Image)
        Me.picKPI_trend_show1.Location = New System.Drawing.Point(6, 50)
        Me.picKPI_trend_show1.Name = "picKPI_trend_show1"
        Me.picKPI_trend_show1.Size = New System.Drawing.Size(32, 32)
        Me.picKPI_trend_show1.TabIndex = 3
        Me.picKPI_trend_show1.TabStop = False
        '
        'lblKPI_text_show_1
        '
        Me.lblKPI_text_show_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKPI_text_show_1.Location = New System.Drawing.Point(44, 35)
        Me.lblKPI_text_show_1.Name = "lblKPI_text_show_1"
        Me.lblKPI_text_show_1.Size = New System.Drawing.Size(151, 38)
        Me.lblKPI_text_show_1.TabIndex = 2
        Me.lblKPI_text_show_1.Text = "KPI"
        '
        'picKPI_show_1
        '
        Me.picKPI_show_1.Image = CType(resources.GetObject("picKPI_show_1.Image"), System.Drawing.Image)
        Me.picKPI_show_1.Location = New System.Drawing.Point(6, 12)
        Me.picKPI_show_1.Name = "picKPI_show_1"
        Me.picKPI_show_1.Size = New System.Drawing.Size(32, 32)
        Me.picKPI_show_1.TabIndex = 1
        Me.picKPI_show_1.TabStop = False
        '
        'lblKPI_target_show_1
        '
        Me.lblKPI_target_show_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKPI_target_show_1.Location = New System.Drawing.Point(44, 11)
        Me.lblKPI_target_show_1.Name = "lblKPI_target_show_1"
        Me.lblKPI_target_show_1.Size = New System.Drawing.Size(151, 20)
        Me.lblKPI_target_show_1.TabIndex = 0
        Me.lblKPI_target_show_1.Text = "KPI"
        '
        'gpbKPI_show_2
        '
        Me.gpbKPI_show_2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbKPI_show_2.BackColor = System.Drawing.Color.Transparent
        Me.gpbKPI_show_2.Controls.Add(Me.picKPI_trend_show2)
        Me.gpbKPI_show_2.Controls.Add(Me.lblKPI_text_show_2)
        Me.gpbKPI_show_2.Controls.Add(Me.picKPI_show_2)
        Me.gpbKPI_show_2.Controls.Add(Me.lblKPI_target_show_2)
        Me.gpbKPI_show_2.Location = New System.Drawing.Point(232, 183)
        Me.gpbKPI_show_2.Name = "gpbKPI_show_2"
        Me.gpbKPI_show_2.Size = New System.Drawing.Size(223, 84)
        Me.gpbKPI_show_2.TabIndex = 73
        Me.gpbKPI_show_2.TabStop = False
        '
        'picKPI_trend_show2
        '
        Me.picKPI_trend_show2.Image = CType(resources.GetObject("picKPI_trend_show2.Image"), System.Drawing.Image)
        Me.picKPI_trend_show2.Location = New System.Drawing.Point(6, 50)
        Me.picKPI_trend_show2.Name = "picKPI_trend_show2"
        Me.picKPI_trend_show2.Size = New System.Drawing.Size(32, 32)
        Me.picKPI_trend_show2.TabIndex = 4
        Me.picKPI_trend_show2.TabStop = False
        '
        'lblKPI_text_show_2
        '
        Me.lblKPI_text_show_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKPI_text_show_2.Location = New System.Drawing.Point(60, 35)
        Me.lblKPI_text_show_2.Name = "lblKPI_text_show_2"
        Me.lblKPI_text_show_2.Size = New System.Drawing.Size(135, 38)
        Me.lblKPI_text_show_2.TabIndex = 2
        Me.lblKPI_text_show_2.Text = "KPI"
        '
        'picKPI_show_2
        '
        Me.picKPI_show_2.Image = CType(resources.GetObject("picKPI_show_2.Image"), System.Drawing.Image)
        Me.picKPI_show_2.Location = New System.Drawing.Point(6, 12)
        Me.picKPI_show_2.Name = "picKPI_show_2"
        Me.picKPI_show_2.Size = New System.Drawing.Size(32, 32)
        Me.picKPI_show_2.TabIndex = 1
        Me.picKPI_show_2.TabStop = False
        '
        'lblKPI_target_show_2
        '
        Me.lblKPI_target_show_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKPI_target_show_2.Location = New System.Drawing.Point(60, 11)
        Me.lblKPI_target_show_2.Name = "lblKPI_target_show_2"
        Me.lblKPI_target_show_2.Size = New System.Drawing.Size(135, 20)
        Me.lblKPI_target_show_2.TabIndex = 0
        Me.lblKPI_target_show_2.Text = "KPI"
        '
        'gpbKPI_show_3
        '
        Me.gpbKPI_show_3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbKPI_show_3.BackColor = System.Drawing.Color.Transparent
        Me.gpbKPI_show_3.Controls.Add(Me.picKPI_trend_show3)
        Me.gpbKPI_show_3.Controls.Add(Me.lblKPI_text_show_3)
        Me.gpbKPI_show_3.Controls.Add(Me.picKPI_show_3)
        Me.gpbKPI_show_3.Controls.Add(Me.lblKPI_target_show_3)
        Me.gpbKPI_show_3.Location = New System.Drawing.Point(461, 183)
        Me.gpbKPI_show_3.Name = "gpbKPI_show_3"
        Me.gpbKPI_show_3.Size = New System.Drawing.Size(223, 84)
        Me.gpbKPI_show_3.TabIndex = 73
        Me.gpbKPI_show_3.TabStop = False
        '
        'picKPI_trend_show3
        '
        Me.picKPI_trend_show3.Image = CType(resources.GetObject("picKPI_trend_show3.Image"), System.Drawing.Image)
        Me.picKPI_trend_show3.Location = New System.Drawing.Point(6, 50)
        Me.picKPI_trend_show3.Name = "picKPI_trend_show3"
        Me.picKPI_trend_show3.Size = New System.Drawing.Size(32, 32)
        Me.picKPI_trend_show3.TabIndex = 4
        Me.picKPI_trend_show3.TabStop = False
        '
        'lblKPI_text_show_3
        '
        Me.lblKPI_text_show_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKPI_text_show_3.Location = New System.Drawing.Point(60, 35)
        Me.lblKPI_text_show_3.Name = "lblKPI_text_show_3"
        Me.lblKPI_text_show_3.Size = New System.Drawing.Size(135, 38)
        Me.lblKPI_text_show_3.TabIndex = 2
        Me.lblKPI_text_show_3.Text = "KPI"
        '
        'picKPI_show_3
        '
        Me.picKPI_show_3.Image = CType(resources.GetObject("picKPI_show_3.Image"), System.Drawing.Image)
        Me.picKPI_show_3.Location = New System.Drawing.Point(6, 12)
        Me.picKPI_show_3.Name = "picKPI_show_3"
        Me.picKPI_show_3.Size = New System.Drawing.Size(32, 32)
        Me.picKPI_show_3.TabIndex = 1
        Me.picKPI_show_3.TabStop = False
        '
        'lblKPI_target_show_3
        '
        Me.lblKPI_target_show_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKPI_target_show_3.Location = New System.Drawing.Point(60, 11)
        Me.lblKPI_target_show_3.Name = "lblKPI_target_show_3"
        Me.lblKPI_target_show_3.Size = New System.Drawing.Size(135, 20)
        Me.lblKPI_target_show_3.TabIndex = 0
        Me.lblKPI_target_show_3.Text = "KPI"
        '
        'gpbKPI_show_20
        '
        Me.gpbKPI_show_20.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbKPI_show_20.BackColor = System.Drawing.Color.Transparent
        Me.gpbKPI_show_20.Controls.Add(Me.picKPI_trend_show20)
        Me.gpbKPI_show_20.Controls.Add(Me.lblKPI_text_show_20)
        Me.gpbKPI_show_20.Controls.Add(Me.picKPI_show_20)
        Me.gpbKPI_show_20.Controls.Add(Me.lblKPI_target_show_20)
        Me.gpbKPI_show_20.Location = New System.Drawing.Point(690, 543)
        Me.gpbKPI_show_20.Name = "gpbKPI_show_20"
        Me.gpbKPI_show_20.Size = New System.Drawing.Size(223, 91)
        Me.gpbKPI_show_20.TabIndex = 83
        Me.gpbKPI_show_20.TabStop = False
        '
        'picKPI_trend_show20
        '
        Me.picKPI_trend_show20.Image = CType(resources.GetObject("picKPI_trend_show20.Image"), System.Drawing.Image)
        Me.picKPI_trend_show20.Location = New System.Drawing.Point(6, 50)
        Me.picKPI_trend_show20.Name = "picKPI_trend_show20"
        Me.picKPI_trend_show20.Size = New System.Drawing.Size(32, 32)
        Me.picKPI_trend_show20.TabIndex = 4
        Me.picKPI_trend_show20.TabStop = False
        '
        'lblKPI_text_show_20
        '
        Me.lblKPI_text_show_20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKPI_text_show_20.Location = New System.Drawing.Point(60, 35)
        Me.lblKPI_text_show_20.Name = "lblKPI_text_show_20"
        Me.lblKPI_text_show_20.Size = New System.Drawing.Size(135, 38)
        Me.lblKPI_text_show_20.TabIndex = 2
        Me.lblKPI_text_show_20.Text = "KPI"
        '
        'picKPI_show_20
        '
        Me.picKPI_show_20.Image = CType(resources.GetObject("picKPI_show_20.Image"), System.Drawing.Image)
        Me.picKPI_show_20.Location = New System.Drawing.Point(6, 12)
        Me.picKPI_show_20.Name = "picKPI_show_20"
        Me.picKPI_show_20.Size = New System.Drawing.Size(32, 32)
        Me.picKPI_show_20.TabIndex = 1
        Me.picKPI_show_20.TabStop = False
        '
        'lblKPI_target_show_20
        '
        Me.lblKPI_target_show_20.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKPI_target_show_20.Location = New System.Drawing.Point(60, 11)
        Me.lblKPI_target_show_20.Name = "lblKPI_target_show_20"
        Me.lblKPI_target_show_20.Size = New System.Drawing.Size(135, 20)
        Me.lblKPI_target_show_20.TabIndex = 0
        Me.lblKPI_target_show_20.Text = "KPI"
        '
        'gpbKPI_show_4
        '
        Me.gpbKPI_show_4.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbKPI_show_4.BackColor = System.Drawing.Color.Transparent
        Me.gpbKPI_show_4.Controls.Add(Me.picKPI_trend_show4)
        Me.gpbKPI_show_4.Controls.Add(Me.lblKPI_text_show_4)
        Me.gpbKPI_show_4.Controls.Add(Me.picKPI_show_4)
        Me.gpbKPI_show_4.Controls.Add(Me.lblKPI_target_show_4)
        Me.gpbKPI_show_4.Location = New System.Drawing.Point(690, 183)
        Me.gpbKPI_show_4.Name = "gpbKPI_show_4"
        Me.gpbKPI_show_4.Size = New System.Drawing.Size(223, 84)
        Me.gpbKPI_show_4.TabIndex = 73
        Me.gpbKPI_show_4.TabStop = False
        '
        'picKPI_trend_show4
        '
        Me.picKPI_trend_show4.Image = CType(resources.GetObject("picKPI_trend_show4.Image"), System.Drawing.Image)
        Me.picKPI_trend_show4.Location = New System.Drawing.Point(6, 50)
        Me.picKPI_trend_show4.Name = "picKPI_trend_show4"
        Me.picKPI_trend_show4.Size = New System.Drawing.Size(32, 32)
        Me.picKPI_trend_show4.TabIndex = 4
        Me.picKPI_trend_show4.TabStop = False
        '
        'lblKPI_text_show_4
        '
        Me.lblKPI_text_show_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKPI_text_show_4.Location = New System.Drawing.Point(60, 35)
        Me.lblKPI_text_show_4.Name = "lblKPI_text_show_4"
        Me.lblKPI_text_show_4.Size = New System.Drawing.Size(135, 38)
        Me.lblKPI_text_show_4.TabIndex = 2
        Me.lblKPI_text_show_4.Text = "KPI"
        '
        'picKPI_show_4
        '
        Me.picKPI_show_4.Image = CType(resources.GetObject("picKPI_show_4.Image"), System.Drawing.Image)
        Me.picKPI_show_4.Location = New System.Drawing.Point(6, 12)
        Me.picKPI_show_4.Name = "picKPI_show_4"
        Me.picKPI_show_4.Size = New System.Drawing.Size(32, 32)
        Me.picKPI_show_4.TabIndex = 1
        Me.picKPI_show_4.TabStop = False
        '
        'lblKPI_target_show_4
        '
        Me.lblKPI_target_show_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKPI_target_show_4.Location = New System.Drawing.Point(60, 11)
        Me.lblKPI_target_show_4.Name = "lblKPI_target_show_4"
        Me.lblKPI_target_show_4.Size = New System.Drawing.Size(135, 20)
        Me.lblKPI_target_show_4.TabIndex = 0
        Me.lblKPI_target_show_4.Text = "KPI"
        '
        'gpbKPI_show_19
        '
        Me.gpbKPI_show_19.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbKPI_show_19.BackColor = System.Drawing.Color.Transparent
        Me.gpbKPI_show_19.Controls.Add(Me.picKPI_trend_show19)
        Me.gpbKPI_show_19.Controls.Add(Me.lblKPI_text_show_19)
        Me.gpbKPI_show_19.Controls.Add(Me.picKPI_show_19)
        Me.gpbKPI_show_19.Controls.Add(Me.lblKPI_target_show_19)
        Me.gpbKPI_show_19.Location = New System.Drawing.Point(461, 543)
        Me.gpbKPI_show_19.Name = "gpbKPI_show_19"
        Me.gpbKPI_show_19.Size = New System.Drawing.Size(223, 91)
        Me.gpbKPI_show_19.TabIndex = 82
        Me.gpbKPI_show_19.TabStop = False
        '
        'picKPI_trend_show19
        '
        Me.picKPI_trend_show19.Image = CType(resources.GetObject("picKPI_trend_show19.Image"), System.Drawing.Image)
        Me.picKPI_trend_show19.Location = New System.Drawing.Point(6, 50)
        Me.picKPI_trend_show19.Name = "picKPI_trend_show19"
        Me.picKPI_trend_show19.Size = New System.Drawing.Size(32, 32)
        Me.picKPI_trend_show19.TabIndex = 4
        Me.picKPI_trend_show19.TabStop = False
        '
        'lblKPI_text_show_19
        '
        Me.lblKPI_text_show_19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKPI_text_show_19.Location = New System.Drawing.Point(60, 35)
        Me.lblKPI_text_show_19.Name = "lblKPI_text_show_19"
        Me.lblKPI_text_show_19.Size = New System.Drawing.Size(135, 38)
        Me.lblKPI_text_show_19.TabIndex = 2
        Me.lblKPI_text_show_19.Text = "KPI"
        '
        'picKPI_show_19
        '
        Me.picKPI_show_19.Image = CType(resources.GetObject("picKPI_show_19.Image"), System.Drawing.Image)
        Me.picKPI_show_19.Location = New System.Drawing.Point(6, 12)
        Me.picKPI_show_19.Name = "picKPI_show_19"
        Me.picKPI_show_19.Size = New System.Drawing.Size(32, 32)
        Me.picKPI_show_19.TabIndex = 1
        Me.picKPI_show_19.TabStop = False
        '
        'lblKPI_target_show_19
        '
        Me.lblKPI_target_show_19.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKPI_target_show_19.Location = New System.Drawing.Point(60, 11)
        Me.lblKPI_target_show_19.Name = "lblKPI_target_show_19"
        Me.lblKPI_target_show_19.Size = New System.Drawing.Size(135, 20)
        Me.lblKPI_target_show_19.TabIndex = 0
        Me.lblKPI_target_show_19.Text = "KPI"
        '
        'gpbKPI_show_5
        '
        Me.gpbKPI_show_5.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbKPI_show_5.BackColor = System.Drawing.Color.Transparent
        Me.gpbKPI_show_5.Controls.Add(Me.picKPI_trend_show5)
        Me.gpbKPI_show_5.Controls.Add(Me.lblKPI_text_show_5)
        Me.gpbKPI_show_5.Controls.Add(Me.picKPI_show_5)
        Me.gpbKPI_show_5.Controls.Add(Me.lblKPI_target_show_5)
        Me.gpbKPI_show_5.Location = New System.Drawing.Point(3, 273)
        Me.gpbKPI_show_5.Name = "gpbKPI_show_5"
        Me.gpbKPI_show_5.Size = New System.Drawing.Size(223, 84)
        Me.gpbKPI_show_5.TabIndex = 73
        Me.gpbKPI_show_5.TabStop = False
        '
        'picKPI_trend_show5
        '
        Me.picKPI_trend_show5.Image = CType(resources.GetObject("picKPI_trend_show5.Image"), System.Drawing.Image)
        Me.picKPI_trend_show5.Location = New System.Drawing.Point(6, 50)
        Me.picKPI_trend_show5.Name = "picKPI_trend_show5"
        Me.picKPI_trend_show5.Size = New System.Drawing.Size(32, 32)
        Me.picKPI_trend_show5.TabIndex = 4
        Me.picKPI_trend_show5.TabStop = False
        '
        'lblKPI_text_show_5
        '
        Me.lblKPI_text_show_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKPI_text_show_5.Location = New System.Drawing.Point(60, 35)
        Me.lblKPI_text_show_5.Name = "lblKPI_text_show_5"
        Me.lblKPI_text_show_5.Size = New System.Drawing.Size(135, 38)
        Me.lblKPI_text_show_5.TabIndex = 2
        Me.lblKPI_text_show_5.Text = "KPI"
        '
        'picKPI_show_5
        '
        Me.picKPI_show_5.Image = CType(resources.GetObject("picKPI_show_5.Image"), System.Drawing.Image)
        Me.picKPI_show_5.Location = New System.Drawing.Point(6, 12)
        Me.picKPI_show_5.Name = "picKPI_show_5"
        Me.picKPI_show_5.Size = New System.Drawing.Size(32, 32)
        Me.picKPI_show_5.TabIndex = 1
        Me.picKPI_show_5.TabStop = False
        '
        'lblKPI_target_show_5
        '
        Me.lblKPI_target_show_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKPI_target_show_5.Location = New System.Drawing.Point(60, 11)
        Me.lblKPI_target_show_5.Name = "lblKPI_target_show_5"
        Me.lblKPI_target_show_5.Size = New System.Drawing.Size(135, 20)
        Me.lblKPI_target_show_5.TabIndex = 0
        Me.lblKPI_target_show_5.Text = "KPI"
        '
        'gpbKPI_show_18
        '
        Me.gpbKPI_show_18.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbKPI_show_18.BackColor = System.Drawing.Color.Transparent
        Me.gpbKPI_show_18.Controls.Add(Me.picKPI_trend_show18)
        Me.gpbKPI_show_18.Controls.Add(Me.lblKPI_text_show_18)
        Me.gpbKPI_show_18.Controls.Add(Me.picKPI_show_18)
        Me.gpbKPI_show_18.Controls.Add(Me.lblKPI_target_show_18)
        Me.gpbKPI_show_18.Location = New System.Drawing.Point(232, 543)
        Me.gpbKPI_show_18.Name = "gpbKPI_show_18"
        Me.gpbKPI_show_18.Size = New System.Drawing.Size(223, 91)
        Me.gpbKPI_show_18.TabIndex = 81
        Me.gpbKPI_show_18.TabStop = False
        '
        'picKPI_trend_show18
        '
        Me.picKPI_trend_show18.Image = CType(resources.GetObject("picKPI_trend_show18.Image"), System.Drawing.Image)
        Me.picKPI_trend_show18.Location = New System.Drawing.Point(6, 50)
        Me.picKPI_trend_show18.Name = "picKPI_trend_show18"
        Me.picKPI_trend_show18.Size = New System.Drawing.Size(32, 32)
        Me.picKPI_trend_show18.TabIndex = 4
        Me.picKPI_trend_show18.TabStop = False
        '
        'lblKPI_text_show_18
        '
        Me.lblKPI_text_show_18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKPI_text_show_18.Location = New System.Drawing.Point(60, 35)
        Me.lblKPI_text_show_18.Name = "lblKPI_text_show_18"
        Me.lblKPI_text_show_18.Size = New System.Drawing.Size(135, 38)
        Me.lblKPI_text_show_18.TabIndex = 2
        Me.lblKPI_text_show_18.Text = "KPI"
        '
        'picKPI_show_18
        '
        Me.picKPI_show_18.Image = CType(resources.GetObject("picKPI_show_18.Image"), System.Drawing.Image)
        Me.picKPI_show_18.Location = New System.Drawing.Point(6, 12)
        Me.picKPI_show_18.Name = "picKPI_show_18"
        Me.picKPI_show_18.Size = New System.Drawing.Size(32, 32)
        Me.picKPI_show_18.TabIndex = 1
        Me.picKPI_show_18.TabStop = False
        '
        'lblKPI_target_show_18
        '
        Me.lblKPI_target_show_18.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKPI_target_show_18.Location = New System.Drawing.Point(60, 11)
        Me.lblKPI_target_show_18.Name = "lblKPI_target_show_18"
        Me.lblKPI_target_show_18.Size = New System.Drawing.Size(135, 20)
        Me.lblKPI_target_show_18.TabIndex = 0
        Me.lblKPI_target_show_18.Text = "KPI"
        '
        'gpbKPI_show_6
        '
        Me.gpbKPI_show_6.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbKPI_show_6.BackColor = System.Drawing.Color.Transparent
        Me.gpbKPI_show_6.Controls.Add(Me.picKPI_trend_show6)
        Me.gpbKPI_show_6.Controls.Add(Me.lblKPI_text_show_6)
        Me.gpbKPI_show_6.Controls.Add(Me.picKPI_show_6)
        Me.gpbKPI_show_6.Controls.Add(Me.lblKPI_target_show_6)
        Me.gpbKPI_show_6.Location = New System.Drawing.Point(232, 273)
        Me.gpbKPI_show_6.Name = "gpbKPI_show_6"
        Me.gpbKPI_show_6.Size = New System.Drawing.Size(223, 84)
        Me.gpbKPI_show_6.TabIndex = 74
        Me.gpbKPI_show_6.TabStop = False
        '
        'picKPI_trend_show6
        '
        Me.picKPI_trend_show6.Image = CType(resources.GetObject("picKPI_trend_show6.Image"), System.Drawing.Image)
        Me.picKPI_trend_show6.Location = New System.Drawing.Point(6, 50)
        Me.picKPI_trend_show6.Name = "picKPI_trend_show6"
        Me.picKPI_trend_show6.Size = New System.Drawing.Size(32, 32)
        Me.picKPI_trend_show6.TabIndex = 4
        Me.picKPI_trend_show6.TabStop = False
        '
        'lblKPI_text_show_6
        '
        Me.lblKPI_text_show_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKPI_text_show_6.Location = New System.Drawing.Point(60, 35)
        Me.lblKPI_text_show_6.Name = "lblKPI_text_show_6"
        Me.lblKPI_text_show_6.Size = New System.Drawing.Size(135, 38)
        Me.lblKPI_text_show_6.TabIndex = 2
        Me.lblKPI_text_show_6.Text = "KPI"
        '
        'picKPI_show_6
        '
        Me.picKPI_show_6.Image = CType(resources.GetObject("picKPI_show_6.Image"), System.Drawing.Image)
        Me.picKPI_show_6.Location = New System.Drawing.Point(6, 12)
        Me.picKPI_show_6.Name = "picKPI_show_6"
        Me.picKPI_show_6.Size = New System.Drawing.Size(32, 32)
        Me.picKPI_show_6.TabIndex = 1
        Me.picKPI_show_6.TabStop = False
        '
        'lblKPI_target_show_6
        '
        Me.lblKPI_target_show_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKPI_target_show_6.Location = New System.Drawing.Point(60, 11)
        Me.lblKPI_target_show_6.Name = "lblKPI_target_show_6"
        Me.lblKPI_target_show_6.Size = New System.Drawing.Size(135, 20)
        Me.lblKPI_target_show_6.TabIndex = 0
        Me.lblKPI_target_show_6.Text = "KPI"
        '
        'gpbKPI_show_17
        '
        Me.gpbKPI_show_17.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbKPI_show_17.BackColor = System.Drawing.Color.Transparent
        Me.gpbKPI_show_17.Controls.Add(Me.picKPI_trend_show17)
        Me.gpbKPI_show_17.Controls.Add(Me.lblKPI_text_show_17)
        Me.gpbKPI_show_17.Controls.Add(Me.picKPI_show_17)
        Me.gpbKPI_show_17.Controls.Add(Me.lblKPI_target_show_17)
        Me.gpbKPI_show_17.Location = New System.Drawing.Point(3, 543)
        Me.gpbKPI_show_17.Name = "gpbKPI_show_17"
        Me.gpbKPI_show_17.Size = New System.Drawing.Size(223, 91)
        Me.gpbKPI_show_17.TabIndex = 73
        Me.gpbKPI_show_17.TabStop = False
        '
        'picKPI_trend_show17
        '
        Me.picKPI_trend_show17.Image = CType(resources.GetObject("picKPI_trend_show17.Image"), System.Drawing.Image)
        Me.picKPI_trend_show17.Location = New System.Drawing.Point(6, 50)
        Me.picKPI_trend_show17.Name = "picKPI_trend_show17"
        Me.picKPI_trend_show17.Size = New System.Drawing.Size(32, 32)
        Me.picKPI_trend_show17.TabIndex = 4
        Me.picKPI_trend_show17.TabStop = False
        '
        'lblKPI_text_show_17
        '
        Me.lblKPI_text_show_17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKPI_text_show_17.Location = New System.Drawing.Point(60, 35)
        Me.lblKPI_text_show_17.Name = "lblKPI_text_show_17"
        Me.lblKPI_text_show_17.Size = New System.Drawing.Size(135, 38)
        Me.lblKPI_text_show_17.TabIndex = 2
        Me.lblKPI_text_show_17.Text = "KPI"
        '
        'picKPI_show_17
        '
        Me.picKPI_show_17.Image = CType(resources.GetObject("picKPI_show_17.Image"), System.Drawing.Image)
        Me.picKPI_show_17.Location = New System.Drawing.Point(6, 12)
        Me.picKPI_show_17.Name = "picKPI_show_17"
        Me.picKPI_show_17.Size = New System.Drawing.Size(32, 32)
        Me.picKPI_show_17.TabIndex = 1
        Me.picKPI_show_17.TabStop = False
        '
        'lblKPI_target_show_17
        '
        Me.lblKPI_target_show_17.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKPI_target_show_17.Location = New System.Drawing.Point(60, 11)
        Me.lblKPI_target_show_17.Name = "lblKPI_target_show_17"
        Me.lblKPI_target_show_17.Size = New System.Drawing.Size(135, 20)
        Me.lblKPI_target_show_17.TabIndex = 0
        Me.lblKPI_target_show_17.Text = "KPI"
        '
        'gpbKPI_show_16
        '
        Me.gpbKPI_show_16.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbKPI_show_16.BackColor = System.Drawing.Color.Transparent
        Me.gpbKPI_show_16.Controls.Add(Me.picKPI_trend_show16)
        Me.gpbKPI_show_16.Controls.Add(Me.lblKPI_text_show_16)
        Me.gpbKPI_show_16.Controls.Add(Me.picKPI_show_16)
        Me.gpbKPI_show_16.Controls.Add(Me.lblKPI_target_show_16)
        Me.gpbKPI_show_16.Location = New System.Drawing.Point(690, 453)
        Me.gpbKPI_show_16.Name = "gpbKPI_show_16"
        Me.gpbKPI_show_16.Size = New System.Drawing.Size(223, 84)
        Me.gpbKPI_show_16.TabIndex = 80
        Me.gpbKPI_show_16.TabStop = False
        '
        'picKPI_trend_show16
        '
        Me.picKPI_trend_show16.Image = CType(resources.GetObject("picKPI_trend_show16.Image"), System.Drawing.Image)
        Me.picKPI_trend_show16.Location = New System.Drawing.Point(6, 50)
        Me.picKPI_trend_show16.Name = "picKPI_trend_show16"
        Me.picKPI_trend_show16.Size = New System.Drawing.Size(32, 32)
        Me.picKPI_trend_show16.TabIndex = 4
        Me.picKPI_trend_show16.TabStop = False
        '
        'lblKPI_text_show_16
        '
        Me.lblKPI_text_show_16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKPI_text_show_16.Location = New System.Drawing.Point(60, 35)
        Me.lblKPI_text_show_16.Name = "lblKPI_text_show_16"
        Me.lblKPI_text_show_16.Size = New System.Drawing.Size(135, 38)
        Me.lblKPI_text_show_16.TabIndex = 2
        Me.lblKPI_text_show_16.Text = "KPI"
        '
        'picKPI_show_16
        '
        Me.picKPI_show_16.Image = CType(resources.GetObject("picKPI_show_16.Image"), System.Drawing.Image)
        Me.picKPI_show_16.Location = New System.Drawing.Point(6, 12)
        Me.picKPI_show_16.Name = "picKPI_show_16"
        Me.picKPI_show_16.Size = New System.Drawing.Size(32, 32)
        Me.picKPI_show_16.TabIndex = 1
        Me.picKPI_show_16.TabStop = False
        '
        'lblKPI_target_show_16
        '
        Me.lblKPI_target_show_16.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKPI_target_show_16.Location = New System.Drawing.Point(60, 11)
        Me.lblKPI_target_show_16.Name = "lblKPI_target_show_16"
        Me.lblKPI_target_show_16.Size = New System.Drawing.Size(135, 20)
        Me.lblKPI_target_show_16.TabIndex = 0
        Me.lblKPI_target_show_16.Text = "KPI"
        '
        'gpbKPI_show_7
        '
        Me.gpbKPI_show_7.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbKPI_show_7.BackColor = System.Drawing.Color.Transparent
        Me.gpbKPI_show_7.Controls.Add(Me.picKPI_trend_show7)
        Me.gpbKPI_show_7.Controls.Add(Me.lblKPI_text_show_7)
        Me.gpbKPI_show_7.Controls.Add(Me.picKPI_show_7)
        Me.gpbKPI_show_7.Controls.Add(Me.lblKPI_target_show_7)
        Me.gpbKPI_show_7.Location = New System.Drawing.Point(461, 273)
        Me.gpbKPI_show_7.Name = "gpbKPI_show_7"
        Me.gpbKPI_show_7.Size = New System.Drawing.Size(223, 84)
        Me.gpbKPI_show_7.TabIndex = 73
        Me.gpbKPI_show_7.TabStop = False
        '
        'picKPI_trend_show7
        '
        Me.picKPI_trend_show7.Image = CType(resources.GetObject("picKPI_trend_show7.Image"), System.Drawing.Image)
        Me.picKPI_trend_show7.Location = New System.Drawing.Point(6, 50)
        Me.picKPI_trend_show7.Name = "picKPI_trend_show7"
        Me.picKPI_trend_show7.Size = New System.Drawing.Size(32, 32)
        Me.picKPI_trend_show7.TabIndex = 4
        Me.picKPI_trend_show7.TabStop = False
        '
        'lblKPI_text_show_7
        '
        Me.lblKPI_text_show_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKPI_text_show_7.Location = New System.Drawing.Point(60, 35)
        Me.lblKPI_text_show_7.Name = "lblKPI_text_show_7"
        Me.lblKPI_text_show_7.Size = New System.Drawing.Size(135, 38)
        Me.lblKPI_text_show_7.TabIndex = 2
        Me.lblKPI_text_show_7.Text = "KPI"
        '
        'picKPI_show_7
        '
        Me.picKPI_show_7.Image = CType(resources.GetObject("picKPI_show_7.Image"), System.Drawing.Image)
        Me.picKPI_show_7.Location = New System.Drawing.Point(6, 12)
        Me.picKPI_show_7.Name = "picKPI_show_7"
        Me.picKPI_show_7.Size = New System.Drawing.Size(32, 32)
        Me.picKPI_show_7.TabIndex = 1
        Me.picKPI_show_7.TabStop = False
        '
        'lblKPI_target_show_7
        '
        Me.lblKPI_target_show_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKPI_target_show_7.Location = New System.Drawing.Point(60, 11)
        Me.lblKPI_target_show_7.Name = "lblKPI_target_show_7"
        Me.lblKPI_target_show_7.Size = New System.Drawing.Size(135, 20)
        Me.lblKPI_target_show_7.TabIndex = 0
        Me.lblKPI_target_show_7.Text = "KPI"
        '
        'gpbKPI_show_15
        '
        Me.gpbKPI_show_15.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbKPI_show_15.BackColor = System.Drawing.Color.Transparent
        Me.gpbKPI_show_15.Controls.Add(Me.picKPI_trend_show15)
        Me.gpbKPI_show_15.Controls.Add(Me.lblKPI_text_show_15)
        Me.gpbKPI_show_15.Controls.Add(Me.picKPI_show_15)
        Me.gpbKPI_show_15.Controls.Add(Me.lblKPI_target_show_15)
        Me.gpbKPI_show_15.Location = New System.Drawing.Point(461, 453)
        Me.gpbKPI_show_15.Name = "gpbKPI_show_15"
        Me.gpbKPI_show_15.Size = New System.Drawing.Size(223, 84)
        Me.gpbKPI_show_15.TabIndex = 79
        Me.gpbKPI_show_15.TabStop = False
        '
        'picKPI_trend_show15
        '
        Me.picKPI_trend_show15.Image = CType(resources.GetObject("picKPI_trend_show15.Image"), System.Drawing.Image)
        Me.picKPI_trend_show15.Location = New System.Drawing.Point(6, 50)
        Me.picKPI_trend_show15.Name = "picKPI_trend_show15"
        Me.picKPI_trend_show15.Size = New System.Drawing.Size(32, 32)
        Me.picKPI_trend_show15.TabIndex = 4
        Me.picKPI_trend_show15.TabStop = False
        '
        'lblKPI_text_show_15
        '
        Me.lblKPI_text_show_15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKPI_text_show_15.Location = New System.Drawing.Point(60, 35)
        Me.lblKPI_text_show_15.Name = "lblKPI_text_show_15"
        Me.lblKPI_text_show_15.Size = New System.Drawing.Size(135, 38)
        Me.lblKPI_text_show_15.TabIndex = 2
        Me.lblKPI_text_show_15.Text = "KPI"
        '
        'picKPI_show_15
        '
        Me.picKPI_show_15.Image = CType(resources.GetObject("picKPI_show_15.Image"), System.Drawing.Image)
        Me.picKPI_show_15.Location = New System.Drawing.Point(6, 12)
        Me.picKPI_show_15.Name = "picKPI_show_15"
        Me.picKPI_show_15.Size = New System.Drawing.Size(32, 32)
        Me.picKPI_show_15.TabIndex = 1
        Me.picKPI_show_15.TabStop = False
        '
        'lblKPI_target_show_15
        '
        Me.lblKPI_target_show_15.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKPI_target_show_15.Location = New System.Drawing.Point(60, 11)
        Me.lblKPI_target_show_15.Name = "lblKPI_target_show_15"
        Me.lblKPI_target_show_15.Size = New System.Drawing.Size(135, 20)
        Me.lblKPI_target_show_15.TabIndex = 0
        Me.lblKPI_target_show_15.Text = "KPI"
        '
        'gpbKPI_show_8
        '
        Me.gpbKPI_show_8.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbKPI_show_8.BackColor = System.Drawing.Color.Transparent
        Me.gpbKPI_show_8.Controls.Add(Me.picKPI_trend_show8)
        Me.gpbKPI_show_8.Controls.Add(Me.lblKPI_text_show_8)
        Me.gpbKPI_show_8.Controls.Add(Me.picKPI_show_8)
        Me.gpbKPI_show_8.Controls.Add(Me.lblKPI_target_show_8)
        Me.gpbKPI_show_8.Location = New System.Drawing.Point(690, 273)
        Me.gpbKPI_show_8.Name = "gpbKPI_show_8"
        Me.gpbKPI_show_8.Size = New System.Drawing.Size(223, 84)
        Me.gpbKPI_show_8.TabIndex = 73
        Me.gpbKPI_show_8.TabStop = False
        '
        'picKPI_trend_show8
        '
        Me.picKPI_trend_show8.Image = CType(resources.GetObject("picKPI_trend_show8.Image"), System.Drawing.Image)
        Me.picKPI_trend_show8.Location = New System.Drawing.Point(6, 50)
        Me.picKPI_trend_show8.Name = "picKPI_trend_show8"
        Me.picKPI_trend_show8.Size = New System.Drawing.Size(32, 32)
        Me.picKPI_trend_show8.TabIndex = 4
        Me.picKPI_trend_show8.TabStop = False
        '
        'lblKPI_text_show_8
        '
        Me.lblKPI_text_show_8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKPI_text_show_8.Location = New System.Drawing.Point(60, 35)
        Me.lblKPI_text_show_8.Name = "lblKPI_text_show_8"
        Me.lblKPI_text_show_8.Size = New System.Drawing.Size(135, 38)
        Me.lblKPI_text_show_8.TabIndex = 2
        Me.lblKPI_text_show_8.Text = "KPI"
        '
        'picKPI_show_8
        '
        Me.picKPI_show_8.Image = CType(resources.GetObject("picKPI_show_8.Image"), System.Drawing.Image)
        Me.picKPI_show_8.Location = New System.Drawing.Point(6, 12)
        Me.picKPI_show_8.Name = "picKPI_show_8"
        Me.picKPI_show_8.Size = New System.Drawing.Size(32, 32)
        Me.picKPI_show_8.TabIndex = 1
        Me.picKPI_show_8.TabStop = False
        '
        'lblKPI_target_show_8
        '
        Me.lblKPI_target_show_8.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKPI_target_show_8.Location = New System.Drawing.Point(60, 11)
        Me.lblKPI_target_show_8.Name = "lblKPI_target_show_8"
        Me.lblKPI_target_show_8.Size = New System.Drawing.Size(135, 20)
        Me.lblKPI_target_show_8.TabIndex = 0
        Me.lblKPI_target_show_8.Text = "KPI"
        '
        'gpbKPI_show_14
        '
        Me.gpbKPI_show_14.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbKPI_show_14.BackColor = System.Drawing.Color.Transparent
        Me.gpbKPI_show_14.Controls.Add(Me.picKPI_trend_show14)
        Me.gpbKPI_show_14.Controls.Add(Me.lblKPI_text_show_14)
        Me.gpbKPI_show_14.Controls.Add(Me.picKPI_show_14)
        Me.gpbKPI_show_14.Controls.Add(Me.lblKPI_target_show_14)
        Me.gpbKPI_show_14.Location = New System.Drawing.Point(232, 453)
        Me.gpbKPI_show_14.Name = "gpbKPI_show_14"
        Me.gpbKPI_show_14.Size = New System.Drawing.Size(223, 84)
        Me.gpbKPI_show_14.TabIndex = 78
        Me.gpbKPI_show_14.TabStop = False
        '
        'picKPI_trend_show14
        '
        Me.picKPI_trend_show14.Image = CType(resources.GetObject("picKPI_trend_show14.Image"), System.Drawing.Image)
        Me.picKPI_trend_show14.Location = New System.Drawing.Point(6, 50)
        Me.picKPI_trend_show14.Name = "picKPI_trend_show14"
        Me.picKPI_trend_show14.Size = New System.Drawing.Size(32, 32)
        Me.picKPI_trend_show14.TabIndex = 4
        Me.picKPI_trend_show14.TabStop = False
        '
        'lblKPI_text_show_14
        '
        Me.lblKPI_text_show_14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKPI_text_show_14.Location = New System.Drawing.Point(60, 35)
        Me.lblKPI_text_show_14.Name = "lblKPI_text_show_14"
        Me.lblKPI_text_show_14.Size = New System.Drawing.Size(135, 38)
        Me.lblKPI_text_show_14.TabIndex = 2
        Me.lblKPI_text_show_14.Text = "KPI"
        '
        'picKPI_show_14
        '
        Me.picKPI_show_14.Image = CType(resources.GetObject("picKPI_show_14.Image"), System.Drawing.Image)
        Me.picKPI_show_14.Location = New System.Drawing.Point(6, 12)
        Me.picKPI_show_14.Name = "picKPI_show_14"
        Me.picKPI_show_14.Size = New System.Drawing.Size(32, 32)
        Me.picKPI_show_14.TabIndex = 1
        Me.picKPI_show_14.TabStop = False
        '
        'lblKPI_target_show_14
        '
        Me.lblKPI_target_show_14.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKPI_target_show_14.Location = New System.Drawing.Point(60, 11)
        Me.lblKPI_target_show_14.Name = "lblKPI_target_show_14"
        Me.lblKPI_target_show_14.Size = New System.Drawing.Size(135, 20)
        Me.lblKPI_target_show_14.TabIndex = 0
        Me.lblKPI_target_show_14.Text = "KPI"
        '
        'gpbKPI_show_9
        '
        Me.gpbKPI_show_9.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbKPI_show_9.BackColor = System.Drawing.Color.Transparent
        Me.gpbKPI_show_9.Controls.Add(Me.picKPI_trend_show9)
        Me.gpbKPI_show_9.Controls.Add(Me.lblKPI_text_show_9)
        Me.gpbKPI_show_9.Controls.Add(Me.picKPI_show_9)
        Me.gpbKPI_show_9.Controls.Add(Me.lblKPI_target_show_9)
        Me.gpbKPI_show_9.Location = New System.Drawing.Point(3, 363)
        Me.gpbKPI_show_9.Name = "gpbKPI_show_9"
        Me.gpbKPI_show_9.Size = New System.Drawing.Size(223, 84)
        Me.gpbKPI_show_9.TabIndex = 73
        Me.gpbKPI_show_9.TabStop = False
        '
        'picKPI_trend_show9
        '
        Me.picKPI_trend_show9.Image = CType(resources.GetObject("picKPI_trend_show9.Image"), System.Drawing.Image)
        Me.picKPI_trend_show9.Location = New System.Drawing.Point(6, 50)
        Me.picKPI_trend_show9.Name = "picKPI_trend_show9"
        Me.picKPI_trend_show9.Size = New System.Drawing.Size(32, 32)
        Me.picKPI_trend_show9.TabIndex = 4
        Me.picKPI_trend_show9.TabStop = False
        '
        'lblKPI_text_show_9
        '
        Me.lblKPI_text_show_9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKPI_text_show_9.Location = New System.Drawing.Point(60, 35)
        Me.lblKPI_text_show_9.Name = "lblKPI_text_show_9"
        Me.lblKPI_text_show_9.Size = New System.Drawing.Size(135, 38)
        Me.lblKPI_text_show_9.TabIndex = 2
        Me.lblKPI_text_show_9.Text = "KPI"
        '
        'picKPI_show_9
        '
        Me.picKPI_show_9.Image = CType(resources.GetObject("picKPI_show_9.Image"), System.Drawing.Image)
        Me.picKPI_show_9.Location = New System.Drawing.Point(6, 12)
        Me.picKPI_show_9.Name = "picKPI_show_9"
        Me.picKPI_show_9.Size = New System.Drawing.Size(32, 32)
        Me.picKPI_show_9.TabIndex = 1
        Me.picKPI_show_9.TabStop = False
        '
        'lblKPI_target_show_9
        '
        Me.lblKPI_target_show_9.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKPI_target_show_9.Location = New System.Drawing.Point(60, 11)
        Me.lblKPI_target_show_9.Name = "lblKPI_target_show_9"
        Me.lblKPI_target_show_9.Size = New System.Drawing.Size(135, 20)
        Me.lblKPI_target_show_9.TabIndex = 0
        Me.lblKPI_target_show_9.Text = "KPI"
        '
        'gpbKPI_show_12
        '
        Me.gpbKPI_show_12.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbKPI_show_12.BackColor = System.Drawing.Color.Transparent
        Me.gpbKPI_show_12.Controls.Add(Me.picKPI_trend_show12)
        Me.gpbKPI_show_12.Controls.Add(Me.lblKPI_text_show_12)
        Me.gpbKPI_show_12.Controls.Add(Me.picKPI_show_12)
        Me.gpbKPI_show_12.Controls.Add(Me.lblKPI_target_show_12)
        Me.gpbKPI_show_12.Location = New System.Drawing.Point(690, 363)
        Me.gpbKPI_show_12.Name = "gpbKPI_show_12"
        Me.gpbKPI_show_12.Size = New System.Drawing.Size(223, 84)
        Me.gpbKPI_show_12.TabIndex = 77
        Me.gpbKPI_show_12.TabStop = False
        '
        'picKPI_trend_show12
        '
        Me.picKPI_trend_show12.Image = CType(resources.GetObject("picKPI_trend_show12.Image"), System.Drawing.Image)
        Me.picKPI_trend_show12.Location = New System.Drawing.Point(6, 50)
        Me.picKPI_trend_show12.Name = "picKPI_trend_show12"
        Me.picKPI_trend_show12.Size = New System.Drawing.Size(32, 32)
        Me.picKPI_trend_show12.TabIndex = 4
        Me.picKPI_trend_show12.TabStop = False
        '
        'lblKPI_text_show_12
        '
        Me.lblKPI_text_show_12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKPI_text_show_12.Location = New System.Drawing.Point(60, 35)
        Me.lblKPI_text_show_12.Name = "lblKPI_text_show_12"
        Me.lblKPI_text_show_12.Size = New System.Drawing.Size(135, 38)
        Me.lblKPI_text_show_12.TabIndex = 2
        Me.lblKPI_text_show_12.Text = "KPI"
        '
        'picKPI_show_12
        '
        Me.picKPI_show_12.Image = CType(resources.GetObject("picKPI_show_12.Image"), System.Drawing.Image)
        Me.picKPI_show_12.Location = New System.Drawing.Point(6, 12)
        Me.picKPI_show_12.Name = "picKPI_show_12"
        Me.picKPI_show_12.Size = New System.Drawing.Size(32, 32)
        Me.picKPI_show_12.TabIndex = 1
        Me.picKPI_show_12.TabStop = False
        '
        'lblKPI_target_show_12
        '
        Me.lblKPI_target_show_12.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKPI_target_show_12.Location = New System.Drawing.Point(60, 11)
        Me.lblKPI_target_show_12.Name = "lblKPI_target_show_12"
        Me.lblKPI_target_show_12.Size = New System.Drawing.Size(135, 20)
        Me.lblKPI_target_show_12.TabIndex = 0
        Me.lblKPI_target_show_12.Text = "KPI"
        '
        'gpbKPI_show_13
        '
        Me.gpbKPI_show_13.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbKPI_show_13.BackColor = System.Drawing.Color.Transparent
        Me.gpbKPI_show_13.Controls.Add(Me.picKPI_trend_show13)
        Me.gpbKPI_show_13.Controls.Add(Me.lblKPI_text_show_13)
        Me.gpbKPI_show_13.Controls.Add(Me.picKPI_show_13)
        Me.gpbKPI_show_13.Controls.Add(Me.lblKPI_target_show_13)
        Me.gpbKPI_show_13.Location = New System.Drawing.Point(3, 453)
        Me.gpbKPI_show_13.Name = "gpbKPI_show_13"
        Me.gpbKPI_show_13.Size = New System.Drawing.Size(223, 84)
        Me.gpbKPI_show_13.TabIndex = 73
        Me.gpbKPI_show_13.TabStop = False
        '
        'picKPI_trend_show13
        '
        Me.picKPI_trend_show13.Image = CType(resources.GetObject("picKPI_trend_show13.Image"), System.Drawing.Image)
        Me.picKPI_trend_show13.Location = New System.Drawing.Point(6, 50)
        Me.picKPI_trend_show13.Name = "picKPI_trend_show13"
        Me.picKPI_trend_show13.Size = New System.Drawing.Size(32, 32)
        Me.picKPI_trend_show13.TabIndex = 4
        Me.picKPI_trend_show13.TabStop = False
        '
        'lblKPI_text_show_13
        '
        Me.lblKPI_text_show_13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKPI_text_show_13.Location = New System.Drawing.Point(60, 35)
        Me.lblKPI_text_show_13.Name = "lblKPI_text_show_13"
        Me.lblKPI_text_show_13.Size = New System.Drawing.Size(135, 38)
        Me.lblKPI_text_show_13.TabIndex = 2
        Me.lblKPI_text_show_13.Text = "KPI"
        '
        'picKPI_show_13
        '
        Me.picKPI_show_13.Image = CType(resources.GetObject("picKPI_show_13.Image"), System.Drawing.Image)
        Me.picKPI_show_13.Location = New System.Drawing.Point(6, 12)
        Me.picKPI_show_13.Name = "picKPI_show_13"
        Me.picKPI_show_13.Size = New System.Drawing.Size(32, 32)
        Me.picKPI_show_13.TabIndex = 1
        Me.picKPI_show_13.TabStop = False
        '
        'lblKPI_target_show_13
        '
        Me.lblKPI_target_show_13.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKPI_target_show_13.Location = New System.Drawing.Point(60, 11)
        Me.lblKPI_target_show_13.Name = "lblKPI_target_show_13"
        Me.lblKPI_target_show_13.Size = New System.Drawing.Size(135, 20)
        Me.lblKPI_target_show_13.TabIndex = 0
        Me.lblKPI_target_show_13.Text = "KPI"
        '
        'gpbKPI_show_10
        '
        Me.gpbKPI_show_10.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbKPI_show_10.BackColor = System.Drawing.Color.Transparent
        Me.gpbKPI_show_10.Controls.Add(Me.picKPI_trend_show10)
        Me.gpbKPI_show_10.Controls.Add(Me.lblKPI_text_show_10)
        Me.gpbKPI_show_10.Controls.Add(Me.picKPI_show_10)
        Me.gpbKPI_show_10.Controls.Add(Me.lblKPI_target_show_10)
        Me.gpbKPI_show_10.Location = New System.Drawing.Point(232, 363)
        Me.gpbKPI_show_10.Name = "gpbKPI_show_10"
        Me.gpbKPI_show_10.Size = New System.Drawing.Size(223, 84)
        Me.gpbKPI_show_10.TabIndex = 75
        Me.gpbKPI_show_10.TabStop = False
        '
        'picKPI_trend_show10
        '
        Me.picKPI_trend_show10.Image = CType(resources.GetObject("picKPI_trend_show10.Image"), System.Drawing.Image)
        Me.picKPI_trend_show10.Location = New System.Drawing.Point(6, 50)
        Me.picKPI_trend_show10.Name = "picKPI_trend_show10"
        Me.picKPI_trend_show10.Size = New System.Drawing.Size(32, 32)
        Me.picKPI_trend_show10.TabIndex = 4
        Me.picKPI_trend_show10.TabStop = False
        '
        'lblKPI_text_show_10
        '
        Me.lblKPI_text_show_10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKPI_text_show_10.Location = New System.Drawing.Point(60, 35)
        Me.lblKPI_text_show_10.Name = "lblKPI_text_show_10"
        Me.lblKPI_text_show_10.Size = New System.Drawing.Size(135, 38)
        Me.lblKPI_text_show_10.TabIndex = 2
        Me.lblKPI_text_show_10.Text = "KPI"
        '
        'picKPI_show_10
        '
        Me.picKPI_show_10.Image = CType(resources.GetObject("picKPI_show_10.Image"), System.Drawing.Image)
        Me.picKPI_show_10.Location = New System.Drawing.Point(6, 12)
        Me.picKPI_show_10.Name = "picKPI_show_10"
        Me.picKPI_show_10.Size = New System.Drawing.Size(32, 32)
        Me.picKPI_show_10.TabIndex = 1
        Me.picKPI_show_10.TabStop = False
        '
        'lblKPI_target_show_10
        '
        Me.lblKPI_target_show_10.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKPI_target_show_10.Location = New System.Drawing.Point(60, 11)
        Me.lblKPI_target_show_10.Name = "lblKPI_target_show_10"
        Me.lblKPI_target_show_10.Size = New System.Drawing.Size(135, 20)
        Me.lblKPI_target_show_10.TabIndex = 0
        Me.lblKPI_target_show_10.Text = "KPI"
        '
        'gpbKPI_show_11
        '
        Me.gpbKPI_show_11.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbKPI_show_11.BackColor = System.Drawing.Color.Transparent
        Me.gpbKPI_show_11.Controls.Add(Me.picKPI_trend_show11)
        Me.gpbKPI_show_11.Controls.Add(Me.lblKPI_text_show_11)
        Me.gpbKPI_show_11.Controls.Add(Me.picKPI_show_11)
        Me.gpbKPI_show_11.Controls.Add(Me.lblKPI_target_show_11)
        Me.gpbKPI_show_11.Location = New System.Drawing.Point(461, 363)
        Me.gpbKPI_show_11.Name = "gpbKPI_show_11"
        Me.gpbKPI_show_11.Size = New System.Drawing.Size(223, 84)
        Me.gpbKPI_show_11.TabIndex = 76
        Me.gpbKPI_show_11.TabStop = False
        '
        'picKPI_trend_show11
        '
        Me.picKPI_trend_show11.Image = CType(resources.GetObject("picKPI_trend_show11.Image"), System.Drawing.Image)
        Me.picKPI_trend_show11.Location = New System.Drawing.Point(6, 50)
        Me.picKPI_trend_show11.Name = "picKPI_trend_show11"
        Me.picKPI_trend_show11.Size = New System.Drawing.Size(32, 32)
        Me.picKPI_trend_show11.TabIndex = 4
        Me.picKPI_trend_show11.TabStop = False
        '
        'lblKPI_text_show_11
        '
        Me.lblKPI_text_show_11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKPI_text_show_11.Location = New System.Drawing.Point(60, 35)
        Me.lblKPI_text_show_11.Name = "lblKPI_text_show_11"
        Me.lblKPI_text_show_11.Size = New System.Drawing.Size(135, 38)
        Me.lblKPI_text_show_11.TabIndex = 2
        Me.lblKPI_text_show_11.Text = "KPI"
        '
        'picKPI_show_11
        '
        Me.picKPI_show_11.Image = CType(resources.GetObject("picKPI_show_11.Image"), System.Drawing.Image)
        Me.picKPI_show_11.Location = New System.Drawing.Point(6, 12)
        Me.picKPI_show_11.Name = "picKPI_show_11"
        Me.picKPI_show_11.Size = New System.Drawing.Size(32, 32)
        Me.picKPI_show_11.TabIndex = 1
        Me.picKPI_show_11.TabStop = False
        '
        'lblKPI_target_show_11
        '
        Me.lblKPI_target_show_11.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKPI_target_show_11.Location = New System.Drawing.Point(60, 11)
        Me.lblKPI_target_show_11.Name = "lblKPI_target_show_11"
        Me.lblKPI_target_show_11.Size = New System.Drawing.Size(135, 20)
        Me.lblKPI_target_show_11.TabIndex = 0
        Me.lblKPI_target_show_11.Text = "KPI"
        '
        'gpbKPI_show_head
        '
        Me.gpbKPI_show_head.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbKPI_show_head.BackColor = System.Drawing.Color.Transparent
        Me.gpbKPI_show_head.Controls.Add(Me.picKPI_show)
        Me.gpbKPI_show_head.Controls.Add(Me.lblKPI_show_head)
        Me.gpbKPI_show_head.Location = New System.Drawing.Point(1, 1)
        Me.gpbKPI_show_head.Name = "gpbKPI_show_head"
        Me.gpbKPI_show_head.Size = New System.Drawing.Size(1020, 35)
        Me.gpbKPI_show_head.TabIndex = 71
        Me.gpbKPI_show_head.TabStop = False
        '
        'picKPI_show
        '
        Me.picKPI_show.Image = CType(resources.GetObject("picKPI_show.Image"), System.Drawing.Image)
        Me.picKPI_show.Location = New System.Drawing.Point(8, 9)
        Me.picKPI_show.Name = "picKPI_show"
        Me.picKPI_show.Size = New System.Drawing.Size(24, 25)
        Me.picKPI_show.TabIndex = 1
        Me.picKPI_show.TabStop = False
        '
        'lblKPI_show_head
        '
        Me.lblKPI_show_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKPI_show_head.Location = New System.Drawing.Point(34, 10)
        Me.lblKPI_show_head.Name = "lblKPI_show_head"
        Me.lblKPI_show_head.Size = New System.Drawing.Size(508, 20)
        Me.lblKPI_show_head.TabIndex = 0
        Me.lblKPI_show_head.Text = "KPI"
        '
        'tabpKPI_edit
        '
        Me.tabpKPI_edit.Controls.Add(Me.gpbKPI_edit_save)
        Me.tabpKPI_edit.Controls.Add(Me.gpbKPI_edit_head)
        Me.tabpKPI_edit.Location = New System.Drawing.Point(4, 22)
        Me.tabpKPI_edit.Name = "tabpKPI_edit"
        Me.tabpKPI_edit.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpKPI_edit.Size = New System.Drawing.Size(1020, 713)
        Me.tabpKPI_edit.TabIndex = 1
        Me.tabpKPI_edit.Text = "KPI edit"
        Me.tabpKPI_edit.UseVisualStyleBackColor = True
        '
        'gpbKPI_edit_save
        '
        Me.gpbKPI_edit_save.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbKPI_edit_save.BackColor = System.Drawing.Color.Transparent
        Me.gpbKPI_edit_save.Controls.Add(Me.btnKPI_edit_edit)
        Me.gpbKPI_edit_save.Controls.Add(Me.lblKPI_edit_target)
        Me.gpbKPI_edit_save.Controls.Add(Me.txtKPI_edit_target)
        Me.gpbKPI_edit_save.Controls.Add(Me.gpbEdit_show_kpi)
        Me.gpbKPI_edit_save.Controls.Add(Me.gpbKPI_edit)
        Me.gpbKPI_edit_save.Controls.Add(Me.btnKPI_edit_delete)
        Me.gpbKPI_edit_save.Controls.Add(Me.btnKPI_edit_document)
        Me.gpbKPI_edit_save.Controls.Add(Me.lblKPI_edit_formula)
        Me.gpbKPI_edit_save.Controls.Add(Me.lblKPI_edit_value_heading_z)
        Me.gpbKPI_edit_save.Controls.Add(Me.txtKPI_edit_value_z)
        Me.gpbKPI_edit_save.Controls.Add(Me.lblKPI_edit_value_heading_y)
        Me.gpbKPI_edit_save.Controls.Add(Me.txtKPI_edit_value_y)
        Me.gpbKPI_edit_save.Controls.Add(Me.lblKPI_edit_value_heading_x)
        Me.gpbKPI_edit_save.Controls.Add(Me.txtKPI_edit_value_x)
        Me.gpbKPI_edit_save.Controls.Add(Me.lblKPI_edit_value_heading_w)
        Me.gpbKPI_edit_save.Controls.Add(Me.txtKPI_edit_value_w)
        Me.gpbKPI_edit_save.Controls.Add(Me.lblKPI_edit_note)
        Me.gpbKPI_edit_save.Controls.Add(Me.txtKPI_edit_note)
        Me.gpbKPI_edit_save.Controls.Add(Me.lblKPI_edit_unit)
        Me.gpbKPI_edit_save.Controls.Add(Me.lblKPI_edit_chosen_KPI)
        Me.gpbKPI_edit_save.Controls.Add(Me.btnKPI_edit_update)
        Me.gpbKPI_edit_save.Controls.Add(Me.lblKPI_edit_symbol)
        Me.gpbKPI_edit_save.Controls.Add(Me.lblKPI_edit_value)
        Me.gpbKPI_edit_save.Controls.Add(Me.dgvKPI_edit)
        Me.gpbKPI_edit_save.Controls.Add(Me.txtKPI_edit_value)
        Me.gpbKPI_edit_save.Location = New System.Drawing.Point(1, 37)
        Me.gpbKPI_edit_save.Name = "gpbKPI_edit_save"
        Me.gpbKPI_edit_save.Size = New System.Drawing.Size(874, 670)
        Me.gpbKPI_edit_save.TabIndex = 169
        Me.gpbKPI_edit_save.TabStop = False
        '
        'btnKPI_edit_edit
        '
        Me.btnKPI_edit_edit.Location = New System.Drawing.Point(741, 421)
        Me.btnKPI_edit_edit.Name = "btnKPI_edit_edit"
        Me.btnKPI_edit_edit.Size = New System.Drawing.Size(90, 25)
        Me.btnKPI_edit_edit.TabIndex = 171
        Me.btnKPI_edit_edit.Text = "Edit"
        Me.btnKPI_edit_edit.UseVisualStyleBackColor = True
        '
        'lblKPI_edit_target
        '
        Me.lblKPI_edit_target.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKPI_edit_target.Location = New System.Drawing.Point(352, 521)
        Me.lblKPI_edit_target.Name = "lblKPI_edit_target"
        Me.lblKPI_edit_target.Size = New System.Drawing.Size(100, 19)
        Me.lblKPI_edit_target.TabIndex = 194
        Me.lblKPI_edit_target.Text = "Target"
        '
        'txtKPI_edit_target
        '
        Me.txtKPI_edit_target.Location = New System.Drawing.Point(472, 520)
        Me.txtKPI_edit_target.MaxLength = 20
        Me.txtKPI_edit_target.Name = "txtKPI_edit_target"
        Me.txtKPI_edit_target.Size = New System.Drawing.Size(156, 20)
        Me.txtKPI_edit_target.TabIndex = 193
        '
        'gpbEdit_show_kpi
        '
        Me.gpbEdit_show_kpi.Controls.Add(Me.gpbKPI_edit_show)
        Me.gpbEdit_show_kpi.Location = New System.Drawing.Point(712, 7)
        Me.gpbEdit_show_kpi.Name = "gpbEdit_show_kpi"
        Me.gpbEdit_show_kpi.Size = New System.Drawing.Size(156, 75)
        Me.gpbEdit_show_kpi.TabIndex = 192
        Me.gpbEdit_show_kpi.TabStop = False
        '
        'gpbKPI_edit_show
        '
        Me.gpbKPI_edit_show.Location = New System.Drawing.Point(15, 28)
        Me.gpbKPI_edit_show.Name = "gpbKPI_edit_show"
        Me.gpbKPI_edit_show.Size = New System.Drawing.Size(135, 25)
        Me.gpbKPI_edit_show.TabIndex = 173
        Me.gpbKPI_edit_show.Text = "Show KPI"
        Me.gpbKPI_edit_show.UseVisualStyleBackColor = True
        '
        'gpbKPI_edit
        '
        Me.gpbKPI_edit.Controls.Add(Me.cmbKPI_edit_type)
        Me.gpbKPI_edit.Controls.Add(Me.lblKPI_edit_date)
        Me.gpbKPI_edit.Controls.Add(Me.cmbKPI_edit_date)
        Me.gpbKPI_edit.Controls.Add(Me.btnKPI_edit_show)
        Me.gpbKPI_edit.Controls.Add(Me.lblKPI_edit_type)
        Me.gpbKPI_edit.Controls.Add(Me.cmbKPI_edit_owner)
        Me.gpbKPI_edit.Controls.Add(Me.lblKPI_edit_owner)
        Me.gpbKPI_edit.Location = New System.Drawing.Point(5, 8)
        Me.gpbKPI_edit.Name = "gpbKPI_edit"
        Me.gpbKPI_edit.Size = New System.Drawing.Size(698, 74)
        Me.gpbKPI_edit.TabIndex = 191
        Me.gpbKPI_edit.TabStop = False
        '
        'cmbKPI_edit_type
        '
        Me.cmbKPI_edit_type.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbKPI_edit_type.FormattingEnabled = True
        Me.cmbKPI_edit_type.Location = New System.Drawing.Point(129, 14)
        Me.cmbKPI_edit_type.Name = "cmbKPI_edit_type"
        Me.cmbKPI_edit_type.Size = New System.Drawing.Size(156, 21)
        Me.cmbKPI_edit_type.TabIndex = 159
        '
        'lblKPI_edit_date
        '
        Me.lblKPI_edit_date.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKPI_edit_date.Location = New System.Drawing.Point(10, 42)
        Me.lblKPI_edit_date.Name = "lblKPI_edit_date"
        Me.lblKPI_edit_date.Size = New System.Drawing.Size(100, 19)
        Me.lblKPI_edit_date.TabIndex = 162
        Me.lblKPI_edit_date.Text = "Date"
        '
        'cmbKPI_edit_date
        '
        Me.cmbKPI_edit_date.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbKPI_edit_date.FormattingEnabled = True
        Me.cmbKPI_edit_date.Location = New System.Drawing.Point(129, 41)
        Me.cmbKPI_edit_date.Name = "cmbKPI_edit_date"
        Me.cmbKPI_edit_date.Size = New System.Drawing.Size(156, 21)
        Me.cmbKPI_edit_date.TabIndex = 160
        '
        'btnKPI_edit_show
        '
        Me.btnKPI_edit_show.Location = New System.Drawing.Point(602, 27)
        Me.btnKPI_edit_show.Name = "btnKPI_edit_show"
        Me.btnKPI_edit_show.Size = New System.Drawing.Size(90, 25)
        Me.btnKPI_edit_show.TabIndex = 167
        Me.btnKPI_edit_show.Text = "Show"
        Me.btnKPI_edit_show.UseVisualStyleBackColor = True
        '
        'lblKPI_edit_type
        '
        Me.lblKPI_edit_type.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKPI_edit_type.Location = New System.Drawing.Point(10, 15)
        Me.lblKPI_edit_type.Name = "lblKPI_edit_type"
        Me.lblKPI_edit_type.Size = New System.Drawing.Size(100, 19)
        Me.lblKPI_edit_type.TabIndex = 161
        Me.lblKPI_edit_type.Text = "Type"
        '
        'cmbKPI_edit_owner
        '
        Me.cmbKPI_edit_owner.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbKPI_edit_owner.FormattingEnabled = True
        Me.cmbKPI_edit_owner.Location = New System.Drawing.Point(427, 14)
        Me.cmbKPI_edit_owner.Name = "cmbKPI_edit_owner"
        Me.cmbKPI_edit_owner.Size = New System.Drawing.Size(156, 21)
        Me.cmbKPI_edit_owner.TabIndex = 178
        '
        'lblKPI_edit_owner
        '
        Me.lblKPI_edit_owner.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKPI_edit_owner.Location = New System.Drawing.Point(308, 15)
        Me.lblKPI_edit_owner.Name = "lblKPI_edit_owner"
        Me.lblKPI_edit_owner.Size = New System.Drawing.Size(100, 19)
        Me.lblKPI_edit_owner.TabIndex = 179
        Me.lblKPI_edit_owner.Text = "Owner"
        '
        'btnKPI_edit_delete
        '
        Me.btnKPI_edit_delete.Location = New System.Drawing.Point(741, 517)
        Me.btnKPI_edit_delete.Name = "btnKPI_edit_delete"
        Me.btnKPI_edit_delete.Size = New System.Drawing.Size(90, 25)
        Me.btnKPI_edit_delete.TabIndex = 190
        Me.btnKPI_edit_delete.Text = "Radera"
        Me.btnKPI_edit_delete.UseVisualStyleBackColor = True
        '
        'btnKPI_edit_document
        '
        Me.btnKPI_edit_document.Location = New System.Drawing.Point(673, 595)
        Me.btnKPI_edit_document.Name = "btnKPI_edit_document"
        Me.btnKPI_edit_document.Size = New System.Drawing.Size(123, 25)
        Me.btnKPI_edit_document.TabIndex = 189
        Me.btnKPI_edit_document.Text = "Show instruction"
        Me.btnKPI_edit_document.UseVisualStyleBackColor = True
        '
        'lblKPI_edit_formula
        '
        Me.lblKPI_edit_formula.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKPI_edit_formula.Location = New System.Drawing.Point(3, 495)
        Me.lblKPI_edit_formula.Name = "lblKPI_edit_formula"
        Me.lblKPI_edit_formula.Size = New System.Drawing.Size(468, 19)
        Me.lblKPI_edit_formula.TabIndex = 188
        Me.lblKPI_edit_formula.Text = "Formula"
        '
        'lblKPI_edit_value_heading_z
        '
        Me.lblKPI_edit_value_heading_z.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKPI_edit_value_heading_z.Location = New System.Drawing.Point(477, 450)
        Me.lblKPI_edit_value_heading_z.Name = "lblKPI_edit_value_heading_z"
        Me.lblKPI_edit_value_heading_z.Size = New System.Drawing.Size(152, 19)
        Me.lblKPI_edit_value_heading_z.TabIndex = 187
        Me.lblKPI_edit_value_heading_z.Text = "Value heading z"
        '
        'txtKPI_edit_value_z
        '
        Me.txtKPI_edit_value_z.Location = New System.Drawing.Point(476, 472)
        Me.txtKPI_edit_value_z.MaxLength = 20
        Me.txtKPI_edit_value_z.Name = "txtKPI_edit_value_z"
        Me.txtKPI_edit_value_z.Size = New System.Drawing.Size(152, 20)
        Me.txtKPI_edit_value_z.TabIndex = 186
        '
        'lblKPI_edit_value_heading_y
        '
        Me.lblKPI_edit_value_heading_y.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKPI_edit_value_heading_y.Location = New System.Drawing.Point(319, 450)
        Me.lblKPI_edit_value_heading_y.Name = "lblKPI_edit_value_heading_y"
        Me.lblKPI_edit_value_heading_y.Size = New System.Drawing.Size(152, 19)
        Me.lblKPI_edit_value_heading_y.TabIndex = 185
        Me.lblKPI_edit_value_heading_y.Text = "Value heading y"
        '
        'txtKPI_edit_value_y
        '
        Me.txtKPI_edit_value_y.Location = New System.Drawing.Point(318, 472)
        Me.txtKPI_edit_value_y.MaxLength = 20
        Me.txtKPI_edit_value_y.Name = "txtKPI_edit_value_y"
        Me.txtKPI_edit_value_y.Size = New System.Drawing.Size(152, 20)
        Me.txtKPI_edit_value_y.TabIndex = 184
        '
        'lblKPI_edit_value_heading_x
        '
        Me.lblKPI_edit_value_heading_x.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKPI_edit_value_heading_x.Location = New System.Drawing.Point(161, 450)
        Me.lblKPI_edit_value_heading_x.Name = "lblKPI_edit_value_heading_x"
        Me.lblKPI_edit_value_heading_x.Size = New System.Drawing.Size(152, 19)
        Me.lblKPI_edit_value_heading_x.TabIndex = 183
        Me.lblKPI_edit_value_heading_x.Text = "Value heading x"
        '
        'txtKPI_edit_value_x
        '
        Me.txtKPI_edit_value_x.Location = New System.Drawing.Point(160, 472)
        Me.txtKPI_edit_value_x.MaxLength = 20
        Me.txtKPI_edit_value_x.Name = "txtKPI_edit_value_x"
        Me.txtKPI_edit_value_x.Size = New System.Drawing.Size(152, 20)
        Me.txtKPI_edit_value_x.TabIndex = 182
        '
        'lblKPI_edit_value_heading_w
        '
        Me.lblKPI_edit_value_heading_w.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKPI_edit_value_heading_w.Location = New System.Drawing.Point(3, 450)
        Me.lblKPI_edit_value_heading_w.Name = "lblKPI_edit_value_heading_w"
        Me.lblKPI_edit_value_heading_w.Size = New System.Drawing.Size(152, 19)
        Me.lblKPI_edit_value_heading_w.TabIndex = 181
        Me.lblKPI_edit_value_heading_w.Text = "Value heading w"
        '
        'txtKPI_edit_value_w
        '
        Me.txtKPI_edit_value_w.Location = New System.Drawing.Point(2, 472)
        Me.txtKPI_edit_value_w.MaxLength = 20
        Me.txtKPI_edit_value_w.Name = "txtKPI_edit_value_w"
        Me.txtKPI_edit_value_w.Size = New System.Drawing.Size(153, 20)
        Me.txtKPI_edit_value_w.TabIndex = 180
        '
        'lblKPI_edit_note
        '
        Me.lblKPI_edit_note.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKPI_edit_note.Location = New System.Drawing.Point(3, 595)
        Me.lblKPI_edit_note.Name = "lblKPI_edit_note"
        Me.lblKPI_edit_note.Size = New System.Drawing.Size(100, 19)
        Me.lblKPI_edit_note.TabIndex = 177
        Me.lblKPI_edit_note.Text = "Comment"
        '
        'txtKPI_edit_note
        '
        Me.txtKPI_edit_note.Location = New System.Drawing.Point(125, 595)
        Me.txtKPI_edit_note.MaxLength = 200
        Me.txtKPI_edit_note.Multiline = True
        Me.txtKPI_edit_note.Name = "txtKPI_edit_note"
        Me.txtKPI_edit_note.Size = New System.Drawing.Size(247, 69)
        Me.txtKPI_edit_note.TabIndex = 176
        '
        'lblKPI_edit_unit
        '
        Me.lblKPI_edit_unit.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKPI_edit_unit.Location = New System.Drawing.Point(287, 521)
        Me.lblKPI_edit_unit.Name = "lblKPI_edit_unit"
        Me.lblKPI_edit_unit.Size = New System.Drawing.Size(100, 19)
        Me.lblKPI_edit_unit.TabIndex = 175
        Me.lblKPI_edit_unit.Text = "Unit"
        '
        'lblKPI_edit_chosen_KPI
        '
        Me.lblKPI_edit_chosen_KPI.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKPI_edit_chosen_KPI.Location = New System.Drawing.Point(6, 420)
        Me.lblKPI_edit_chosen_KPI.Name = "lblKPI_edit_chosen_KPI"
        Me.lblKPI_edit_chosen_KPI.Size = New System.Drawing.Size(508, 20)
        Me.lblKPI_edit_chosen_KPI.TabIndex = 174
        '
        'btnKPI_edit_update
        '
        Me.btnKPI_edit_update.Location = New System.Drawing.Point(645, 517)
        Me.btnKPI_edit_update.Name = "btnKPI_edit_update"
        Me.btnKPI_edit_update.Size = New System.Drawing.Size(90, 25)
        Me.btnKPI_edit_update.TabIndex = 172
        Me.btnKPI_edit_update.Text = "Update"
        Me.btnKPI_edit_update.UseVisualStyleBackColor = True
        '
        'lblKPI_edit_symbol
        '
        Me.lblKPI_edit_symbol.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKPI_edit_symbol.Location = New System.Drawing.Point(3, 561)
        Me.lblKPI_edit_symbol.Name = "lblKPI_edit_symbol"
        Me.lblKPI_edit_symbol.Size = New System.Drawing.Size(100, 19)
        Me.lblKPI_edit_symbol.TabIndex = 170
        Me.lblKPI_edit_symbol.Text = "Symbol"
        '
        'lblKPI_edit_value
        '
        Me.lblKPI_edit_value.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKPI_edit_value.Location = New System.Drawing.Point(5, 521)
        Me.lblKPI_edit_value.Name = "lblKPI_edit_value"
        Me.lblKPI_edit_value.Size = New System.Drawing.Size(100, 19)
        Me.lblKPI_edit_value.TabIndex = 169
        Me.lblKPI_edit_value.Text = "Value"
        '
        'dgvKPI_edit
        '
        Me.dgvKPI_edit.AllowUserToAddRows = False
        Me.dgvKPI_edit.AllowUserToDeleteRows = False
        Me.dgvKPI_edit.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgvKPI_edit.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvKPI_edit.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.dgvKPI_edit.Location = New System.Drawing.Point(6, 88)
        Me.dgvKPI_edit.MultiSelect = False
        Me.dgvKPI_edit.Name = "dgvKPI_edit"
        Me.dgvKPI_edit.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvKPI_edit.Size = New System.Drawing.Size(862, 327)
        Me.dgvKPI_edit.TabIndex = 168
        Me.dgvKPI_edit.TabStop = False
        '
        'txtKPI_edit_value
        '
        Me.txtKPI_edit_value.Location = New System.Drawing.Point(125, 520)
        Me.txtKPI_edit_value.MaxLength = 20
        Me.txtKPI_edit_value.Name = "txtKPI_edit_value"
        Me.txtKPI_edit_value.Size = New System.Drawing.Size(156, 20)
        Me.txtKPI_edit_value.TabIndex = 168
        '
        'gpbKPI_edit_head
        '
        Me.gpbKPI_edit_head.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbKPI_edit_head.BackColor = System.Drawing.Color.Transparent
        Me.gpbKPI_edit_head.Controls.Add(Me.picKPI_edit)
        Me.gpbKPI_edit_head.Controls.Add(Me.lblKPI_edit_head)
        Me.gpbKPI_edit_head.Location = New System.Drawing.Point(1, 1)
        Me.gpbKPI_edit_head.Name = "gpbKPI_edit_head"
        Me.gpbKPI_edit_head.Size = New System.Drawing.Size(874, 35)
        Me.gpbKPI_edit_head.TabIndex = 72
        Me.gpbKPI_edit_head.TabStop = False
        '
        'picKPI_edit
        '
        Me.picKPI_edit.Image = CType(resources.GetObject("picKPI_edit.Image"), System.Drawing.Image)
        Me.picKPI_edit.Location = New System.Drawing.Point(8, 9)
        Me.picKPI_edit.Name = "picKPI_edit"
        Me.picKPI_edit.Size = New System.Drawing.Size(24, 25)
        Me.picKPI_edit.TabIndex = 1
        Me.picKPI_edit.TabStop = False
        '
        'lblKPI_edit_head
        '
        Me.lblKPI_edit_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKPI_edit_head.Location = New System.Drawing.Point(34, 10)
        Me.lblKPI_edit_head.Name = "lblKPI_edit_head"
        Me.lblKPI_edit_head.Size = New System.Drawing.Size(508, 20)
        Me.lblKPI_edit_head.TabIndex = 0
        Me.lblKPI_edit_head.Text = "KPI edit"
        '
        'tabpDownload
        '
        Me.tabpDownload.Controls.Add(Me.btnDownload_delete_start_ini)
        Me.tabpDownload.Controls.Add(Me.btnDownload_download)
        Me.tabpDownload.Controls.Add(Me.gpbDownload)
        Me.tabpDownload.Location = New System.Drawing.Point(4, 22)
        Me.tabpDownload.Name = "tabpDownload"
        Me.tabpDownload.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpDownload.Size = New System.Drawing.Size(1020, 713)
        Me.tabpDownload.TabIndex = 2
        Me.tabpDownload.Text = "Download"
        Me.tabpDownload.UseVisualStyleBackColor = True
        '
        'btnDownload_delete_start_ini
        '
        Me.btnDownload_delete_start_ini.Location = New System.Drawing.Point(424, 164)
        Me.btnDownload_delete_start_ini.Name = "btnDownload_delete_start_ini"
        Me.btnDownload_delete_start_ini.Size = New System.Drawing.Size(162, 69)
        Me.btnDownload_delete_start_ini.TabIndex = 156
        Me.btnDownload_delete_start_ini.Text = "Clear startfile"
        Me.btnDownload_delete_start_ini.UseVisualStyleBackColor = True
        '
        'btnDownload_download
        '
        Me.btnDownload_download.Location = New System.Drawing.Point(88, 164)
        Me.btnDownload_download.Name = "btnDownload_download"
        Me.btnDownload_download.Size = New System.Drawing.Size(162, 69)
        Me.btnDownload_download.TabIndex = 154
        Me.btnDownload_download.Text = "Download new version"
        Me.btnDownload_download.UseVisualStyleBackColor = True
        '
        'gpbDownload
        '
        Me.gpbDownload.BackColor = System.Drawing.Color.Transparent
        Me.gpbDownload.Controls.Add(Me.picDownload)
        Me.gpbDownload.Controls.Add(Me.lblDownload_head)
        Me.gpbDownload.Location = New System.Drawing.Point(1, 1)
        Me.gpbDownload.Name = "gpbDownload"
        Me.gpbDownload.Size = New System.Drawing.Size(830, 35)
        Me.gpbDownload.TabIndex = 153
        Me.gpbDownload.TabStop = False
        '
        'picDownload
        '
        Me.picDownload.Image = CType(resources.GetObject("picDownload.Image"), System.Drawing.Image)
        Me.picDownload.Location = New System.Drawing.Point(8, 8)
        Me.picDownload.Name = "picDownload"
        Me.picDownload.Size = New System.Drawing.Size(24, 25)
        Me.picDownload.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picDownload.TabIndex = 1
        Me.picDownload.TabStop = False
        '
        'lblDownload_head
        '
        Me.lblDownload_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDownload_head.Location = New System.Drawing.Point(34, 10)
        Me.lblDownload_head.Name = "lblDownload_head"
        Me.lblDownload_head.Size = New System.Drawing.Size(460, 20)
        Me.lblDownload_head.TabIndex = 0
        Me.lblDownload_head.Text = "Download new version"
        '
        'msKPI
        '
        Me.msKPI.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmiFile, Me.tsmiTools, Me.tsmiHelp})
        Me.msKPI.Location = New System.Drawing.Point(0, 0)
        Me.msKPI.Name = "msKPI"
        Me.msKPI.Size = New System.Drawing.Size(1030, 24)
        Me.msKPI.TabIndex = 16
        Me.msKPI.Text = "MenuStrip1"
        '
        'tsmiFile
        '
        Me.tsmiFile.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmiFile_exit})
        Me.tsmiFile.Name = "tsmiFile"
        Me.tsmiFile.Size = New System.Drawing.Size(37, 20)
        Me.tsmiFile.Text = "&File"
        '
        'tsmiFile_exit
        '
        Me.tsmiFile_exit.Name = "tsmiFile_exit"
        Me.tsmiFile_exit.Size = New System.Drawing.Size(92, 22)
        Me.tsmiFile_exit.Text = "E&xit"
        '
        'tsmiTools
        '
        Me.tsmiTools.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmiTools_option, Me.ToolStripSeparator1, Me.tsmiTools_download})
        Me.tsmiTools.Name = "tsmiTools"
        Me.tsmiTools.Size = New System.Drawing.Size(48, 20)
        Me.tsmiTools.Text = "Tools"
        '
        'tsmiTools_option
        '
        Me.tsmiTools_option.Name = "tsmiTools_option"
        Me.tsmiTools_option.Size = New System.Drawing.Size(116, 22)
        Me.tsmiTools_option.Text = "Options"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(113, 6)
        '
        'tsmiTools_download
        '
        Me.tsmiTools_download.Name = "tsmiTools_download"
        Me.tsmiTools_download.Size = New System.Drawing.Size(116, 22)
        Me.tsmiTools_download.Text = "Update"
        '
        'tsmiHelp
        '
        Me.tsmiHelp.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmiHelp_help, Me.tsmiHelp_help_sep, Me.tsmiHelp_about})
        Me.tsmiHelp.Name = "tsmiHelp"
        Me.tsmiHelp.Size = New System.Drawing.Size(44, 20)
        Me.tsmiHelp.Text = "&Help"
        '
        'tsmiHelp_help
        '
        Me.tsmiHelp_help.Name = "tsmiHelp_help"
        Me.tsmiHelp_help.ShortcutKeyDisplayString = "F1"
        Me.tsmiHelp_help.ShortcutKeys = System.Windows.Forms.Keys.F1
        Me.tsmiHelp_help.Size = New System.Drawing.Size(118, 22)
        Me.tsmiHelp_help.Text = "Help"
        '
        'tsmiHelp_help_sep
        '
        Me.tsmiHelp_help_sep.Name = "tsmiHelp_help_sep"
        Me.tsmiHelp_help_sep.Size = New System.Drawing.Size(115, 6)
        '
        'tsmiHelp_about
        '
        Me.tsmiHelp_about.Name = "tsmiHelp_about"
        Me.tsmiHelp_about.Size = New System.Drawing.Size(118, 22)
        Me.tsmiHelp_about.Text = "&About..."
        '
        'lblVersion
        '
        Me.lblVersion.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblVersion.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVersion.Location = New System.Drawing.Point(935, 775)
        Me.lblVersion.Name = "lblVersion"
        Me.lblVersion.Size = New System.Drawing.Size(92, 25)
        Me.lblVersion.TabIndex = 17
        Me.lblVersion.Text = "1001" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "2.3"
        Me.lblVersion.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'frmKPI
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1030, 807)
        Me.Controls.Add(Me.lblVersion)
        Me.Controls.Add(Me.msKPI)
        Me.Controls.Add(Me.picLogga)
        Me.Controls.Add(Me.tabKPI)
        Me.Controls.Add(Me.picBackground)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmKPI"
        Me.Text = "frmKPI"
        CType(Me.picBackground, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picLogga, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabKPI.ResumeLayout(False)
        Me.tabpKPI.ResumeLayout(False)
        Me.gpbKPI_show.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.gpbKPI_show_choice.ResumeLayout(False)
        Me.gpbKPI_show_edit.ResumeLayout(False)
        Me.gpbKPI_show_1.ResumeLayout(False)
        CType(Me.picKPI_trend_show1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picKPI_show_1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbKPI_show_2.ResumeLayout(False)
        CType(Me.picKPI_trend_show2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picKPI_show_2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbKPI_show_3.ResumeLayout(False)
        CType(Me.picKPI_trend_show3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picKPI_show_3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbKPI_show_20.ResumeLayout(False)
        CType(Me.picKPI_trend_show20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picKPI_show_20, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbKPI_show_4.ResumeLayout(False)
        CType(Me.picKPI_trend_show4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picKPI_show_4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbKPI_show_19.ResumeLayout(False)
        CType(Me.picKPI_trend_show19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picKPI_show_19, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbKPI_show_5.ResumeLayout(False)
        CType(Me.picKPI_trend_show5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picKPI_show_5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbKPI_show_18.ResumeLayout(False)
        CType(Me.picKPI_trend_show18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picKPI_show_18, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbKPI_show_6.ResumeLayout(False)
        CType(Me.picKPI_trend_show6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picKPI_show_6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbKPI_show_17.ResumeLayout(False)
        CType(Me.picKPI_trend_show17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picKPI_show_17, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbKPI_show_16.ResumeLayout(False)
        CType(Me.picKPI_trend_show16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picKPI_show_16, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbKPI_show_7.ResumeLayout(False)
        CType(Me.picKPI_trend_show7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picKPI_show_7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbKPI_show_15.ResumeLayout(False)
        CType(Me.picKPI_trend_show15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picKPI_show_15, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbKPI_show_8.ResumeLayout(False)
        CType(Me.picKPI_trend_show8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picKPI_show_8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbKPI_show_14.ResumeLayout(False)
        CType(Me.picKPI_trend_show14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picKPI_show_14, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbKPI_show_9.ResumeLayout(False)
        CType(Me.picKPI_trend_show9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picKPI_show_9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbKPI_show_12.ResumeLayout(False)
        CType(Me.picKPI_trend_show12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picKPI_show_12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbKPI_show_13.ResumeLayout(False)
        CType(Me.picKPI_trend_show13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picKPI_show_13, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbKPI_show_10.ResumeLayout(False)
        CType(Me.picKPI_trend_show10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picKPI_show_10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbKPI_show_11.ResumeLayout(False)
        CType(Me.picKPI_trend_show11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picKPI_show_11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbKPI_show_head.ResumeLayout(False)
        CType(Me.picKPI_show, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabpKPI_edit.ResumeLayout(False)
        Me.gpbKPI_edit_save.ResumeLayout(False)
        Me.gpbKPI_edit_save.PerformLayout()
        Me.gpbEdit_show_kpi.ResumeLayout(False)
        Me.gpbKPI_edit.ResumeLayout(False)
        CType(Me.dgvKPI_edit, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbKPI_edit_head.ResumeLayout(False)
        CType(Me.picKPI_edit, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabpDownload.ResumeLayout(False)
        Me.gpbDownload.ResumeLayout(False)
        CType(Me.picDownload, System.ComponentModel.ISupportInitialize).EndInit()
        Me.msKPI.ResumeLayout(False)
        Me.msKPI.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
