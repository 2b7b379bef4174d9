Partial Class frmAdmin_smart_chart_and_grid
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAdmin_smart_chart_and_grid))
        Me.tabcAdmin_smartchart_and_grid = New System.Windows.Forms.TabControl()
        Me.tpChart = New System.Windows.Forms.TabPage()
        Me.dgvAdmin_attention_smartchart = New System.Windows.Forms.DataGridView()
        Me.txtAdmin_smartchart_and_grid_chart_desc = New System.Windows.Forms.TextBox()
        Me.lblAdmin_smart_chart_and_grid_chart_desc = New System.Windows.Forms.Label()
        Me.txtAdmin_smartchart_and_grid_chart_ID = New System.Windows.Forms.TextBox()
        Me.lblAdmin_smart_chart_and_grid_chart_ID = New System.Windows.Forms.Label()
        Me.lblAdmin_smartchart_and_grid_chart_font_display = New System.Windows.Forms.Label()
        Me.lblAdmin_smartchart_and_grid_header_italics = New System.Windows.Forms.Label()
        Me.cbxAdmin_smartchart_and_grid_header_italics = New System.Windows.Forms.CheckBox()
        Me.lblAdmin_smartchart_and_grid_header_bold = New System.Windows.Forms.Label()
        Me.cbxAdmin_smartchart_and_grid_header_bold = New System.Windows.Forms.CheckBox()
        Me.cbAdmin_smartchart_and_grid_sql_query_link = New System.Windows.Forms.ComboBox()
        Me.cbAdmin_smartchart_and_grid_heading_font = New System.Windows.Forms.ComboBox()
        Me.txtAdmin_smartchart_and_grid_heading_fontsize = New System.Windows.Forms.TextBox()
        Me.lblAdmin_smartchart_and_grid_heading_fontsize = New System.Windows.Forms.Label()
        Me.lblAdmin_smartchart_and_grid_heading_font = New System.Windows.Forms.Label()
        Me.txtAdmin_smartchart_and_grid_heading = New System.Windows.Forms.TextBox()
        Me.lblAdmin_smartchart_and_grid_chart_heading = New System.Windows.Forms.Label()
        Me.lblAdmin_smartchart_and_grid_sql_query_link_header = New System.Windows.Forms.Label()
        Me.tpGrid = New System.Windows.Forms.TabPage()
        Me.cbxAdmin_attention_smartgrid_DB_background_pictures = New System.Windows.Forms.ComboBox()
        Me.dgvAdmin_attention_smartgrid = New System.Windows.Forms.DataGridView()
        Me.cbxAdmin_attention_smartgrid_grid_header_backgroundcolor = New System.Windows.Forms.ComboBox()
        Me.lblAdmin_smartgrid_grid_header_backgroundcolor = New System.Windows.Forms.Label()
        Me.cbxAdmin_attention_smartgrid_textcolor_grid = New System.Windows.Forms.ComboBox()
        Me.cbxAdmin_attention_smartgrid_grid_textcolor_heading = New System.Windows.Forms.ComboBox()
        Me.lblAdmin_smartgrid_textcolor_grid = New System.Windows.Forms.Label()
        Me.lblAdmin_smartgrid_heading = New System.Windows.Forms.Label()
        Me.txtAdmin_attention_smartgrid_grid_headersize_pixels = New System.Windows.Forms.TextBox()
        Me.lblAdmin_smartgrid_headersize_pixels = New System.Windows.Forms.Label()
        Me.cbxAdmin_attention_smartgrid_grid_color2 = New System.Windows.Forms.ComboBox()
        Me.lblAdmin_smartgrid_color2 = New System.Windows.Forms.Label()
        Me.cbxAdmin_attention_smartgrid_grid_color1 = New System.Windows.Forms.ComboBox()
        Me.lblAdmin_smartgrid_color1 = New System.Windows.Forms.Label()
        Me.cbxAdmin_attention_smartgrid_query_link = New System.Windows.Forms.ComboBox()
        Me.cbxAdmin_attention_smartgrid_grid_font = New System.Windows.Forms.ComboBox()
        Me.cbxAdmin_attention_smartgrid_grid_heading_font = New System.Windows.Forms.ComboBox()
        Me.txtAdmin_attention_smartgrid_grid_padding = New System.Windows.Forms.TextBox()
        Me.lblAdmin_smartgrid_padding = New System.Windows.Forms.Label()
        Me.lblAdmin_smartgrid_backdrop = New System.Windows.Forms.Label()
        Me.txtAdmin_attention_smartgrid_grid_fontsize = New System.Windows.Forms.TextBox()
        Me.lblAdmin_smartgrid_grid_fontsize = New System.Windows.Forms.Label()
        Me.lblAdmin_smartgrid_grid_font = New System.Windows.Forms.Label()
        Me.txtAdmin_attention_smartgrid_grid_heading_fontsize = New System.Windows.Forms.TextBox()
        Me.lblAdmin_smartgrid_heading_fontsize = New System.Windows.Forms.Label()
        Me.lblAdmin_smartgrid_grid_heading_font = New System.Windows.Forms.Label()
        Me.txtAdmin_attention_smartgrid_grid_heading = New System.Windows.Forms.TextBox()
        Me.lblAdmin_smartgrid_grid_heading = New System.Windows.Forms.Label()
        Me.lblAdmin_smartgrid_query_link = New System.Windows.Forms.Label()
        Me.txtAdmin_attention_smartgrid_grid_description = New System.Windows.Forms.TextBox()
        Me.lblAdmin_smartgrid_grid_description = New System.Windows.Forms.Label()
        Me.txtAdmin_attention_smartgrid_grid_id = New System.Windows.Forms.TextBox()
        Me.lblAdmin_smartgrid_grid_id = New System.Windows.Forms.Label()
        Me.tpMixed_slide = New System.Windows.Forms.TabPage()
        Me.picConfig_selection = New System.Windows.Forms.PictureBox()
        Me.lblMixed_smart_chart_config = New System.Windows.Forms.Label()
        Me.cbxMixed_slide_config = New System.Windows.Forms.ComboBox()
        Me.cbxMixed_slide_object_ID_6 = New System.Windows.Forms.ComboBox()
        Me.lblMixed_slide_object_ID_6 = New System.Windows.Forms.Label()
        Me.cbxMixed_slide_type_6 = New System.Windows.Forms.ComboBox()
        Me.lblMixed_slide_type_6 = New System.Windows.Forms.Label()
        Me.cbxMixed_slide_object_ID_5 = New System.Windows.Forms.ComboBox()
        Me.lblMixed_slide_object_ID_5 = New System.Windows.Forms.Label()
        Me.cbxMixed_slide_type_5 = New System.Windows.Forms.ComboBox()
        Me.lblMixed_slide_type_5 = New System.Windows.Forms.Label()
        Me.txtMixedSlide_slide_description = New System.Windows.Forms.TextBox()
        Me.lblMixedSlide_slide_description = New System.Windows.Forms.Label()
        Me.dgvMixed_slide = New System.Windows.Forms.DataGridView()
        Me.cbxMixed_slide_object_ID_4 = New System.Windows.Forms.ComboBox()
        Me.lblMixed_slide_object_ID_4 = New System.Windows.Forms.Label()
        Me.cbxMixed_slide_type_4 = New System.Windows.Forms.ComboBox()
        Me.lblMixed_slide_type_4 = New System.Windows.Forms.Label()
        Me.cbxMixed_slide_object_ID_3 = New System.Windows.Forms.ComboBox()
        Me.lblMixed_slide_object_ID_3 = New System.Windows.Forms.Label()
        Me.cbxMixed_slide_type_3 = New System.Windows.Forms.ComboBox()
        Me.lblMixed_slide_type_3 = New System.Windows.Forms.Label()
        Me.cbxMixed_slide_object_ID_2 = New System.Windows.Forms.ComboBox()
        Me.lblMixed_slide_object_ID_2 = New System.Windows.Forms.Label()
        Me.cbxMixed_slide_type_2 = New System.Windows.Forms.ComboBox()
        Me.lblMixed_slide_type_2 = New System.Windows.Forms.Label()
        Me.cbxMixed_slide_object_ID_1 = New System.Windows.Forms.ComboBox()
        Me.lblMixed_slide_object_ID_1 = New System.Windows.Forms.Label()
        Me.txtMixed_slide_slideID = New System.Windows.Forms.TextBox()
        Me.lblMixedSlide_slide_ID = New System.Windows.Forms.Label()
        Me.cbxMixed_slide_type_1 = New System.Windows.Forms.ComboBox()
        Me.lblMixed_slide_type_1 = New System.Windows.Forms.Label()
        Me.tabpWeb = New System.Windows.Forms.TabPage()
        Me.lblWeb_header_underline = New System.Windows.Forms.Label()
        Me.cbxWeb_header_underline = New System.Windows.Forms.CheckBox()
        Me.lblWeb_header_italics = New System.Windows.Forms.Label()
        Me.cbxWeb_header_italics = New System.Windows.Forms.CheckBox()
        Me.lblWeb_header_bold = New System.Windows.Forms.Label()
        Me.cbxWeb_header_bold = New System.Windows.Forms.CheckBox()
        Me.lblWeb_header_preview = New System.Windows.Forms.Label()
        Me.txtWeb_description = New System.Windows.Forms.TextBox()
        Me.lblWeb_description = New System.Windows.Forms.Label()
        Me.dgvWeb = New System.Windows.Forms.DataGridView()
        Me.txtWeb_adress = New System.Windows.Forms.TextBox()
        Me.lblWeb_adress = New System.Windows.Forms.Label()
        Me.txtWeb_header_size_pixels = New System.Windows.Forms.TextBox()
        Me.lblWeb_header_size_pixels = New System.Windows.Forms.Label()
        Me.txtWeb_heading_fontsize = New System.Windows.Forms.TextBox()
        Me.lblWeb_heading_fontsize = New System.Windows.Forms.Label()
        Me.cbxWeb_header_font = New System.Windows.Forms.ComboBox()
        Me.lblWeb_header_font = New System.Windows.Forms.Label()
        Me.txtWeb_id = New System.Windows.Forms.TextBox()
        Me.lblWeb_object_id = New System.Windows.Forms.Label()
        Me.txtWeb_header = New System.Windows.Forms.TextBox()
        Me.lblWebheader_text = New System.Windows.Forms.Label()
        Me.tpGauge = New System.Windows.Forms.TabPage()
        Me.cbxGauge_component_background_color = New System.Windows.Forms.ComboBox()
        Me.lblGauge_component_background_color = New System.Windows.Forms.Label()
        Me.txtGauge_decimals_shown_value = New System.Windows.Forms.TextBox()
        Me.lblGauge_decimals_shown = New System.Windows.Forms.Label()
        Me.lblGauge_digital_value = New System.Windows.Forms.Label()
        Me.chkGauge_digital_value = New System.Windows.Forms.CheckBox()
        Me.cbxGauge_sql_query = New System.Windows.Forms.ComboBox()
        Me.lblGauge_sql_query = New System.Windows.Forms.Label()
        Me.txtGauge_header_size = New System.Windows.Forms.TextBox()
        Me.lblGauge_header_size = New System.Windows.Forms.Label()
        Me.txtGauge_max_value = New System.Windows.Forms.TextBox()
        Me.lblGauge_max_value = New System.Windows.Forms.Label()
        Me.txtGauge_min_value = New System.Windows.Forms.TextBox()
        Me.lblGauge_min_value = New System.Windows.Forms.Label()
        Me.txtGauge_minor_tickcount = New System.Windows.Forms.TextBox()
        Me.lblGauge_minor_tickcount = New System.Windows.Forms.Label()
        Me.txtGauge_major_tickcount = New System.Windows.Forms.TextBox()
        Me.lblGauge_major_tickcount = New System.Windows.Forms.Label()
        Me.txtGauge_header_font_size = New System.Windows.Forms.TextBox()
        Me.lblGauge_header_font_size = New System.Windows.Forms.Label()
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
        Me.txtGauge_header_text = New System.Windows.Forms.TextBox()
        Me.lblGauge_header_text = New System.Windows.Forms.Label()
        Me.txtGauge_description = New System.Windows.Forms.TextBox()
        Me.lblGauge_description = New System.Windows.Forms.Label()
        Me.lblGauge_header_underline = New System.Windows.Forms.Label()
        Me.chkGauge_header_underline = New System.Windows.Forms.CheckBox()
        Me.lblGauge_header_italics = New System.Windows.Forms.Label()
        Me.chkGauge_header_italics = New System.Windows.Forms.CheckBox()
        Me.lblGauge_header_bold = New System.Windows.Forms.Label()
        Me.chkGauge_header_bold = New System.Windows.Forms.CheckBox()
        Me.dgvGauge = New System.Windows.Forms.DataGridView()
        Me.lblGauge_header_preview = New System.Windows.Forms.Label()
        Me.cbxGauge_header_font = New System.Windows.Forms.ComboBox()
        Me.lblGauge_header_font = New System.Windows.Forms.Label()
        Me.txtGauge_object_id = New System.Windows.Forms.TextBox()
        Me.lblGauge_object_id = New System.Windows.Forms.Label()
        Me.tabpFour_pack = New System.Windows.Forms.TabPage()
        Me.txtFour_pack_description = New System.Windows.Forms.TextBox()
        Me.lblFour_pack_description = New System.Windows.Forms.Label()
        Me.dgvFour_pack = New System.Windows.Forms.DataGridView()
        Me.cbxFour_pack_object_4 = New System.Windows.Forms.ComboBox()
        Me.lblFour_pack_object_4 = New System.Windows.Forms.Label()
        Me.cbxFour_pack_type_4 = New System.Windows.Forms.ComboBox()
        Me.lblFour_pack_type_4 = New System.Windows.Forms.Label()
        Me.cbxFour_pack_object_3 = New System.Windows.Forms.ComboBox()
        Me.lblFour_pack_object_3 = New System.Windows.Forms.Label()
        Me.cbxFour_pack_type_3 = New System.Windows.Forms.ComboBox()
        Me.lblFour_pack_type_3 = New System.Windows.Forms.Label()
        Me.cbxFour_pack_object_2 = New System.Windows.Forms.ComboBox()
        Me.lblFour_pack_object_2 = New System.Windows.Forms.Label()
        Me.cbxFour_pack_type_2 = New System.Windows.Forms.ComboBox()
        Me.lblFour_pack_type_2 = New System.Windows.Forms.Label()
        Me.lblFour_pack_config = New System.Windows.Forms.Label()
        Me.cbxFour_pack_config = New System.Windows.Forms.ComboBox()
        Me.cbxFour_pack_object_1 = New System.Windows.Forms.ComboBox()
        Me.lblFour_pack_object_1 = New System.Windows.Forms.Label()
        Me.txtFour_pack_object_id = New System.Windows.Forms.TextBox()
        Me.lblFour_pack_object_id = New System.Windows.Forms.Label()
        Me.cbxFour_pack_type_1 = New System.Windows.Forms.ComboBox()
        Me.lblFour_pack_type_1 = New System.Windows.Forms.Label()
        Me.pbFour_pack_config = New System.Windows.Forms.PictureBox()
        Me.tpThree_step_indicator = New System.Windows.Forms.TabPage()
        Me.lblThree_step_indicator_header_preview = New System.Windows.Forms.Label()
        Me.cbxThree_step_indicator_value_3 = New System.Windows.Forms.ComboBox()
        Me.cbxThree_step_indicator_value_2 = New System.Windows.Forms.ComboBox()
        Me.pbThree_step_indicator_preview_3 = New System.Windows.Forms.PictureBox()
        Me.pbThree_step_indicator_preview_2 = New System.Windows.Forms.PictureBox()
        Me.pbThree_step_indicator_preview_1 = New System.Windows.Forms.PictureBox()
        Me.cbxThree_step_indicator_value_1 = New System.Windows.Forms.ComboBox()
        Me.lblThree_step_indicator_value_3 = New System.Windows.Forms.Label()
        Me.lblThree_step_indicator_value_2 = New System.Windows.Forms.Label()
        Me.lblThree_step_indicator_value_1 = New System.Windows.Forms.Label()
        Me.dgvThree_step_indicator = New System.Windows.Forms.DataGridView()
        Me.cbxThree_step_indicator_sql_query = New System.Windows.Forms.ComboBox()
        Me.lblThree_step_indicator_sql_query = New System.Windows.Forms.Label()
        Me.txtThree_step_indicator_header_size = New System.Windows.Forms.TextBox()
        Me.lblThree_step_indicator_header_size = New System.Windows.Forms.Label()
        Me.txtThree_step_indicator_header_font_size = New System.Windows.Forms.TextBox()
        Me.lblThree_step_indicator_header_font_size = New System.Windows.Forms.Label()
        Me.txtThree_step_indicator_header_text = New System.Windows.Forms.TextBox()
        Me.lblThree_step_indicator_header_text = New System.Windows.Forms.Label()
        Me.lblThree_step_indicator_underline_header = New System.Windows.Forms.Label()
        Me.chkThree_step_indicator_underline_header = New System.Windows.Forms.CheckBox()
        Me.lblThree_step_indicator_italics_header = New System.Windows.Forms.Label()
        Me.chkThree_step_indicator_italics_header = New System.Windows.Forms.CheckBox()
        Me.lblThree_step_indicator_bold_header = New System.Windows.Forms.Label()
        Me.chkThree_step_indicator_bold_header = New System.Windows.Forms.CheckBox()
        Me.cbxThree_step_indicator_header_font = New System.Windows.Forms.ComboBox()
        Me.lblThree_step_indicator_header_font = New System.Windows.Forms.Label()
        Me.txtThree_step_indicator_description = New System.Windows.Forms.TextBox()
        Me.lblThree_step_indicator_description = New System.Windows.Forms.Label()
        Me.txtThree_step_indicator_object_ID = New System.Windows.Forms.TextBox()
        Me.lblThree_step_indicator_object_ID = New System.Windows.Forms.Label()
        Me.tpPDF = New System.Windows.Forms.TabPage()
        Me.txtPDF_description = New System.Windows.Forms.TextBox()
        Me.lblPDF_description = New System.Windows.Forms.Label()
        Me.lblPDF_header_text_preview = New System.Windows.Forms.Label()
        Me.txtPDF_header_size = New System.Windows.Forms.TextBox()
        Me.lblPDF_header_size = New System.Windows.Forms.Label()
        Me.txtPDF_header_fontsize = New System.Windows.Forms.TextBox()
        Me.lblPDF_header_fontsize = New System.Windows.Forms.Label()
        Me.txtPDF_header_text = New System.Windows.Forms.TextBox()
        Me.lblPDF_header_text = New System.Windows.Forms.Label()
        Me.cbxPDF_header_font = New System.Windows.Forms.ComboBox()
        Me.lblPDF_header_font = New System.Windows.Forms.Label()
        Me.lblPDF_header_underline = New System.Windows.Forms.Label()
        Me.chkPDF_header_underline = New System.Windows.Forms.CheckBox()
        Me.lblPDF_header_italics = New System.Windows.Forms.Label()
        Me.chkPDF_header_italics = New System.Windows.Forms.CheckBox()
        Me.lblPDF_header_bold = New System.Windows.Forms.Label()
        Me.chkPDF_header_bold = New System.Windows.Forms.CheckBox()
        Me.cbxPDF_file_category = New System.Windows.Forms.ComboBox()
        Me.lblPDF_file_category = New System.Windows.Forms.Label()
        Me.dgvPDF = New System.Windows.Forms.DataGridView()
        Me.cbxPDF_file = New System.Windows.Forms.ComboBox()
        Me.lblPDF_file = New System.Windows.Forms.Label()
        Me.txtPDF_object_id = New System.Windows.Forms.TextBox()
        Me.lblPDF_object_id = New System.Windows.Forms.Label()
        Me.gpbAdmin_smartchart_and_grid_head = New System.Windows.Forms.GroupBox()
        Me.picAdmin_attention_smartchart = New System.Windows.Forms.PictureBox()
        Me.lblAdmin_smartgrid_and_chart_header = New System.Windows.Forms.Label()
        Me.btnAdmin_attention_smartgrid_cancel = New System.Windows.Forms.Button()
        Me.btnAdmin_attention_smartgrid_save = New System.Windows.Forms.Button()
        Me.btnAdmin_attention_smartgrid_delete = New System.Windows.Forms.Button()
        Me.btnAdmin_attention_smartgrid_edit = New System.Windows.Forms.Button()
        Me.btnAdmin_attention_smartgrid_update = New System.Windows.Forms.Button()
        Me.picLogga = New System.Windows.Forms.PictureBox()
        Me.picBackground = New System.Windows.Forms.PictureBox()
        Me.tabcAdmin_smartchart_and_grid.SuspendLayout()
        Me.tpChart.SuspendLayout()
        CType(Me.dgvAdmin_attention_smartchart, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tpGrid.SuspendLayout()
        CType(Me.dgvAdmin_attention_smartgrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tpMixed_slide.SuspendLayout()
        CType(Me.picConfig_selection, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvMixed_slide, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabpWeb.SuspendLayout()
        CType(Me.dgvWeb, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tpGauge.SuspendLayout()
        CType(Me.dgvGauge, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabpFour_pack.SuspendLayout()
        CType(Me.dgvFour_pack, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbFour_pack_config, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tpThree_step_indicator.SuspendLayout()
        CType(Me.pbThree_step_indicator_preview_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbThree_step_indicator_preview_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbThree_step_indicator_preview_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvThree_step_indicator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tpPDF.SuspendLayout()
        CType(Me.dgvPDF, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbAdmin_smartchart_and_grid_head.SuspendLayout()
        CType(Me.picAdmin_attention_smartchart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picLogga, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picBackground, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tabcAdmin_smartchart_and_grid
        '
        Me.tabcAdmin_smartchart_and_grid.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tabcAdmin_smartchart_and_grid.Controls.Add(Me.tpChart)
        Me.tabcAdmin_smartchart_and_grid.Controls.Add(Me.tpGrid)
        Me.tabcAdmin_smartchart_and_grid.Controls.Add(Me.tpMixed_slide)
        Me.tabcAdmin_smartchart_and_grid.Controls.Add(Me.tabpWeb)
        Me.tabcAdmin_smartchart_and_grid.Controls.Add(Me.tpGauge)
        Me.tabcAdmin_smartchart_and_grid.Controls.Add(Me.tabpFour_pack)
        Me.tabcAdmin_smartchart_and_grid.Controls.Add(Me.tpThree_step_indicator)
        Me.tabcAdmin_smartchart_and_grid.Controls.Add(Me.tpPDF)
        Me.tabcAdmin_smartchart_and_grid.Location = New System.Drawing.Point(1, 108)
        Me.tabcAdmin_smartchart_and_grid.Name = "tabcAdmin_smartchart_and_grid"
        Me.tabcAdmin_smartchart_and_grid.SelectedIndex = 0
        Me.tabcAdmin_smartchart_and_grid.Size = New System.Drawing.Size(1000, 441)
        Me.tabcAdmin_smartchart_and_grid.TabIndex = 142
        '
        'tpChart
        '
        Me.tpChart.Controls.Add(Me.dgvAdmin_attention_smartchart)
        Me.tpChart.Controls.Add(Me.txtAdmin_smartchart_and_grid_chart_desc)
        Me.tpChart.Controls.Add(Me.lblAdmin_smart_chart_and_grid_chart_desc)
        Me.tpChart.Controls.Add(Me.txtAdmin_smartchart_and_grid_chart_ID)
        Me.tpChart.Controls.Add(Me.lblAdmin_smart_chart_and_grid_chart_ID)
        Me.tpChart.Controls.Add(Me.lblAdmin_smartchart_and_grid_chart_font_display)
        Me.tpChart.Controls.Add(Me.lblAdmin_smartchart_and_grid_header_italics)
        Me.tpChart.Controls.Add(Me.cbxAdmin_smartchart_and_grid_header_italics)
        Me.tpChart.Controls.Add(Me.lblAdmin_smartchart_and_grid_header_bold)
        Me.tpChart.Controls.Add(Me.cbxAdmin_smartchart_and_grid_header_bold)
        Me.tpChart.Controls.Add(Me.cbAdmin_smartchart_and_grid_sql_query_link)
        Me.tpChart.Controls.Add(Me.cbAdmin_smartchart_and_grid_heading_font)
        Me.tpChart.Controls.Add(Me.txtAdmin_smartchart_and_grid_heading_fontsize)
        Me.tpChart.Controls.Add(Me.lblAdmin_smartchart_and_grid_heading_fontsize)
        Me.tpChart.Controls.Add(Me.lblAdmin_smartchart_and_grid_heading_font)
        Me.tpChart.Controls.Add(Me.txtAdmin_smartchart_and_grid_heading)
        Me.tpChart.Controls.Add(Me.lblAdmin_smartchart_and_grid_chart_heading)
        Me.tpChart.Controls.Add(Me.lblAdmin_smartchart_and_grid_sql_query_link_header)
        Me.tpChart.Location = New System.Drawing.Point(4, 22)
        Me.tpChart.Name = "tpChart"
        Me.tpChart.Padding = New System.Windows.Forms.Padding(3)
        Me.tpChart.Size = New System.Drawing.Size(992, 415)
        Me.tpChart.TabIndex = 0
        Me.tpChart.Text = "tpChart"
        Me.tpChart.UseVisualStyleBackColor = True
        '
        'dgvAdmin_attention_smartchart
        '
        Me.dgvAdmin_attention_smartchart.AllowUserToAddRows = False
        Me.dgvAdmin_attention_smartchart.AllowUserToDeleteRows = False
        Me.dgvAdmin_attention_smartchart.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgvAdmin_attention_smartchart.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvAdmin_attention_smartchart.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.dgvAdmin_attention_smartchart.Location = New System.Drawing.Point(3, 159)
        Me.dgvAdmin_attention_smartchart.MultiSelect = False
        Me.dgvAdmin_attention_smartchart.Name = "dgvAdmin_attention_smartchart"
        Me.dgvAdmin_attention_smartchart.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvAdmin_attention_smartchart.Size = New System.Drawing.Size(976, 250)
        Me.dgvAdmin_attention_smartchart.TabIndex = 195
        Me.dgvAdmin_attention_smartchart.TabStop = False
        '
        'txtAdmin_smartchart_and_grid_chart_desc
        '
        Me.txtAdmin_smartchart_and_grid_chart_desc.Location = New System.Drawing.Point(688, 133)
        Me.txtAdmin_smartchart_and_grid_chart_desc.Name = "txtAdmin_smartchart_and_grid_chart_desc"
        Me.txtAdmin_smartchart_and_grid_chart_desc.Size = New System.Drawing.Size(148, 21)
        Me.txtAdmin_smartchart_and_grid_chart_desc.TabIndex = 158
        '
        'lblAdmin_smart_chart_and_grid_chart_desc
        '
        Me.lblAdmin_smart_chart_and_grid_chart_desc.Location = New System.Drawing.Point(522, 133)
        Me.lblAdmin_smart_chart_and_grid_chart_desc.Name = "lblAdmin_smart_chart_and_grid_chart_desc"
        Me.lblAdmin_smart_chart_and_grid_chart_desc.Size = New System.Drawing.Size(160, 20)
        Me.lblAdmin_smart_chart_and_grid_chart_desc.TabIndex = 157
        Me.lblAdmin_smart_chart_and_grid_chart_desc.Text = "Chart description"
        '
        'txtAdmin_smartchart_and_grid_chart_ID
        '
        Me.txtAdmin_smartchart_and_grid_chart_ID.Location = New System.Drawing.Point(688, 108)
        Me.txtAdmin_smartchart_and_grid_chart_ID.Name = "txtAdmin_smartchart_and_grid_chart_ID"
        Me.txtAdmin_smartchart_and_grid_chart_ID.Size = New System.Drawing.Size(148, 21)
        Me.txtAdmin_smartchart_and_grid_chart_ID.TabIndex = 156
        '
        'lblAdmin_smart_chart_and_grid_chart_ID
        '
        Me.lblAdmin_smart_chart_and_grid_chart_ID.Location = New System.Drawing.Point(522, 108)
        Me.lblAdmin_smart_chart_and_grid_chart_ID.Name = "lblAdmin_smart_chart_and_grid_chart_ID"
        Me.lblAdmin_smart_chart_and_grid_chart_ID.Size = New System.Drawing.Size(160, 20)
        Me.lblAdmin_smart_chart_and_grid_chart_ID.TabIndex = 155
        Me.lblAdmin_smart_chart_and_grid_chart_ID.Text = "Chart ID"
        '
        'lblAdmin_smartchart_and_grid_chart_font_display
        '
        Me.lblAdmin_smartchart_and_grid_chart_font_display.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblAdmin_smartchart_and_grid_chart_font_display.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAdmin_smartchart_and_grid_chart_font_display.Location = New System.Drawing.Point(525, 8)
        Me.lblAdmin_smartchart_and_grid_chart_font_display.Name = "lblAdmin_smartchart_and_grid_chart_font_display"
        Me.lblAdmin_smartchart_and_grid_chart_font_display.Size = New System.Drawing.Size(454, 95)
        Me.lblAdmin_smartchart_and_grid_chart_font_display.TabIndex = 154
        Me.lblAdmin_smartchart_and_grid_chart_font_display.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAdmin_smartchart_and_grid_header_italics
        '
        Me.lblAdmin_smartchart_and_grid_header_italics.Location = New System.Drawing.Point(3, 133)
        Me.lblAdmin_smartchart_and_grid_header_italics.Name = "lblAdmin_smartchart_and_grid_header_italics"
        Me.lblAdmin_smartchart_and_grid_header_italics.Size = New System.Drawing.Size(129, 20)
        Me.lblAdmin_smartchart_and_grid_header_italics.TabIndex = 153
        Me.lblAdmin_smartchart_and_grid_header_italics.Text = "Chartheader, italics"
        '
        'cbxAdmin_smartchart_and_grid_header_italics
        '
        Me.cbxAdmin_smartchart_and_grid_header_italics.AutoSize = True
        Me.cbxAdmin_smartchart_and_grid_header_italics.Location = New System.Drawing.Point(169, 133)
        Me.cbxAdmin_smartchart_and_grid_header_italics.Name = "cbxAdmin_smartchart_and_grid_header_italics"
        Me.cbxAdmin_smartchart_and_grid_header_italics.Size = New System.Drawing.Size(15, 14)
        Me.cbxAdmin_smartchart_and_grid_header_italics.TabIndex = 152
        Me.cbxAdmin_smartchart_and_grid_header_italics.UseVisualStyleBackColor = True
        '
        'lblAdmin_smartchart_and_grid_header_bold
        '
        Me.lblAdmin_smartchart_and_grid_header_bold.Location = New System.Drawing.Point(3, 108)
        Me.lblAdmin_smartchart_and_grid_header_bold.Name = "lblAdmin_smartchart_and_grid_header_bold"
        Me.lblAdmin_smartchart_and_grid_header_bold.Size = New System.Drawing.Size(129, 20)
        Me.lblAdmin_smartchart_and_grid_header_bold.TabIndex = 151
        Me.lblAdmin_smartchart_and_grid_header_bold.Text = "Chartheader, bold"
        '
        'cbxAdmin_smartchart_and_grid_header_bold
        '
        Me.cbxAdmin_smartchart_and_grid_header_bold.AutoSize = True
        Me.cbxAdmin_smartchart_and_grid_header_bold.Location = New System.Drawing.Point(169, 108)
        Me.cbxAdmin_smartchart_and_grid_header_bold.Name = "cbxAdmin_smartchart_and_grid_header_bold"
        Me.cbxAdmin_smartchart_and_grid_header_bold.Size = New System.Drawing.Size(15, 14)
        Me.cbxAdmin_smartchart_and_grid_header_bold.TabIndex = 150
        Me.cbxAdmin_smartchart_and_grid_header_bold.UseVisualStyleBackColor = True
        '
        'cbAdmin_smartchart_and_grid_sql_query_link
        '
        Me.cbAdmin_smartchart_and_grid_sql_query_link.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbAdmin_smartchart_and_grid_sql_query_link.FormattingEnabled = True
        Me.cbAdmin_smartchart_and_grid_sql_query_link.Location = New System.Drawing.Point(169, 8)
        Me.cbAdmin_smartchart_and_grid_sql_query_link.Name = "cbAdmin_smartchart_and_grid_sql_query_link"
        Me.cbAdmin_smartchart_and_grid_sql_query_link.Size = New System.Drawing.Size(330, 21)
        Me.cbAdmin_smartchart_and_grid_sql_query_link.TabIndex = 149
        '
        'cbAdmin_smartchart_and_grid_heading_font
        '
        Me.cbAdmin_smartchart_and_grid_heading_font.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbAdmin_smartchart_and_grid_heading_font.FormattingEnabled = True
        Me.cbAdmin_smartchart_and_grid_heading_font.Location = New System.Drawing.Point(169, 58)
        Me.cbAdmin_smartchart_and_grid_heading_font.Name = "cbAdmin_smartchart_and_grid_heading_font"
        Me.cbAdmin_smartchart_and_grid_heading_font.Size = New System.Drawing.Size(330, 21)
        Me.cbAdmin_smartchart_and_grid_heading_font.TabIndex = 148
        '
        'txtAdmin_smartchart_and_grid_heading_fontsize
        '
        Me.txtAdmin_smartchart_and_grid_heading_fontsize.Location = New System.Drawing.Point(169, 83)
        Me.txtAdmin_smartchart_and_grid_heading_fontsize.Name = "txtAdmin_smartchart_and_grid_heading_fontsize"
        Me.txtAdmin_smartchart_and_grid_heading_fontsize.Size = New System.Drawing.Size(330, 21)
        Me.txtAdmin_smartchart_and_grid_heading_fontsize.TabIndex = 147
        '
        'lblAdmin_smartchart_and_grid_heading_fontsize
        '
        Me.lblAdmin_smartchart_and_grid_heading_fontsize.Location = New System.Drawing.Point(3, 83)
        Me.lblAdmin_smartchart_and_grid_heading_fontsize.Name = "lblAdmin_smartchart_and_grid_heading_fontsize"
        Me.lblAdmin_smartchart_and_grid_heading_fontsize.Size = New System.Drawing.Size(160, 20)
        Me.lblAdmin_smartchart_and_grid_heading_fontsize.TabIndex = 146
        Me.lblAdmin_smartchart_and_grid_heading_fontsize.Text = "Chartheader fontsize"
        '
        'lblAdmin_smartchart_and_grid_heading_font
        '
        Me.lblAdmin_smartchart_and_grid_heading_font.Location = New System.Drawing.Point(3, 58)
        Me.lblAdmin_smartchart_and_grid_heading_font.Name = "lblAdmin_smartchart_and_grid_heading_font"
        Me.lblAdmin_smartchart_and_grid_heading_font.Size = New System.Drawing.Size(160, 20)
        Me.lblAdmin_smartchart_and_grid_heading_font.TabIndex = 145
        Me.lblAdmin_smartchart_and_grid_heading_font.Text = "Chartheader font"
        '
        'txtAdmin_smartchart_and_grid_heading
        '
        Me.txtAdmin_smartchart_and_grid_heading.Location = New System.Drawing.Point(169, 33)
        Me.txtAdmin_smartchart_and_grid_heading.MaxLength = 100
        Me.txtAdmin_smartchart_and_grid_heading.Name = "txtAdmin_smartchart_and_grid_heading"
        Me.txtAdmin_smartchart_and_grid_heading.Size = New System.Drawing.Size(330, 21)
        Me.txtAdmin_smartchart_and_grid_heading.TabIndex = 144
        '
        'lblAdmin_smartchart_and_grid_chart_heading
        '
        Me.lblAdmin_smartchart_and_grid_chart_heading.Location = New System.Drawing.Point(3, 33)
        Me.lblAdmin_smartchart_and_grid_chart_heading.Name = "lblAdmin_smartchart_and_grid_chart_heading"
        Me.lblAdmin_smartchart_and_grid_chart_heading.Size = New System.Drawing.Size(160, 20)
        Me.lblAdmin_smartchart_and_grid_chart_heading.TabIndex = 143
        Me.lblAdmin_smartchart_and_grid_chart_heading.Text = "Chartheader text"
        '
        'lblAdmin_smartchart_and_grid_sql_query_link_header
        '
        Me.lblAdmin_smartchart_and_grid_sql_query_link_header.Location = New System.Drawing.Point(3, 8)
        Me.lblAdmin_smartchart_and_grid_sql_query_link_header.Name = "lblAdmin_smartchart_and_grid_sql_query_link_header"
        Me.lblAdmin_smartchart_and_grid_sql_query_link_header.Size = New System.Drawing.Size(160, 20)
        Me.lblAdmin_smartchart_and_grid_sql_query_link_header.TabIndex = 142
        Me.lblAdmin_smartchart_and_grid_sql_query_link_header.Text = "SQL querylink"
        '
        'tpGrid
        '
        Me.tpGrid.Controls.Add(Me.cbxAdmin_attention_smartgrid_DB_background_pictures)
        Me.tpGrid.Controls.Add(Me.dgvAdmin_attention_smartgrid)
        Me.tpGrid.Controls.Add(Me.cbxAdmin_attention_smartgrid_grid_header_backgroundcolor)
        Me.tpGrid.Controls.Add(Me.lblAdmin_smartgrid_grid_header_backgroundcolor)
        Me.tpGrid.Controls.Add(Me.cbxAdmin_attention_smartgrid_textcolor_grid)
        Me.tpGrid.Controls.Add(Me.cbxAdmin_attention_smartgrid_grid_textcolor_heading)
        Me.tpGrid.Controls.Add(Me.lblAdmin_smartgrid_textcolor_grid)
        Me.tpGrid.Controls.Add(Me.lblAdmin_smartgrid_heading)
        Me.tpGrid.Controls.Add(Me.txtAdmin_attention_smartgrid_grid_headersize_pixels)
        Me.tpGrid.Controls.Add(Me.lblAdmin_smartgrid_headersize_pixels)
        Me.tpGrid.Controls.Add(Me.cbxAdmin_attention_smartgrid_grid_color2)
        Me.tpGrid.Controls.Add(Me.lblAdmin_smartgrid_color2)
        Me.tpGrid.Controls.Add(Me.cbxAdmin_attention_smartgrid_grid_color1)
        Me.tpGrid.Controls.Add(Me.lblAdmin_smartgrid_color1)
        Me.tpGrid.Controls.Add(Me.cbxAdmin_attention_smartgrid_query_link)
        Me.tpGrid.Controls.Add(Me.cbxAdmin_attention_smartgrid_grid_font)
        Me.tpGrid.Controls.Add(Me.cbxAdmin_attention_smartgrid_grid_heading_font)
        Me.tpGrid.Controls.Add(Me.txtAdmin_attention_smartgrid_grid_padding)
        Me.tpGrid.Controls.Add(Me.lblAdmin_smartgrid_padding)
        Me.tpGrid.Controls.Add(Me.lblAdmin_smartgrid_backdrop)
        Me.tpGrid.Controls.Add(Me.txtAdmin_attention_smartgrid_grid_fontsize)
        Me.tpGrid.Controls.Add(Me.lblAdmin_smartgrid_grid_fontsize)
        Me.tpGrid.Controls.Add(Me.lblAdmin_smartgrid_grid_font)
        Me.tpGrid.Controls.Add(Me.txtAdmin_attention_smartgrid_grid_heading_fontsize)
        Me.tpGrid.Controls.Add(Me.lblAdmin_smartgrid_heading_fontsize)
        Me.tpGrid.Controls.Add(Me.lblAdmin_smartgrid_grid_heading_font)
        Me.tpGrid.Controls.Add(Me.txtAdmin_attention_smartgrid_grid_heading)
        Me.tpGrid.Controls.Add(Me.lblAdmin_smartgrid_grid_heading)
        Me.tpGrid.Controls.Add(Me.lblAdmin_smartgrid_query_link)
        Me.tpGrid.Controls.Add(Me.txtAdmin_attention_smartgrid_grid_description)
        Me.tpGrid.Controls.Add(Me.lblAdmin_smartgrid_grid_description)
        Me.tpGrid.Controls.Add(Me.txtAdmin_attention_smartgrid_grid_id)
        Me.tpGrid.Controls.Add(Me.lblAdmin_smartgrid_grid_id)
        Me.tpGrid.Location = New System.Drawing.Point(4, 22)
        Me.tpGrid.Name = "tpGrid"
        Me.tpGrid.Size = New System.Drawing.Size(992, 415)
        Me.tpGrid.TabIndex = 1
        Me.tpGrid.Text = "tpGrid"
        Me.tpGrid.UseVisualStyleBackColor = True
        '
        'cbxAdmin_attention_smartgrid_DB_background_pictures
        '
        Me.cbxAdmin_attention_smartgrid_DB_background_pictures.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxAdmin_attention_smartgrid_DB_background_pictures.FormattingEnabled = True
        Me.cbxAdmin_attention_smartgrid_DB_background_pictures.Location = New System.Drawing.Point(454, 88)
        Me.cbxAdmin_attention_smartgrid_DB_background_pictures.Name = "cbxAdmin_attention_smartgrid_DB_background_pictures"
        Me.cbxAdmin_attention_smartgrid_DB_background_pictures.Size = New System.Drawing.Size(223, 21)
        Me.cbxAdmin_attention_smartgrid_DB_background_pictures.TabIndex = 195
        '
        'dgvAdmin_attention_smartgrid
        '
        Me.dgvAdmin_attention_smartgrid.AllowUserToAddRows = False
        Me.dgvAdmin_attention_smartgrid.AllowUserToDeleteRows = False
        Me.dgvAdmin_attention_smartgrid.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgvAdmin_attention_smartgrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvAdmin_attention_smartgrid.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.dgvAdmin_attention_smartgrid.Location = New System.Drawing.Point(10, 160)
        Me.dgvAdmin_attention_smartgrid.MultiSelect = False
        Me.dgvAdmin_attention_smartgrid.Name = "dgvAdmin_attention_smartgrid"
        Me.dgvAdmin_attention_smartgrid.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvAdmin_attention_smartgrid.Size = New System.Drawing.Size(979, 252)
        Me.dgvAdmin_attention_smartgrid.TabIndex = 194
        Me.dgvAdmin_attention_smartgrid.TabStop = False
        '
        'cbxAdmin_attention_smartgrid_grid_header_backgroundcolor
        '
        Me.cbxAdmin_attention_smartgrid_grid_header_backgroundcolor.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxAdmin_attention_smartgrid_grid_header_backgroundcolor.FormattingEnabled = True
        Me.cbxAdmin_attention_smartgrid_grid_header_backgroundcolor.Location = New System.Drawing.Point(832, 132)
        Me.cbxAdmin_attention_smartgrid_grid_header_backgroundcolor.Name = "cbxAdmin_attention_smartgrid_grid_header_backgroundcolor"
        Me.cbxAdmin_attention_smartgrid_grid_header_backgroundcolor.Size = New System.Drawing.Size(141, 21)
        Me.cbxAdmin_attention_smartgrid_grid_header_backgroundcolor.TabIndex = 193
        '
        'lblAdmin_smartgrid_grid_header_backgroundcolor
        '
        Me.lblAdmin_smartgrid_grid_header_backgroundcolor.Location = New System.Drawing.Point(684, 132)
        Me.lblAdmin_smartgrid_grid_header_backgroundcolor.Name = "lblAdmin_smartgrid_grid_header_backgroundcolor"
        Me.lblAdmin_smartgrid_grid_header_backgroundcolor.Size = New System.Drawing.Size(115, 20)
        Me.lblAdmin_smartgrid_grid_header_backgroundcolor.TabIndex = 192
        Me.lblAdmin_smartgrid_grid_header_backgroundcolor.Text = "Grid header textcolor"
        '
        'cbxAdmin_attention_smartgrid_textcolor_grid
        '
        Me.cbxAdmin_attention_smartgrid_textcolor_grid.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxAdmin_attention_smartgrid_textcolor_grid.FormattingEnabled = True
        Me.cbxAdmin_attention_smartgrid_textcolor_grid.Location = New System.Drawing.Point(832, 107)
        Me.cbxAdmin_attention_smartgrid_textcolor_grid.Name = "cbxAdmin_attention_smartgrid_textcolor_grid"
        Me.cbxAdmin_attention_smartgrid_textcolor_grid.Size = New System.Drawing.Size(141, 21)
        Me.cbxAdmin_attention_smartgrid_textcolor_grid.TabIndex = 191
        '
        'cbxAdmin_attention_smartgrid_grid_textcolor_heading
        '
        Me.cbxAdmin_attention_smartgrid_grid_textcolor_heading.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxAdmin_attention_smartgrid_grid_textcolor_heading.FormattingEnabled = True
        Me.cbxAdmin_attention_smartgrid_grid_textcolor_heading.Location = New System.Drawing.Point(832, 82)
        Me.cbxAdmin_attention_smartgrid_grid_textcolor_heading.Name = "cbxAdmin_attention_smartgrid_grid_textcolor_heading"
        Me.cbxAdmin_attention_smartgrid_grid_textcolor_heading.Size = New System.Drawing.Size(141, 21)
        Me.cbxAdmin_attention_smartgrid_grid_textcolor_heading.TabIndex = 190
        '
        'lblAdmin_smartgrid_textcolor_grid
        '
        Me.lblAdmin_smartgrid_textcolor_grid.Location = New System.Drawing.Point(684, 107)
        Me.lblAdmin_smartgrid_textcolor_grid.Name = "lblAdmin_smartgrid_textcolor_grid"
        Me.lblAdmin_smartgrid_textcolor_grid.Size = New System.Drawing.Size(142, 20)
        Me.lblAdmin_smartgrid_textcolor_grid.TabIndex = 189
        Me.lblAdmin_smartgrid_textcolor_grid.Text = "Textcolor grid"
        '
        'lblAdmin_smartgrid_heading
        '
        Me.lblAdmin_smartgrid_heading.Location = New System.Drawing.Point(684, 82)
        Me.lblAdmin_smartgrid_heading.Name = "lblAdmin_smartgrid_heading"
        Me.lblAdmin_smartgrid_heading.Size = New System.Drawing.Size(142, 20)
        Me.lblAdmin_smartgrid_heading.TabIndex = 188
        Me.lblAdmin_smartgrid_heading.Text = "Textcolor heading"
        '
        'txtAdmin_attention_smartgrid_grid_headersize_pixels
        '
        Me.txtAdmin_attention_smartgrid_grid_headersize_pixels.Location = New System.Drawing.Point(832, 57)
        Me.txtAdmin_attention_smartgrid_grid_headersize_pixels.Name = "txtAdmin_attention_smartgrid_grid_headersize_pixels"
        Me.txtAdmin_attention_smartgrid_grid_headersize_pixels.Size = New System.Drawing.Size(141, 21)
        Me.txtAdmin_attention_smartgrid_grid_headersize_pixels.TabIndex = 187
        '
        'lblAdmin_smartgrid_headersize_pixels
        '
        Me.lblAdmin_smartgrid_headersize_pixels.Location = New System.Drawing.Point(684, 57)
        Me.lblAdmin_smartgrid_headersize_pixels.Name = "lblAdmin_smartgrid_headersize_pixels"
        Me.lblAdmin_smartgrid_headersize_pixels.Size = New System.Drawing.Size(142, 20)
        Me.lblAdmin_smartgrid_headersize_pixels.TabIndex = 186
        Me.lblAdmin_smartgrid_headersize_pixels.Text = "Headersize, pixels"
        '
        'cbxAdmin_attention_smartgrid_grid_color2
        '
        Me.cbxAdmin_attention_smartgrid_grid_color2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxAdmin_attention_smartgrid_grid_color2.FormattingEnabled = True
        Me.cbxAdmin_attention_smartgrid_grid_color2.Location = New System.Drawing.Point(833, 33)
        Me.cbxAdmin_attention_smartgrid_grid_color2.Name = "cbxAdmin_attention_smartgrid_grid_color2"
        Me.cbxAdmin_attention_smartgrid_grid_color2.Size = New System.Drawing.Size(140, 21)
        Me.cbxAdmin_attention_smartgrid_grid_color2.TabIndex = 185
        '
        'lblAdmin_smartgrid_color2
        '
        Me.lblAdmin_smartgrid_color2.Location = New System.Drawing.Point(684, 36)
        Me.lblAdmin_smartgrid_color2.Name = "lblAdmin_smartgrid_color2"
        Me.lblAdmin_smartgrid_color2.Size = New System.Drawing.Size(128, 20)
        Me.lblAdmin_smartgrid_color2.TabIndex = 184
        Me.lblAdmin_smartgrid_color2.Text = "Rowcolor 2"
        '
        'cbxAdmin_attention_smartgrid_grid_color1
        '
        Me.cbxAdmin_attention_smartgrid_grid_color1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxAdmin_attention_smartgrid_grid_color1.FormattingEnabled = True
        Me.cbxAdmin_attention_smartgrid_grid_color1.Location = New System.Drawing.Point(833, 8)
        Me.cbxAdmin_attention_smartgrid_grid_color1.Name = "cbxAdmin_attention_smartgrid_grid_color1"
        Me.cbxAdmin_attention_smartgrid_grid_color1.Size = New System.Drawing.Size(140, 21)
        Me.cbxAdmin_attention_smartgrid_grid_color1.TabIndex = 183
        '
        'lblAdmin_smartgrid_color1
        '
        Me.lblAdmin_smartgrid_color1.Location = New System.Drawing.Point(684, 11)
        Me.lblAdmin_smartgrid_color1.Name = "lblAdmin_smartgrid_color1"
        Me.lblAdmin_smartgrid_color1.Size = New System.Drawing.Size(128, 20)
        Me.lblAdmin_smartgrid_color1.TabIndex = 182
        Me.lblAdmin_smartgrid_color1.Text = "Rowcolor 1"
        '
        'cbxAdmin_attention_smartgrid_query_link
        '
        Me.cbxAdmin_attention_smartgrid_query_link.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxAdmin_attention_smartgrid_query_link.FormattingEnabled = True
        Me.cbxAdmin_attention_smartgrid_query_link.Location = New System.Drawing.Point(118, 61)
        Me.cbxAdmin_attention_smartgrid_query_link.Name = "cbxAdmin_attention_smartgrid_query_link"
        Me.cbxAdmin_attention_smartgrid_query_link.Size = New System.Drawing.Size(148, 21)
        Me.cbxAdmin_attention_smartgrid_query_link.TabIndex = 181
        '
        'cbxAdmin_attention_smartgrid_grid_font
        '
        Me.cbxAdmin_attention_smartgrid_grid_font.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxAdmin_attention_smartgrid_grid_font.FormattingEnabled = True
        Me.cbxAdmin_attention_smartgrid_grid_font.Location = New System.Drawing.Point(454, 33)
        Me.cbxAdmin_attention_smartgrid_grid_font.Name = "cbxAdmin_attention_smartgrid_grid_font"
        Me.cbxAdmin_attention_smartgrid_grid_font.Size = New System.Drawing.Size(223, 21)
        Me.cbxAdmin_attention_smartgrid_grid_font.TabIndex = 180
        '
        'cbxAdmin_attention_smartgrid_grid_heading_font
        '
        Me.cbxAdmin_attention_smartgrid_grid_heading_font.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxAdmin_attention_smartgrid_grid_heading_font.FormattingEnabled = True
        Me.cbxAdmin_attention_smartgrid_grid_heading_font.Location = New System.Drawing.Point(118, 115)
        Me.cbxAdmin_attention_smartgrid_grid_heading_font.Name = "cbxAdmin_attention_smartgrid_grid_heading_font"
        Me.cbxAdmin_attention_smartgrid_grid_heading_font.Size = New System.Drawing.Size(148, 21)
        Me.cbxAdmin_attention_smartgrid_grid_heading_font.TabIndex = 179
        '
        'txtAdmin_attention_smartgrid_grid_padding
        '
        Me.txtAdmin_attention_smartgrid_grid_padding.Location = New System.Drawing.Point(454, 115)
        Me.txtAdmin_attention_smartgrid_grid_padding.Name = "txtAdmin_attention_smartgrid_grid_padding"
        Me.txtAdmin_attention_smartgrid_grid_padding.Size = New System.Drawing.Size(90, 21)
        Me.txtAdmin_attention_smartgrid_grid_padding.TabIndex = 177
        '
        'lblAdmin_smartgrid_padding
        '
        Me.lblAdmin_smartgrid_padding.Location = New System.Drawing.Point(288, 118)
        Me.lblAdmin_smartgrid_padding.Name = "lblAdmin_smartgrid_padding"
        Me.lblAdmin_smartgrid_padding.Size = New System.Drawing.Size(160, 20)
        Me.lblAdmin_smartgrid_padding.TabIndex = 176
        Me.lblAdmin_smartgrid_padding.Text = "Padding (Top and Bottom)"
        '
        'lblAdmin_smartgrid_backdrop
        '
        Me.lblAdmin_smartgrid_backdrop.Location = New System.Drawing.Point(288, 91)
        Me.lblAdmin_smartgrid_backdrop.Name = "lblAdmin_smartgrid_backdrop"
        Me.lblAdmin_smartgrid_backdrop.Size = New System.Drawing.Size(160, 20)
        Me.lblAdmin_smartgrid_backdrop.TabIndex = 174
        Me.lblAdmin_smartgrid_backdrop.Text = "Backdrop"
        '
        'txtAdmin_attention_smartgrid_grid_fontsize
        '
        Me.txtAdmin_attention_smartgrid_grid_fontsize.Location = New System.Drawing.Point(454, 61)
        Me.txtAdmin_attention_smartgrid_grid_fontsize.Name = "txtAdmin_attention_smartgrid_grid_fontsize"
        Me.txtAdmin_attention_smartgrid_grid_fontsize.Size = New System.Drawing.Size(223, 21)
        Me.txtAdmin_attention_smartgrid_grid_fontsize.TabIndex = 173
        '
        'lblAdmin_smartgrid_grid_fontsize
        '
        Me.lblAdmin_smartgrid_grid_fontsize.Location = New System.Drawing.Point(288, 64)
        Me.lblAdmin_smartgrid_grid_fontsize.Name = "lblAdmin_smartgrid_grid_fontsize"
        Me.lblAdmin_smartgrid_grid_fontsize.Size = New System.Drawing.Size(160, 20)
        Me.lblAdmin_smartgrid_grid_fontsize.TabIndex = 172
        Me.lblAdmin_smartgrid_grid_fontsize.Text = "Grid fontsize"
        '
        'lblAdmin_smartgrid_grid_font
        '
        Me.lblAdmin_smartgrid_grid_font.Location = New System.Drawing.Point(288, 36)
        Me.lblAdmin_smartgrid_grid_font.Name = "lblAdmin_smartgrid_grid_font"
        Me.lblAdmin_smartgrid_grid_font.Size = New System.Drawing.Size(160, 20)
        Me.lblAdmin_smartgrid_grid_font.TabIndex = 171
        Me.lblAdmin_smartgrid_grid_font.Text = "Gridfont"
        '
        'txtAdmin_attention_smartgrid_grid_heading_fontsize
        '
        Me.txtAdmin_attention_smartgrid_grid_heading_fontsize.Location = New System.Drawing.Point(454, 8)
        Me.txtAdmin_attention_smartgrid_grid_heading_fontsize.Name = "txtAdmin_attention_smartgrid_grid_heading_fontsize"
        Me.txtAdmin_attention_smartgrid_grid_heading_fontsize.Size = New System.Drawing.Size(148, 21)
        Me.txtAdmin_attention_smartgrid_grid_heading_fontsize.TabIndex = 170
        '
        'lblAdmin_smartgrid_heading_fontsize
        '
        Me.lblAdmin_smartgrid_heading_fontsize.Location = New System.Drawing.Point(288, 11)
        Me.lblAdmin_smartgrid_heading_fontsize.Name = "lblAdmin_smartgrid_heading_fontsize"
        Me.lblAdmin_smartgrid_heading_fontsize.Size = New System.Drawing.Size(172, 20)
        Me.lblAdmin_smartgrid_heading_fontsize.TabIndex = 169
        Me.lblAdmin_smartgrid_heading_fontsize.Text = "Gridheading fontsize"
        '
        'lblAdmin_smartgrid_grid_heading_font
        '
        Me.lblAdmin_smartgrid_grid_heading_font.Location = New System.Drawing.Point(7, 118)
        Me.lblAdmin_smartgrid_grid_heading_font.Name = "lblAdmin_smartgrid_grid_heading_font"
        Me.lblAdmin_smartgrid_grid_heading_font.Size = New System.Drawing.Size(160, 20)
        Me.lblAdmin_smartgrid_grid_heading_font.TabIndex = 168
        Me.lblAdmin_smartgrid_grid_heading_font.Text = "Gridheading font"
        '
        'txtAdmin_attention_smartgrid_grid_heading
        '
        Me.txtAdmin_attention_smartgrid_grid_heading.Location = New System.Drawing.Point(118, 88)
        Me.txtAdmin_attention_smartgrid_grid_heading.MaxLength = 100
        Me.txtAdmin_attention_smartgrid_grid_heading.Name = "txtAdmin_attention_smartgrid_grid_heading"
        Me.txtAdmin_attention_smartgrid_grid_heading.Size = New System.Drawing.Size(148, 21)
        Me.txtAdmin_attention_smartgrid_grid_heading.TabIndex = 167
        '
        'lblAdmin_smartgrid_grid_heading
        '
        Me.lblAdmin_smartgrid_grid_heading.Location = New System.Drawing.Point(7, 91)
        Me.lblAdmin_smartgrid_grid_heading.Name = "lblAdmin_smartgrid_grid_heading"
        Me.lblAdmin_smartgrid_grid_heading.Size = New System.Drawing.Size(160, 20)
        Me.lblAdmin_smartgrid_grid_heading.TabIndex = 166
        Me.lblAdmin_smartgrid_grid_heading.Text = "Gridheading text"
        '
        'lblAdmin_smartgrid_query_link
        '
        Me.lblAdmin_smartgrid_query_link.Location = New System.Drawing.Point(7, 64)
        Me.lblAdmin_smartgrid_query_link.Name = "lblAdmin_smartgrid_query_link"
        Me.lblAdmin_smartgrid_query_link.Size = New System.Drawing.Size(160, 20)
        Me.lblAdmin_smartgrid_query_link.TabIndex = 165
        Me.lblAdmin_smartgrid_query_link.Text = "SQL querylink"
        '
        'txtAdmin_attention_smartgrid_grid_description
        '
        Me.txtAdmin_attention_smartgrid_grid_description.Location = New System.Drawing.Point(118, 34)
        Me.txtAdmin_attention_smartgrid_grid_description.MaxLength = 100
        Me.txtAdmin_attention_smartgrid_grid_description.Name = "txtAdmin_attention_smartgrid_grid_description"
        Me.txtAdmin_attention_smartgrid_grid_description.Size = New System.Drawing.Size(148, 21)
        Me.txtAdmin_attention_smartgrid_grid_description.TabIndex = 164
        '
        'lblAdmin_smartgrid_grid_description
        '
        Me.lblAdmin_smartgrid_grid_description.Location = New System.Drawing.Point(7, 36)
        Me.lblAdmin_smartgrid_grid_description.Name = "lblAdmin_smartgrid_grid_description"
        Me.lblAdmin_smartgrid_grid_description.Size = New System.Drawing.Size(160, 20)
        Me.lblAdmin_smartgrid_grid_description.TabIndex = 163
        Me.lblAdmin_smartgrid_grid_description.Text = "Grid description"
        '
        'txtAdmin_attention_smartgrid_grid_id
        '
        Me.txtAdmin_attention_smartgrid_grid_id.Location = New System.Drawing.Point(118, 8)
        Me.txtAdmin_attention_smartgrid_grid_id.Name = "txtAdmin_attention_smartgrid_grid_id"
        Me.txtAdmin_attention_smartgrid_grid_id.Size = New System.Drawing.Size(148, 21)
        Me.txtAdmin_attention_smartgrid_grid_id.TabIndex = 162
        '
        'lblAdmin_smartgrid_grid_id
        '
        Me.lblAdmin_smartgrid_grid_id.Location = New System.Drawing.Point(7, 11)
        Me.lblAdmin_smartgrid_grid_id.Name = "lblAdmin_smartgrid_grid_id"
        Me.lblAdmin_smartgrid_grid_id.Size = New System.Drawing.Size(160, 20)
        Me.lblAdmin_smartgrid_grid_id.TabIndex = 161
        Me.lblAdmin_smartgrid_grid_id.Text = "Grid ID"
        '
        'tpMixed_slide
        '
        Me.tpMixed_slide.Controls.Add(Me.picConfig_selection)
        Me.tpMixed_slide.Controls.Add(Me.lblMixed_smart_chart_config)
        Me.tpMixed_slide.Controls.Add(Me.cbxMixed_slide_config)
        Me.tpMixed_slide.Controls.Add(Me.cbxMixed_slide_object_ID_6)
        Me.tpMixed_slide.Controls.Add(Me.lblMixed_slide_object_ID_6)
        Me.tpMixed_slide.Controls.Add(Me.cbxMixed_slide_type_6)
        Me.tpMixed_slide.Controls.Add(Me.lblMixed_slide_type_6)
        Me.tpMixed_slide.Controls.Add(Me.cbxMixed_slide_object_ID_5)
        Me.tpMixed_slide.Controls.Add(Me.lblMixed_slide_object_ID_5)
        Me.tpMixed_slide.Controls.Add(Me.cbxMixed_slide_type_5)
        Me.tpMixed_slide.Controls.Add(Me.lblMixed_slide_type_5)
        Me.tpMixed_slide.Controls.Add(Me.txtMixedSlide_slide_description)
        Me.tpMixed_slide.Controls.Add(Me.lblMixedSlide_slide_description)
        Me.tpMixed_slide.Controls.Add(Me.dgvMixed_slide)
        Me.tpMixed_slide.Controls.Add(Me.cbxMixed_slide_object_ID_4)
        Me.tpMixed_slide.Controls.Add(Me.lblMixed_slide_object_ID_4)
        Me.tpMixed_slide.Controls.Add(Me.cbxMixed_slide_type_4)
        Me.tpMixed_slide.Controls.Add(Me.lblMixed_slide_type_4)
        Me.tpMixed_slide.Controls.Add(Me.cbxMixed_slide_object_ID_3)
        Me.tpMixed_slide.Controls.Add(Me.lblMixed_slide_object_ID_3)
        Me.tpMixed_slide.Controls.Add(Me.cbxMixed_slide_type_3)
        Me.tpMixed_slide.Controls.Add(Me.lblMixed_slide_type_3)
        Me.tpMixed_slide.Controls.Add(Me.cbxMixed_slide_object_ID_2)
        Me.tpMixed_slide.Controls.Add(Me.lblMixed_slide_object_ID_2)
        Me.tpMixed_slide.Controls.Add(Me.cbxMixed_slide_type_2)
        Me.tpMixed_slide.Controls.Add(Me.lblMixed_slide_type_2)
        Me.tpMixed_slide.Controls.Add(Me.cbxMixed_slide_object_ID_1)
        Me.tpMixed_slide.Controls.Add(Me.lblMixed_slide_object_ID_1)
        Me.tpMixed_slide.Controls.Add(Me.txtMixed_slide_slideID)
        Me.tpMixed_slide.Controls.Add(Me.lblMixedSlide_slide_ID)
        Me.tpMixed_slide.Controls.Add(Me.cbxMixed_slide_type_1)
        Me.tpMixed_slide.Controls.Add(Me.lblMixed_slide_type_1)
        Me.tpMixed_slide.Location = New System.Drawing.Point(4, 22)
        Me.tpMixed_slide.Name = "tpMixed_slide"
        Me.tpMixed_slide.Size = New System.Drawing.Size(992, 415)
        Me.tpMixed_slide.TabIndex = 2
        Me.tpMixed_slide.Text = "tpMixed_slide"
        Me.tpMixed_slide.UseVisualStyleBackColor = True
        '
        'picConfig_selection
        '
        Me.picConfig_selection.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picConfig_selection.Location = New System.Drawing.Point(834, 58)
        Me.picConfig_selection.Name = "picConfig_selection"
        Me.picConfig_selection.Size = New System.Drawing.Size(150, 71)
        Me.picConfig_selection.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picConfig_selection.TabIndex = 213
        Me.picConfig_selection.TabStop = False
        Me.picConfig_selection.Visible = False
        '
        'lblMixed_smart_chart_config
        '
        Me.lblMixed_smart_chart_config.Location = New System.Drawing.Point(834, 8)
        Me.lblMixed_smart_chart_config.Name = "lblMixed_smart_chart_config"
        Me.lblMixed_smart_chart_config.Size = New System.Drawing.Size(139, 20)
        Me.lblMixed_smart_chart_config.TabIndex = 212
        Me.lblMixed_smart_chart_config.Text = "Config"
        '
        'cbxMixed_slide_config
        '
        Me.cbxMixed_slide_config.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxMixed_slide_config.FormattingEnabled = True
        Me.cbxMixed_slide_config.Location = New System.Drawing.Point(834, 33)
        Me.cbxMixed_slide_config.Name = "cbxMixed_slide_config"
        Me.cbxMixed_slide_config.Size = New System.Drawing.Size(148, 21)
        Me.cbxMixed_slide_config.TabIndex = 211
        '
        'cbxMixed_slide_object_ID_6
        '
        Me.cbxMixed_slide_object_ID_6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxMixed_slide_object_ID_6.FormattingEnabled = True
        Me.cbxMixed_slide_object_ID_6.Location = New System.Drawing.Point(680, 83)
        Me.cbxMixed_slide_object_ID_6.Name = "cbxMixed_slide_object_ID_6"
        Me.cbxMixed_slide_object_ID_6.Size = New System.Drawing.Size(148, 21)
        Me.cbxMixed_slide_object_ID_6.TabIndex = 210
        '
        'lblMixed_slide_object_ID_6
        '
        Me.lblMixed_slide_object_ID_6.Location = New System.Drawing.Point(553, 83)
        Me.lblMixed_slide_object_ID_6.Name = "lblMixed_slide_object_ID_6"
        Me.lblMixed_slide_object_ID_6.Size = New System.Drawing.Size(121, 20)
        Me.lblMixed_slide_object_ID_6.TabIndex = 209
        Me.lblMixed_slide_object_ID_6.Text = "Object ID, pos 6"
        '
        'cbxMixed_slide_type_6
        '
        Me.cbxMixed_slide_type_6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxMixed_slide_type_6.FormattingEnabled = True
        Me.cbxMixed_slide_type_6.Location = New System.Drawing.Point(680, 58)
        Me.cbxMixed_slide_type_6.Name = "cbxMixed_slide_type_6"
        Me.cbxMixed_slide_type_6.Size = New System.Drawing.Size(148, 21)
        Me.cbxMixed_slide_type_6.TabIndex = 208
        '
        'lblMixed_slide_type_6
        '
        Me.lblMixed_slide_type_6.Location = New System.Drawing.Point(553, 58)
        Me.lblMixed_slide_type_6.Name = "lblMixed_slide_type_6"
        Me.lblMixed_slide_type_6.Size = New System.Drawing.Size(121, 20)
        Me.lblMixed_slide_type_6.TabIndex = 207
        Me.lblMixed_slide_type_6.Text = "Type, pos 6"
        '
        'cbxMixed_slide_object_ID_5
        '
        Me.cbxMixed_slide_object_ID_5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxMixed_slide_object_ID_5.FormattingEnabled = True
        Me.cbxMixed_slide_object_ID_5.Location = New System.Drawing.Point(680, 33)
        Me.cbxMixed_slide_object_ID_5.Name = "cbxMixed_slide_object_ID_5"
        Me.cbxMixed_slide_object_ID_5.Size = New System.Drawing.Size(148, 21)
        Me.cbxMixed_slide_object_ID_5.TabIndex = 206
        '
        'lblMixed_slide_object_ID_5
        '
        Me.lblMixed_slide_object_ID_5.Location = New System.Drawing.Point(553, 33)
        Me.lblMixed_slide_object_ID_5.Name = "lblMixed_slide_object_ID_5"
        Me.lblMixed_slide_object_ID_5.Size = New System.Drawing.Size(121, 20)
        Me.lblMixed_slide_object_ID_5.TabIndex = 205
        Me.lblMixed_slide_object_ID_5.Text = "Object ID, pos 5"
        '
        'cbxMixed_slide_type_5
        '
        Me.cbxMixed_slide_type_5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxMixed_slide_type_5.FormattingEnabled = True
        Me.cbxMixed_slide_type_5.Location = New System.Drawing.Point(680, 8)
        Me.cbxMixed_slide_type_5.Name = "cbxMixed_slide_type_5"
        Me.cbxMixed_slide_type_5.Size = New System.Drawing.Size(148, 21)
        Me.cbxMixed_slide_type_5.TabIndex = 204
        '
        'lblMixed_slide_type_5
        '
        Me.lblMixed_slide_type_5.Location = New System.Drawing.Point(553, 8)
        Me.lblMixed_slide_type_5.Name = "lblMixed_slide_type_5"
        Me.lblMixed_slide_type_5.Size = New System.Drawing.Size(121, 20)
        Me.lblMixed_slide_type_5.TabIndex = 203
        Me.lblMixed_slide_type_5.Text = "Type, pos 5"
        '
        'txtMixedSlide_slide_description
        '
        Me.txtMixedSlide_slide_description.Location = New System.Drawing.Point(393, 8)
        Me.txtMixedSlide_slide_description.Name = "txtMixedSlide_slide_description"
        Me.txtMixedSlide_slide_description.Size = New System.Drawing.Size(148, 21)
        Me.txtMixedSlide_slide_description.TabIndex = 202
        '
        'lblMixedSlide_slide_description
        '
        Me.lblMixedSlide_slide_description.Location = New System.Drawing.Point(277, 8)
        Me.lblMixedSlide_slide_description.Name = "lblMixedSlide_slide_description"
        Me.lblMixedSlide_slide_description.Size = New System.Drawing.Size(110, 20)
        Me.lblMixedSlide_slide_description.TabIndex = 201
        Me.lblMixedSlide_slide_description.Text = "Slide ID"
        '
        'dgvMixed_slide
        '
        Me.dgvMixed_slide.AllowUserToAddRows = False
        Me.dgvMixed_slide.AllowUserToDeleteRows = False
        Me.dgvMixed_slide.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgvMixed_slide.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvMixed_slide.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.dgvMixed_slide.Location = New System.Drawing.Point(10, 135)
        Me.dgvMixed_slide.MultiSelect = False
        Me.dgvMixed_slide.Name = "dgvMixed_slide"
        Me.dgvMixed_slide.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvMixed_slide.Size = New System.Drawing.Size(975, 277)
        Me.dgvMixed_slide.TabIndex = 200
        Me.dgvMixed_slide.TabStop = False
        '
        'cbxMixed_slide_object_ID_4
        '
        Me.cbxMixed_slide_object_ID_4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxMixed_slide_object_ID_4.FormattingEnabled = True
        Me.cbxMixed_slide_object_ID_4.Location = New System.Drawing.Point(393, 108)
        Me.cbxMixed_slide_object_ID_4.Name = "cbxMixed_slide_object_ID_4"
        Me.cbxMixed_slide_object_ID_4.Size = New System.Drawing.Size(148, 21)
        Me.cbxMixed_slide_object_ID_4.TabIndex = 199
        '
        'lblMixed_slide_object_ID_4
        '
        Me.lblMixed_slide_object_ID_4.Location = New System.Drawing.Point(277, 108)
        Me.lblMixed_slide_object_ID_4.Name = "lblMixed_slide_object_ID_4"
        Me.lblMixed_slide_object_ID_4.Size = New System.Drawing.Size(160, 20)
        Me.lblMixed_slide_object_ID_4.TabIndex = 198
        Me.lblMixed_slide_object_ID_4.Text = "Object ID, pos 4"
        '
        'cbxMixed_slide_type_4
        '
        Me.cbxMixed_slide_type_4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxMixed_slide_type_4.FormattingEnabled = True
        Me.cbxMixed_slide_type_4.Location = New System.Drawing.Point(393, 83)
        Me.cbxMixed_slide_type_4.Name = "cbxMixed_slide_type_4"
        Me.cbxMixed_slide_type_4.Size = New System.Drawing.Size(148, 21)
        Me.cbxMixed_slide_type_4.TabIndex = 197
        '
        'lblMixed_slide_type_4
        '
        Me.lblMixed_slide_type_4.Location = New System.Drawing.Point(277, 83)
        Me.lblMixed_slide_type_4.Name = "lblMixed_slide_type_4"
        Me.lblMixed_slide_type_4.Size = New System.Drawing.Size(110, 20)
        Me.lblMixed_slide_type_4.TabIndex = 196
        Me.lblMixed_slide_type_4.Text = "Type, pos 4"
        '
        'cbxMixed_slide_object_ID_3
        '
        Me.cbxMixed_slide_object_ID_3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxMixed_slide_object_ID_3.FormattingEnabled = True
        Me.cbxMixed_slide_object_ID_3.Location = New System.Drawing.Point(393, 58)
        Me.cbxMixed_slide_object_ID_3.Name = "cbxMixed_slide_object_ID_3"
        Me.cbxMixed_slide_object_ID_3.Size = New System.Drawing.Size(148, 21)
        Me.cbxMixed_slide_object_ID_3.TabIndex = 195
        '
        'lblMixed_slide_object_ID_3
        '
        Me.lblMixed_slide_object_ID_3.Location = New System.Drawing.Point(277, 58)
        Me.lblMixed_slide_object_ID_3.Name = "lblMixed_slide_object_ID_3"
        Me.lblMixed_slide_object_ID_3.Size = New System.Drawing.Size(110, 20)
        Me.lblMixed_slide_object_ID_3.TabIndex = 194
        Me.lblMixed_slide_object_ID_3.Text = "Object ID, pos 3"
        '
        'cbxMixed_slide_type_3
        '
        Me.cbxMixed_slide_type_3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxMixed_slide_type_3.FormattingEnabled = True
        Me.cbxMixed_slide_type_3.Location = New System.Drawing.Point(393, 33)
        Me.cbxMixed_slide_type_3.Name = "cbxMixed_slide_type_3"
        Me.cbxMixed_slide_type_3.Size = New System.Drawing.Size(148, 21)
        Me.cbxMixed_slide_type_3.TabIndex = 193
        '
        'lblMixed_slide_type_3
        '
        Me.lblMixed_slide_type_3.Location = New System.Drawing.Point(277, 33)
        Me.lblMixed_slide_type_3.Name = "lblMixed_slide_type_3"
        Me.lblMixed_slide_type_3.Size = New System.Drawing.Size(110, 20)
        Me.lblMixed_slide_type_3.TabIndex = 192
        Me.lblMixed_slide_type_3.Text = "Type, pos 3"
        '
        'cbxMixed_slide_object_ID_2
        '
        Me.cbxMixed_slide_object_ID_2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxMixed_slide_object_ID_2.FormattingEnabled = True
        Me.cbxMixed_slide_object_ID_2.Location = New System.Drawing.Point(123, 108)
        Me.cbxMixed_slide_object_ID_2.Name = "cbxMixed_slide_object_ID_2"
        Me.cbxMixed_slide_object_ID_2.Size = New System.Drawing.Size(148, 21)
        Me.cbxMixed_slide_object_ID_2.TabIndex = 191
        '
        'lblMixed_slide_object_ID_2
        '
        Me.lblMixed_slide_object_ID_2.Location = New System.Drawing.Point(7, 108)
        Me.lblMixed_slide_object_ID_2.Name = "lblMixed_slide_object_ID_2"
        Me.lblMixed_slide_object_ID_2.Size = New System.Drawing.Size(160, 20)
        Me.lblMixed_slide_object_ID_2.TabIndex = 190
        Me.lblMixed_slide_object_ID_2.Text = "Object ID, pos 2"
        '
        'cbxMixed_slide_type_2
        '
        Me.cbxMixed_slide_type_2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxMixed_slide_type_2.FormattingEnabled = True
        Me.cbxMixed_slide_type_2.Location = New System.Drawing.Point(123, 83)
        Me.cbxMixed_slide_type_2.Name = "cbxMixed_slide_type_2"
        Me.cbxMixed_slide_type_2.Size = New System.Drawing.Size(148, 21)
        Me.cbxMixed_slide_type_2.TabIndex = 189
        '
        'lblMixed_slide_type_2
        '
        Me.lblMixed_slide_type_2.Location = New System.Drawing.Point(7, 83)
        Me.lblMixed_slide_type_2.Name = "lblMixed_slide_type_2"
        Me.lblMixed_slide_type_2.Size = New System.Drawing.Size(110, 20)
        Me.lblMixed_slide_type_2.TabIndex = 188
        Me.lblMixed_slide_type_2.Text = "Type, pos 2"
        '
        'cbxMixed_slide_object_ID_1
        '
        Me.cbxMixed_slide_object_ID_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxMixed_slide_object_ID_1.FormattingEnabled = True
        Me.cbxMixed_slide_object_ID_1.Location = New System.Drawing.Point(123, 58)
        Me.cbxMixed_slide_object_ID_1.Name = "cbxMixed_slide_object_ID_1"
        Me.cbxMixed_slide_object_ID_1.Size = New System.Drawing.Size(148, 21)
        Me.cbxMixed_slide_object_ID_1.TabIndex = 187
        '
        'lblMixed_slide_object_ID_1
        '
        Me.lblMixed_slide_object_ID_1.Location = New System.Drawing.Point(7, 58)
        Me.lblMixed_slide_object_ID_1.Name = "lblMixed_slide_object_ID_1"
        Me.lblMixed_slide_object_ID_1.Size = New System.Drawing.Size(160, 20)
        Me.lblMixed_slide_object_ID_1.TabIndex = 186
        Me.lblMixed_slide_object_ID_1.Text = "Object ID, pos 1"
        '
        'txtMixed_slide_slideID
        '
        Me.txtMixed_slide_slideID.Location = New System.Drawing.Point(123, 8)
        Me.txtMixed_slide_slideID.Name = "txtMixed_slide_slideID"
        Me.txtMixed_slide_slideID.Size = New System.Drawing.Size(148, 21)
        Me.txtMixed_slide_slideID.TabIndex = 185
        '
        'lblMixedSlide_slide_ID
        '
        Me.lblMixedSlide_slide_ID.Location = New System.Drawing.Point(7, 8)
        Me.lblMixedSlide_slide_ID.Name = "lblMixedSlide_slide_ID"
        Me.lblMixedSlide_slide_ID.Size = New System.Drawing.Size(160, 20)
        Me.lblMixedSlide_slide_ID.TabIndex = 184
        Me.lblMixedSlide_slide_ID.Text = "Slide ID"
        '
        'cbxMixed_slide_type_1
        '
        Me.cbxMixed_slide_type_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxMixed_slide_type_1.FormattingEnabled = True
        Me.cbxMixed_slide_type_1.Location = New System.Drawing.Point(123, 33)
        Me.cbxMixed_slide_type_1.Name = "cbxMixed_slide_type_1"
        Me.cbxMixed_slide_type_1.Size = New System.Drawing.Size(148, 21)
        Me.cbxMixed_slide_type_1.TabIndex = 183
        '
        'lblMixed_slide_type_1
        '
        Me.lblMixed_slide_type_1.Location = New System.Drawing.Point(7, 33)
        Me.lblMixed_slide_type_1.Name = "lblMixed_slide_type_1"
        Me.lblMixed_slide_type_1.Size = New System.Drawing.Size(160, 20)
        Me.lblMixed_slide_type_1.TabIndex = 182
        Me.lblMixed_slide_type_1.Text = "Type, pos 1"
        '
        'tabpWeb
        '
        Me.tabpWeb.Controls.Add(Me.lblWeb_header_underline)
        Me.tabpWeb.Controls.Add(Me.cbxWeb_header_underline)
        Me.tabpWeb.Controls.Add(Me.lblWeb_header_italics)
        Me.tabpWeb.Controls.Add(Me.cbxWeb_header_italics)
        Me.tabpWeb.Controls.Add(Me.lblWeb_header_bold)
        Me.tabpWeb.Controls.Add(Me.cbxWeb_header_bold)
        Me.tabpWeb.Controls.Add(Me.lblWeb_header_preview)
        Me.tabpWeb.Controls.Add(Me.txtWeb_description)
        Me.tabpWeb.Controls.Add(Me.lblWeb_description)
        Me.tabpWeb.Controls.Add(Me.dgvWeb)
        Me.tabpWeb.Controls.Add(Me.txtWeb_adress)
        Me.tabpWeb.Controls.Add(Me.lblWeb_adress)
        Me.tabpWeb.Controls.Add(Me.txtWeb_header_size_pixels)
        Me.tabpWeb.Controls.Add(Me.lblWeb_header_size_pixels)
        Me.tabpWeb.Controls.Add(Me.txtWeb_heading_fontsize)
        Me.tabpWeb.Controls.Add(Me.lblWeb_heading_fontsize)
        Me.tabpWeb.Controls.Add(Me.cbxWeb_header_font)
        Me.tabpWeb.Controls.Add(Me.lblWeb_header_font)
        Me.tabpWeb.Controls.Add(Me.txtWeb_id)
        Me.tabpWeb.Controls.Add(Me.lblWeb_object_id)
        Me.tabpWeb.Controls.Add(Me.txtWeb_header)
        Me.tabpWeb.Controls.Add(Me.lblWebheader_text)
        Me.tabpWeb.Location = New System.Drawing.Point(4, 22)
        Me.tabpWeb.Name = "tabpWeb"
        Me.tabpWeb.Size = New System.Drawing.Size(992, 415)
        Me.tabpWeb.TabIndex = 3
        Me.tabpWeb.Text = "tabpWeb"
        Me.tabpWeb.UseVisualStyleBackColor = True
        '
        'lblWeb_header_underline
        '
        Me.lblWeb_header_underline.Location = New System.Drawing.Point(328, 83)
        Me.lblWeb_header_underline.Name = "lblWeb_header_underline"
        Me.lblWeb_header_underline.Size = New System.Drawing.Size(129, 20)
        Me.lblWeb_header_underline.TabIndex = 204
        Me.lblWeb_header_underline.Text = "Webheader, underline"
        '
        'cbxWeb_header_underline
        '
        Me.cbxWeb_header_underline.AutoSize = True
        Me.cbxWeb_header_underline.Location = New System.Drawing.Point(494, 83)
        Me.cbxWeb_header_underline.Name = "cbxWeb_header_underline"
        Me.cbxWeb_header_underline.Size = New System.Drawing.Size(15, 14)
        Me.cbxWeb_header_underline.TabIndex = 203
        Me.cbxWeb_header_underline.UseVisualStyleBackColor = True
        '
        'lblWeb_header_italics
        '
        Me.lblWeb_header_italics.Location = New System.Drawing.Point(328, 58)
        Me.lblWeb_header_italics.Name = "lblWeb_header_italics"
        Me.lblWeb_header_italics.Size = New System.Drawing.Size(129, 20)
        Me.lblWeb_header_italics.TabIndex = 202
        Me.lblWeb_header_italics.Text = "Webheader, italics"
        '
        'cbxWeb_header_italics
        '
        Me.cbxWeb_header_italics.AutoSize = True
        Me.cbxWeb_header_italics.Location = New System.Drawing.Point(494, 58)
        Me.cbxWeb_header_italics.Name = "cbxWeb_header_italics"
        Me.cbxWeb_header_italics.Size = New System.Drawing.Size(15, 14)
        Me.cbxWeb_header_italics.TabIndex = 201
        Me.cbxWeb_header_italics.UseVisualStyleBackColor = True
        '
        'lblWeb_header_bold
        '
        Me.lblWeb_header_bold.Location = New System.Drawing.Point(328, 33)
        Me.lblWeb_header_bold.Name = "lblWeb_header_bold"
        Me.lblWeb_header_bold.Size = New System.Drawing.Size(129, 20)
        Me.lblWeb_header_bold.TabIndex = 200
        Me.lblWeb_header_bold.Text = "Webheader, bold"
        '
        'cbxWeb_header_bold
        '
        Me.cbxWeb_header_bold.AutoSize = True
        Me.cbxWeb_header_bold.Location = New System.Drawing.Point(494, 33)
        Me.cbxWeb_header_bold.Name = "cbxWeb_header_bold"
        Me.cbxWeb_header_bold.Size = New System.Drawing.Size(15, 14)
        Me.cbxWeb_header_bold.TabIndex = 199
        Me.cbxWeb_header_bold.UseVisualStyleBackColor = True
        '
        'lblWeb_header_preview
        '
        Me.lblWeb_header_preview.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblWeb_header_preview.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblWeb_header_preview.Location = New System.Drawing.Point(673, 8)
        Me.lblWeb_header_preview.Name = "lblWeb_header_preview"
        Me.lblWeb_header_preview.Size = New System.Drawing.Size(309, 89)
        Me.lblWeb_header_preview.TabIndex = 198
        Me.lblWeb_header_preview.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtWeb_description
        '
        Me.txtWeb_description.Location = New System.Drawing.Point(173, 33)
        Me.txtWeb_description.MaxLength = 100
        Me.txtWeb_description.Name = "txtWeb_description"
        Me.txtWeb_description.Size = New System.Drawing.Size(140, 21)
        Me.txtWeb_description.TabIndex = 197
        '
        'lblWeb_description
        '
        Me.lblWeb_description.Location = New System.Drawing.Point(7, 33)
        Me.lblWeb_description.Name = "lblWeb_description"
        Me.lblWeb_description.Size = New System.Drawing.Size(119, 20)
        Me.lblWeb_description.TabIndex = 196
        Me.lblWeb_description.Text = "Description"
        '
        'dgvWeb
        '
        Me.dgvWeb.AllowUserToAddRows = False
        Me.dgvWeb.AllowUserToDeleteRows = False
        Me.dgvWeb.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgvWeb.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvWeb.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.dgvWeb.Location = New System.Drawing.Point(7, 168)
        Me.dgvWeb.MultiSelect = False
        Me.dgvWeb.Name = "dgvWeb"
        Me.dgvWeb.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvWeb.Size = New System.Drawing.Size(975, 244)
        Me.dgvWeb.TabIndex = 195
        Me.dgvWeb.TabStop = False
        '
        'txtWeb_adress
        '
        Me.txtWeb_adress.Location = New System.Drawing.Point(494, 8)
        Me.txtWeb_adress.MaxLength = 200
        Me.txtWeb_adress.Name = "txtWeb_adress"
        Me.txtWeb_adress.Size = New System.Drawing.Size(140, 21)
        Me.txtWeb_adress.TabIndex = 191
        '
        'lblWeb_adress
        '
        Me.lblWeb_adress.Location = New System.Drawing.Point(328, 8)
        Me.lblWeb_adress.Name = "lblWeb_adress"
        Me.lblWeb_adress.Size = New System.Drawing.Size(142, 20)
        Me.lblWeb_adress.TabIndex = 190
        Me.lblWeb_adress.Text = "Webadress"
        '
        'txtWeb_header_size_pixels
        '
        Me.txtWeb_header_size_pixels.Location = New System.Drawing.Point(173, 142)
        Me.txtWeb_header_size_pixels.Name = "txtWeb_header_size_pixels"
        Me.txtWeb_header_size_pixels.Size = New System.Drawing.Size(140, 21)
        Me.txtWeb_header_size_pixels.TabIndex = 189
        '
        'lblWeb_header_size_pixels
        '
        Me.lblWeb_header_size_pixels.Location = New System.Drawing.Point(7, 143)
        Me.lblWeb_header_size_pixels.Name = "lblWeb_header_size_pixels"
        Me.lblWeb_header_size_pixels.Size = New System.Drawing.Size(119, 20)
        Me.lblWeb_header_size_pixels.TabIndex = 188
        Me.lblWeb_header_size_pixels.Text = "Headersize, pixels"
        '
        'txtWeb_heading_fontsize
        '
        Me.txtWeb_heading_fontsize.Location = New System.Drawing.Point(173, 116)
        Me.txtWeb_heading_fontsize.Name = "txtWeb_heading_fontsize"
        Me.txtWeb_heading_fontsize.Size = New System.Drawing.Size(140, 21)
        Me.txtWeb_heading_fontsize.TabIndex = 172
        '
        'lblWeb_heading_fontsize
        '
        Me.lblWeb_heading_fontsize.Location = New System.Drawing.Point(7, 119)
        Me.lblWeb_heading_fontsize.Name = "lblWeb_heading_fontsize"
        Me.lblWeb_heading_fontsize.Size = New System.Drawing.Size(119, 20)
        Me.lblWeb_heading_fontsize.TabIndex = 171
        Me.lblWeb_heading_fontsize.Text = "Webheading fontsize"
        '
        'cbxWeb_header_font
        '
        Me.cbxWeb_header_font.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxWeb_header_font.FormattingEnabled = True
        Me.cbxWeb_header_font.Location = New System.Drawing.Point(173, 83)
        Me.cbxWeb_header_font.Name = "cbxWeb_header_font"
        Me.cbxWeb_header_font.Size = New System.Drawing.Size(140, 21)
        Me.cbxWeb_header_font.TabIndex = 166
        '
        'lblWeb_header_font
        '
        Me.lblWeb_header_font.Location = New System.Drawing.Point(7, 83)
        Me.lblWeb_header_font.Name = "lblWeb_header_font"
        Me.lblWeb_header_font.Size = New System.Drawing.Size(119, 20)
        Me.lblWeb_header_font.TabIndex = 165
        Me.lblWeb_header_font.Text = "Webheader font"
        '
        'txtWeb_id
        '
        Me.txtWeb_id.Location = New System.Drawing.Point(173, 8)
        Me.txtWeb_id.Name = "txtWeb_id"
        Me.txtWeb_id.Size = New System.Drawing.Size(140, 21)
        Me.txtWeb_id.TabIndex = 164
        '
        'lblWeb_object_id
        '
        Me.lblWeb_object_id.Location = New System.Drawing.Point(7, 8)
        Me.lblWeb_object_id.Name = "lblWeb_object_id"
        Me.lblWeb_object_id.Size = New System.Drawing.Size(119, 20)
        Me.lblWeb_object_id.TabIndex = 163
        Me.lblWeb_object_id.Text = "Object ID"
        '
        'txtWeb_header
        '
        Me.txtWeb_header.Location = New System.Drawing.Point(173, 58)
        Me.txtWeb_header.MaxLength = 100
        Me.txtWeb_header.Name = "txtWeb_header"
        Me.txtWeb_header.Size = New System.Drawing.Size(140, 21)
        Me.txtWeb_header.TabIndex = 146
        '
        'lblWebheader_text
        '
        Me.lblWebheader_text.Location = New System.Drawing.Point(7, 58)
        Me.lblWebheader_text.Name = "lblWebheader_text"
        Me.lblWebheader_text.Size = New System.Drawing.Size(119, 20)
        Me.lblWebheader_text.TabIndex = 145
        Me.lblWebheader_text.Text = "Webheader text"
        '
        'tpGauge
        '
        Me.tpGauge.Controls.Add(Me.cbxGauge_component_background_color)
        Me.tpGauge.Controls.Add(Me.lblGauge_component_background_color)
        Me.tpGauge.Controls.Add(Me.txtGauge_decimals_shown_value)
        Me.tpGauge.Controls.Add(Me.lblGauge_decimals_shown)
        Me.tpGauge.Controls.Add(Me.lblGauge_digital_value)
        Me.tpGauge.Controls.Add(Me.chkGauge_digital_value)
        Me.tpGauge.Controls.Add(Me.cbxGauge_sql_query)
        Me.tpGauge.Controls.Add(Me.lblGauge_sql_query)
        Me.tpGauge.Controls.Add(Me.txtGauge_header_size)
        Me.tpGauge.Controls.Add(Me.lblGauge_header_size)
        Me.tpGauge.Controls.Add(Me.txtGauge_max_value)
        Me.tpGauge.Controls.Add(Me.lblGauge_max_value)
        Me.tpGauge.Controls.Add(Me.txtGauge_min_value)
        Me.tpGauge.Controls.Add(Me.lblGauge_min_value)
        Me.tpGauge.Controls.Add(Me.txtGauge_minor_tickcount)
        Me.tpGauge.Controls.Add(Me.lblGauge_minor_tickcount)
        Me.tpGauge.Controls.Add(Me.txtGauge_major_tickcount)
        Me.tpGauge.Controls.Add(Me.lblGauge_major_tickcount)
        Me.tpGauge.Controls.Add(Me.txtGauge_header_font_size)
        Me.tpGauge.Controls.Add(Me.lblGauge_header_font_size)
        Me.tpGauge.Controls.Add(Me.txtGauge_red_range_end)
        Me.tpGauge.Controls.Add(Me.lblGauge_red_range_end)
        Me.tpGauge.Controls.Add(Me.txtGauge_red_range_start)
        Me.tpGauge.Controls.Add(Me.lblGauge_red_range_start)
        Me.tpGauge.Controls.Add(Me.txtGauge_yellow_range_end)
        Me.tpGauge.Controls.Add(Me.lblGauge_yellow_range_end)
        Me.tpGauge.Controls.Add(Me.txtGauge_yellow_range_start)
        Me.tpGauge.Controls.Add(Me.lblGauge_yellow_range_start)
        Me.tpGauge.Controls.Add(Me.txtGauge_green_range_end)
        Me.tpGauge.Controls.Add(Me.lblGauge_green_range_end)
        Me.tpGauge.Controls.Add(Me.txtGauge_green_range_start)
        Me.tpGauge.Controls.Add(Me.lblGauge_green_range_start)
        Me.tpGauge.Controls.Add(Me.txtGauge_header_text)
        Me.tpGauge.Controls.Add(Me.lblGauge_header_text)
        Me.tpGauge.Controls.Add(Me.txtGauge_description)
        Me.tpGauge.Controls.Add(Me.lblGauge_description)
        Me.tpGauge.Controls.Add(Me.lblGauge_header_underline)
        Me.tpGauge.Controls.Add(Me.chkGauge_header_underline)
        Me.tpGauge.Controls.Add(Me.lblGauge_header_italics)
        Me.tpGauge.Controls.Add(Me.chkGauge_header_italics)
        Me.tpGauge.Controls.Add(Me.lblGauge_header_bold)
        Me.tpGauge.Controls.Add(Me.chkGauge_header_bold)
        Me.tpGauge.Controls.Add(Me.dgvGauge)
        Me.tpGauge.Controls.Add(Me.lblGauge_header_preview)
        Me.tpGauge.Controls.Add(Me.cbxGauge_header_font)
        Me.tpGauge.Controls.Add(Me.lblGauge_header_font)
        Me.tpGauge.Controls.Add(Me.txtGauge_object_id)
        Me.tpGauge.Controls.Add(Me.lblGauge_object_id)
        Me.tpGauge.Location = New System.Drawing.Point(4, 22)
        Me.tpGauge.Name = "tpGauge"
        Me.tpGauge.Size = New System.Drawing.Size(992, 415)
        Me.tpGauge.TabIndex = 4
        Me.tpGauge.Text = "tpGauge"
        Me.tpGauge.UseVisualStyleBackColor = True
        '
        'cbxGauge_component_background_color
        '
        Me.cbxGauge_component_background_color.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxGauge_component_background_color.FormattingEnabled = True
        Me.cbxGauge_component_background_color.Location = New System.Drawing.Point(795, 171)
        Me.cbxGauge_component_background_color.Name = "cbxGauge_component_background_color"
        Me.cbxGauge_component_background_color.Size = New System.Drawing.Size(140, 21)
        Me.cbxGauge_component_background_color.TabIndex = 246
        '
        'lblGauge_component_background_color
        '
        Me.lblGauge_component_background_color.Location = New System.Drawing.Point(629, 174)
        Me.lblGauge_component_background_color.Name = "lblGauge_component_background_color"
        Me.lblGauge_component_background_color.Size = New System.Drawing.Size(126, 20)
        Me.lblGauge_component_background_color.TabIndex = 245
        Me.lblGauge_component_background_color.Text = "Backgroundcolor"
        '
        'txtGauge_decimals_shown_value
        '
        Me.txtGauge_decimals_shown_value.Location = New System.Drawing.Point(795, 194)
        Me.txtGauge_decimals_shown_value.Name = "txtGauge_decimals_shown_value"
        Me.txtGauge_decimals_shown_value.Size = New System.Drawing.Size(95, 21)
        Me.txtGauge_decimals_shown_value.TabIndex = 244
        '
        'lblGauge_decimals_shown
        '
        Me.lblGauge_decimals_shown.Location = New System.Drawing.Point(629, 197)
        Me.lblGauge_decimals_shown.Name = "lblGauge_decimals_shown"
        Me.lblGauge_decimals_shown.Size = New System.Drawing.Size(146, 20)
        Me.lblGauge_decimals_shown.TabIndex = 243
        Me.lblGauge_decimals_shown.Text = "Number of decimals shown"
        '
        'lblGauge_digital_value
        '
        Me.lblGauge_digital_value.Location = New System.Drawing.Point(629, 223)
        Me.lblGauge_digital_value.Name = "lblGauge_digital_value"
        Me.lblGauge_digital_value.Size = New System.Drawing.Size(110, 20)
        Me.lblGauge_digital_value.TabIndex = 242
        Me.lblGauge_digital_value.Text = "Digital gauge"
        '
        'chkGauge_digital_value
        '
        Me.chkGauge_digital_value.AutoSize = True
        Me.chkGauge_digital_value.Location = New System.Drawing.Point(795, 223)
        Me.chkGauge_digital_value.Name = "chkGauge_digital_value"
        Me.chkGauge_digital_value.Size = New System.Drawing.Size(15, 14)
        Me.chkGauge_digital_value.TabIndex = 241
        Me.chkGauge_digital_value.UseVisualStyleBackColor = True
        '
        'cbxGauge_sql_query
        '
        Me.cbxGauge_sql_query.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxGauge_sql_query.FormattingEnabled = True
        Me.cbxGauge_sql_query.Location = New System.Drawing.Point(143, 162)
        Me.cbxGauge_sql_query.Name = "cbxGauge_sql_query"
        Me.cbxGauge_sql_query.Size = New System.Drawing.Size(140, 21)
        Me.cbxGauge_sql_query.TabIndex = 240
        '
        'lblGauge_sql_query
        '
        Me.lblGauge_sql_query.Location = New System.Drawing.Point(7, 165)
        Me.lblGauge_sql_query.Name = "lblGauge_sql_query"
        Me.lblGauge_sql_query.Size = New System.Drawing.Size(118, 20)
        Me.lblGauge_sql_query.TabIndex = 239
        Me.lblGauge_sql_query.Text = "Gauge SQL-query"
        '
        'txtGauge_header_size
        '
        Me.txtGauge_header_size.Location = New System.Drawing.Point(143, 137)
        Me.txtGauge_header_size.Name = "txtGauge_header_size"
        Me.txtGauge_header_size.Size = New System.Drawing.Size(140, 21)
        Me.txtGauge_header_size.TabIndex = 238
        '
        'lblGauge_header_size
        '
        Me.lblGauge_header_size.Location = New System.Drawing.Point(7, 140)
        Me.lblGauge_header_size.Name = "lblGauge_header_size"
        Me.lblGauge_header_size.Size = New System.Drawing.Size(118, 20)
        Me.lblGauge_header_size.TabIndex = 237
        Me.lblGauge_header_size.Text = "Gaugeheader size"
        '
        'txtGauge_max_value
        '
        Me.txtGauge_max_value.Location = New System.Drawing.Point(439, 223)
        Me.txtGauge_max_value.Name = "txtGauge_max_value"
        Me.txtGauge_max_value.Size = New System.Drawing.Size(140, 21)
        Me.txtGauge_max_value.TabIndex = 236
        '
        'lblGauge_max_value
        '
        Me.lblGauge_max_value.Location = New System.Drawing.Point(303, 226)
        Me.lblGauge_max_value.Name = "lblGauge_max_value"
        Me.lblGauge_max_value.Size = New System.Drawing.Size(160, 20)
        Me.lblGauge_max_value.TabIndex = 235
        Me.lblGauge_max_value.Text = "Max. value"
        '
        'txtGauge_min_value
        '
        Me.txtGauge_min_value.Location = New System.Drawing.Point(439, 200)
        Me.txtGauge_min_value.Name = "txtGauge_min_value"
        Me.txtGauge_min_value.Size = New System.Drawing.Size(140, 21)
        Me.txtGauge_min_value.TabIndex = 234
        '
        'lblGauge_min_value
        '
        Me.lblGauge_min_value.Location = New System.Drawing.Point(303, 203)
        Me.lblGauge_min_value.Name = "lblGauge_min_value"
        Me.lblGauge_min_value.Size = New System.Drawing.Size(160, 20)
        Me.lblGauge_min_value.TabIndex = 233
        Me.lblGauge_min_value.Text = "Min. value"
        '
        'txtGauge_minor_tickcount
        '
        Me.txtGauge_minor_tickcount.Location = New System.Drawing.Point(439, 174)
        Me.txtGauge_minor_tickcount.Name = "txtGauge_minor_tickcount"
        Me.txtGauge_minor_tickcount.Size = New System.Drawing.Size(140, 21)
        Me.txtGauge_minor_tickcount.TabIndex = 232
        '
        'lblGauge_minor_tickcount
        '
        Me.lblGauge_minor_tickcount.Location = New System.Drawing.Point(303, 177)
        Me.lblGauge_minor_tickcount.Name = "lblGauge_minor_tickcount"
        Me.lblGauge_minor_tickcount.Size = New System.Drawing.Size(160, 20)
        Me.lblGauge_minor_tickcount.TabIndex = 231
        Me.lblGauge_minor_tickcount.Text = "Minor tickcount"
        '
        'txtGauge_major_tickcount
        '
        Me.txtGauge_major_tickcount.Location = New System.Drawing.Point(439, 151)
        Me.txtGauge_major_tickcount.Name = "txtGauge_major_tickcount"
        Me.txtGauge_major_tickcount.Size = New System.Drawing.Size(140, 21)
        Me.txtGauge_major_tickcount.TabIndex = 230
        '
        'lblGauge_major_tickcount
        '
        Me.lblGauge_major_tickcount.Location = New System.Drawing.Point(303, 154)
        Me.lblGauge_major_tickcount.Name = "lblGauge_major_tickcount"
        Me.lblGauge_major_tickcount.Size = New System.Drawing.Size(160, 20)
        Me.lblGauge_major_tickcount.TabIndex = 229
        Me.lblGauge_major_tickcount.Text = "Major tickcount"
        '
        'txtGauge_header_font_size
        '
        Me.txtGauge_header_font_size.Location = New System.Drawing.Point(143, 113)
        Me.txtGauge_header_font_size.Name = "txtGauge_header_font_size"
        Me.txtGauge_header_font_size.Size = New System.Drawing.Size(140, 21)
        Me.txtGauge_header_font_size.TabIndex = 228
        '
        'lblGauge_header_font_size
        '
        Me.lblGauge_header_font_size.Location = New System.Drawing.Point(7, 116)
        Me.lblGauge_header_font_size.Name = "lblGauge_header_font_size"
        Me.lblGauge_header_font_size.Size = New System.Drawing.Size(130, 20)
        Me.lblGauge_header_font_size.TabIndex = 227
        Me.lblGauge_header_font_size.Text = "Gaugeheader textsize"
        '
        'txtGauge_red_range_end
        '
        Me.txtGauge_red_range_end.Location = New System.Drawing.Point(439, 126)
        Me.txtGauge_red_range_end.Name = "txtGauge_red_range_end"
        Me.txtGauge_red_range_end.Size = New System.Drawing.Size(140, 21)
        Me.txtGauge_red_range_end.TabIndex = 226
        '
        'lblGauge_red_range_end
        '
        Me.lblGauge_red_range_end.Location = New System.Drawing.Point(303, 129)
        Me.lblGauge_red_range_end.Name = "lblGauge_red_range_end"
        Me.lblGauge_red_range_end.Size = New System.Drawing.Size(160, 20)
        Me.lblGauge_red_range_end.TabIndex = 225
        Me.lblGauge_red_range_end.Text = "Red range, end"
        '
        'txtGauge_red_range_start
        '
        Me.txtGauge_red_range_start.Location = New System.Drawing.Point(439, 103)
        Me.txtGauge_red_range_start.Name = "txtGauge_red_range_start"
        Me.txtGauge_red_range_start.Size = New System.Drawing.Size(140, 21)
        Me.txtGauge_red_range_start.TabIndex = 224
        '
        'lblGauge_red_range_start
        '
        Me.lblGauge_red_range_start.Location = New System.Drawing.Point(303, 106)
        Me.lblGauge_red_range_start.Name = "lblGauge_red_range_start"
        Me.lblGauge_red_range_start.Size = New System.Drawing.Size(160, 20)
        Me.lblGauge_red_range_start.TabIndex = 223
        Me.lblGauge_red_range_start.Text = "Red range, start"
        '
        'txtGauge_yellow_range_end
        '
        Me.txtGauge_yellow_range_end.Location = New System.Drawing.Point(439, 79)
        Me.txtGauge_yellow_range_end.Name = "txtGauge_yellow_range_end"
        Me.txtGauge_yellow_range_end.Size = New System.Drawing.Size(140, 21)
        Me.txtGauge_yellow_range_end.TabIndex = 222
        '
        'lblGauge_yellow_range_end
        '
        Me.lblGauge_yellow_range_end.Location = New System.Drawing.Point(303, 82)
        Me.lblGauge_yellow_range_end.Name = "lblGauge_yellow_range_end"
        Me.lblGauge_yellow_range_end.Size = New System.Drawing.Size(160, 20)
        Me.lblGauge_yellow_range_end.TabIndex = 221
        Me.lblGauge_yellow_range_end.Text = "Yellow range, end"
        '
        'txtGauge_yellow_range_start
        '
        Me.txtGauge_yellow_range_start.Location = New System.Drawing.Point(439, 56)
        Me.txtGauge_yellow_range_start.Name = "txtGauge_yellow_range_start"
        Me.txtGauge_yellow_range_start.Size = New System.Drawing.Size(140, 21)
        Me.txtGauge_yellow_range_start.TabIndex = 220
        '
        'lblGauge_yellow_range_start
        '
        Me.lblGauge_yellow_range_start.Location = New System.Drawing.Point(303, 59)
        Me.lblGauge_yellow_range_start.Name = "lblGauge_yellow_range_start"
        Me.lblGauge_yellow_range_start.Size = New System.Drawing.Size(160, 20)
        Me.lblGauge_yellow_range_start.TabIndex = 219
        Me.lblGauge_yellow_range_start.Text = "Yellow range, start"
        '
        'txtGauge_green_range_end
        '
        Me.txtGauge_green_range_end.Location = New System.Drawing.Point(439, 35)
        Me.txtGauge_green_range_end.Name = "txtGauge_green_range_end"
        Me.txtGauge_green_range_end.Size = New System.Drawing.Size(140, 21)
        Me.txtGauge_green_range_end.TabIndex = 218
        '
        'lblGauge_green_range_end
        '
        Me.lblGauge_green_range_end.Location = New System.Drawing.Point(303, 38)
        Me.lblGauge_green_range_end.Name = "lblGauge_green_range_end"
        Me.lblGauge_green_range_end.Size = New System.Drawing.Size(160, 20)
        Me.lblGauge_green_range_end.TabIndex = 217
        Me.lblGauge_green_range_end.Text = "Green range, end"
        '
        'txtGauge_green_range_start
        '
        Me.txtGauge_green_range_start.Location = New System.Drawing.Point(439, 12)
        Me.txtGauge_green_range_start.Name = "txtGauge_green_range_start"
        Me.txtGauge_green_range_start.Size = New System.Drawing.Size(140, 21)
        Me.txtGauge_green_range_start.TabIndex = 216
        '
        'lblGauge_green_range_start
        '
        Me.lblGauge_green_range_start.Location = New System.Drawing.Point(303, 15)
        Me.lblGauge_green_range_start.Name = "lblGauge_green_range_start"
        Me.lblGauge_green_range_start.Size = New System.Drawing.Size(160, 20)
        Me.lblGauge_green_range_start.TabIndex = 215
        Me.lblGauge_green_range_start.Text = "Green range, start"
        '
        'txtGauge_header_text
        '
        Me.txtGauge_header_text.Location = New System.Drawing.Point(143, 65)
        Me.txtGauge_header_text.MaxLength = 100
        Me.txtGauge_header_text.Name = "txtGauge_header_text"
        Me.txtGauge_header_text.Size = New System.Drawing.Size(140, 21)
        Me.txtGauge_header_text.TabIndex = 214
        '
        'lblGauge_header_text
        '
        Me.lblGauge_header_text.Location = New System.Drawing.Point(7, 68)
        Me.lblGauge_header_text.Name = "lblGauge_header_text"
        Me.lblGauge_header_text.Size = New System.Drawing.Size(105, 20)
        Me.lblGauge_header_text.TabIndex = 213
        Me.lblGauge_header_text.Text = "Gaugeheader text"
        '
        'txtGauge_description
        '
        Me.txtGauge_description.Location = New System.Drawing.Point(143, 42)
        Me.txtGauge_description.MaxLength = 100
        Me.txtGauge_description.Name = "txtGauge_description"
        Me.txtGauge_description.Size = New System.Drawing.Size(140, 21)
        Me.txtGauge_description.TabIndex = 212
        '
        'lblGauge_description
        '
        Me.lblGauge_description.Location = New System.Drawing.Point(7, 45)
        Me.lblGauge_description.Name = "lblGauge_description"
        Me.lblGauge_description.Size = New System.Drawing.Size(118, 20)
        Me.lblGauge_description.TabIndex = 211
        Me.lblGauge_description.Text = "Description"
        '
        'lblGauge_header_underline
        '
        Me.lblGauge_header_underline.Location = New System.Drawing.Point(7, 235)
        Me.lblGauge_header_underline.Name = "lblGauge_header_underline"
        Me.lblGauge_header_underline.Size = New System.Drawing.Size(175, 17)
        Me.lblGauge_header_underline.TabIndex = 210
        Me.lblGauge_header_underline.Text = "Gaugeheader, underline"
        '
        'chkGauge_header_underline
        '
        Me.chkGauge_header_underline.AutoSize = True
        Me.chkGauge_header_underline.Location = New System.Drawing.Point(268, 235)
        Me.chkGauge_header_underline.Name = "chkGauge_header_underline"
        Me.chkGauge_header_underline.Size = New System.Drawing.Size(15, 14)
        Me.chkGauge_header_underline.TabIndex = 209
        Me.chkGauge_header_underline.UseVisualStyleBackColor = True
        '
        'lblGauge_header_italics
        '
        Me.lblGauge_header_italics.Location = New System.Drawing.Point(7, 212)
        Me.lblGauge_header_italics.Name = "lblGauge_header_italics"
        Me.lblGauge_header_italics.Size = New System.Drawing.Size(175, 20)
        Me.lblGauge_header_italics.TabIndex = 208
        Me.lblGauge_header_italics.Text = "Gaugeheader, italics"
        '
        'chkGauge_header_italics
        '
        Me.chkGauge_header_italics.AutoSize = True
        Me.chkGauge_header_italics.Location = New System.Drawing.Point(268, 212)
        Me.chkGauge_header_italics.Name = "chkGauge_header_italics"
        Me.chkGauge_header_italics.Size = New System.Drawing.Size(15, 14)
        Me.chkGauge_header_italics.TabIndex = 207
        Me.chkGauge_header_italics.UseVisualStyleBackColor = True
        '
        'lblGauge_header_bold
        '
        Me.lblGauge_header_bold.Location = New System.Drawing.Point(7, 188)
        Me.lblGauge_header_bold.Name = "lblGauge_header_bold"
        Me.lblGauge_header_bold.Size = New System.Drawing.Size(175, 20)
        Me.lblGauge_header_bold.TabIndex = 206
        Me.lblGauge_header_bold.Text = "Gaugeheader, bold"
        '
        'chkGauge_header_bold
        '
        Me.chkGauge_header_bold.AutoSize = True
        Me.chkGauge_header_bold.Location = New System.Drawing.Point(268, 188)
        Me.chkGauge_header_bold.Name = "chkGauge_header_bold"
        Me.chkGauge_header_bold.Size = New System.Drawing.Size(15, 14)
        Me.chkGauge_header_bold.TabIndex = 205
        Me.chkGauge_header_bold.UseVisualStyleBackColor = True
        '
        'dgvGauge
        '
        Me.dgvGauge.AllowUserToAddRows = False
        Me.dgvGauge.AllowUserToDeleteRows = False
        Me.dgvGauge.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgvGauge.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvGauge.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.dgvGauge.Location = New System.Drawing.Point(10, 258)
        Me.dgvGauge.MultiSelect = False
        Me.dgvGauge.Name = "dgvGauge"
        Me.dgvGauge.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvGauge.Size = New System.Drawing.Size(975, 154)
        Me.dgvGauge.TabIndex = 200
        Me.dgvGauge.TabStop = False
        '
        'lblGauge_header_preview
        '
        Me.lblGauge_header_preview.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblGauge_header_preview.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblGauge_header_preview.Location = New System.Drawing.Point(632, 15)
        Me.lblGauge_header_preview.Name = "lblGauge_header_preview"
        Me.lblGauge_header_preview.Size = New System.Drawing.Size(353, 100)
        Me.lblGauge_header_preview.TabIndex = 199
        Me.lblGauge_header_preview.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cbxGauge_header_font
        '
        Me.cbxGauge_header_font.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxGauge_header_font.FormattingEnabled = True
        Me.cbxGauge_header_font.Location = New System.Drawing.Point(143, 88)
        Me.cbxGauge_header_font.Name = "cbxGauge_header_font"
        Me.cbxGauge_header_font.Size = New System.Drawing.Size(140, 21)
        Me.cbxGauge_header_font.TabIndex = 168
        '
        'lblGauge_header_font
        '
        Me.lblGauge_header_font.Location = New System.Drawing.Point(7, 91)
        Me.lblGauge_header_font.Name = "lblGauge_header_font"
        Me.lblGauge_header_font.Size = New System.Drawing.Size(118, 20)
        Me.lblGauge_header_font.TabIndex = 167
        Me.lblGauge_header_font.Text = "Gaugeheader font"
        '
        'txtGauge_object_id
        '
        Me.txtGauge_object_id.Location = New System.Drawing.Point(143, 18)
        Me.txtGauge_object_id.Name = "txtGauge_object_id"
        Me.txtGauge_object_id.Size = New System.Drawing.Size(140, 21)
        Me.txtGauge_object_id.TabIndex = 166
        '
        'lblGauge_object_id
        '
        Me.lblGauge_object_id.Location = New System.Drawing.Point(7, 21)
        Me.lblGauge_object_id.Name = "lblGauge_object_id"
        Me.lblGauge_object_id.Size = New System.Drawing.Size(118, 20)
        Me.lblGauge_object_id.TabIndex = 165
        Me.lblGauge_object_id.Text = "Object ID"
        '
        'tabpFour_pack
        '
        Me.tabpFour_pack.Controls.Add(Me.txtFour_pack_description)
        Me.tabpFour_pack.Controls.Add(Me.lblFour_pack_description)
        Me.tabpFour_pack.Controls.Add(Me.dgvFour_pack)
        Me.tabpFour_pack.Controls.Add(Me.cbxFour_pack_object_4)
        Me.tabpFour_pack.Controls.Add(Me.lblFour_pack_object_4)
        Me.tabpFour_pack.Controls.Add(Me.cbxFour_pack_type_4)
        Me.tabpFour_pack.Controls.Add(Me.lblFour_pack_type_4)
        Me.tabpFour_pack.Controls.Add(Me.cbxFour_pack_object_3)
        Me.tabpFour_pack.Controls.Add(Me.lblFour_pack_object_3)
        Me.tabpFour_pack.Controls.Add(Me.cbxFour_pack_type_3)
        Me.tabpFour_pack.Controls.Add(Me.lblFour_pack_type_3)
        Me.tabpFour_pack.Controls.Add(Me.cbxFour_pack_object_2)
        Me.tabpFour_pack.Controls.Add(Me.lblFour_pack_object_2)
        Me.tabpFour_pack.Controls.Add(Me.cbxFour_pack_type_2)
        Me.tabpFour_pack.Controls.Add(Me.lblFour_pack_type_2)
        Me.tabpFour_pack.Controls.Add(Me.lblFour_pack_config)
        Me.tabpFour_pack.Controls.Add(Me.cbxFour_pack_config)
        Me.tabpFour_pack.Controls.Add(Me.cbxFour_pack_object_1)
        Me.tabpFour_pack.Controls.Add(Me.lblFour_pack_object_1)
        Me.tabpFour_pack.Controls.Add(Me.txtFour_pack_object_id)
        Me.tabpFour_pack.Controls.Add(Me.lblFour_pack_object_id)
        Me.tabpFour_pack.Controls.Add(Me.cbxFour_pack_type_1)
        Me.tabpFour_pack.Controls.Add(Me.lblFour_pack_type_1)
        Me.tabpFour_pack.Controls.Add(Me.pbFour_pack_config)
        Me.tabpFour_pack.Location = New System.Drawing.Point(4, 22)
        Me.tabpFour_pack.Name = "tabpFour_pack"
        Me.tabpFour_pack.Size = New System.Drawing.Size(992, 415)
        Me.tabpFour_pack.TabIndex = 5
        Me.tabpFour_pack.Text = "tabpFour_pack"
        Me.tabpFour_pack.UseVisualStyleBackColor = True
        '
        'txtFour_pack_description
        '
        Me.txtFour_pack_description.Location = New System.Drawing.Point(409, 16)
        Me.txtFour_pack_description.MaxLength = 100
        Me.txtFour_pack_description.Name = "txtFour_pack_description"
        Me.txtFour_pack_description.Size = New System.Drawing.Size(148, 21)
        Me.txtFour_pack_description.TabIndex = 230
        '
        'lblFour_pack_description
        '
        Me.lblFour_pack_description.Location = New System.Drawing.Point(293, 19)
        Me.lblFour_pack_description.Name = "lblFour_pack_description"
        Me.lblFour_pack_description.Size = New System.Drawing.Size(160, 20)
        Me.lblFour_pack_description.TabIndex = 229
        Me.lblFour_pack_description.Text = "Description"
        '
        'dgvFour_pack
        '
        Me.dgvFour_pack.AllowUserToAddRows = False
        Me.dgvFour_pack.AllowUserToDeleteRows = False
        Me.dgvFour_pack.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgvFour_pack.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvFour_pack.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.dgvFour_pack.Location = New System.Drawing.Point(7, 164)
        Me.dgvFour_pack.MultiSelect = False
        Me.dgvFour_pack.Name = "dgvFour_pack"
        Me.dgvFour_pack.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvFour_pack.Size = New System.Drawing.Size(978, 246)
        Me.dgvFour_pack.TabIndex = 227
        Me.dgvFour_pack.TabStop = False
        '
        'cbxFour_pack_object_4
        '
        Me.cbxFour_pack_object_4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxFour_pack_object_4.FormattingEnabled = True
        Me.cbxFour_pack_object_4.Location = New System.Drawing.Point(409, 140)
        Me.cbxFour_pack_object_4.Name = "cbxFour_pack_object_4"
        Me.cbxFour_pack_object_4.Size = New System.Drawing.Size(148, 21)
        Me.cbxFour_pack_object_4.TabIndex = 226
        '
        'lblFour_pack_object_4
        '
        Me.lblFour_pack_object_4.Location = New System.Drawing.Point(293, 143)
        Me.lblFour_pack_object_4.Name = "lblFour_pack_object_4"
        Me.lblFour_pack_object_4.Size = New System.Drawing.Size(160, 20)
        Me.lblFour_pack_object_4.TabIndex = 225
        Me.lblFour_pack_object_4.Text = "Object ID, pos 1"
        '
        'cbxFour_pack_type_4
        '
        Me.cbxFour_pack_type_4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxFour_pack_type_4.FormattingEnabled = True
        Me.cbxFour_pack_type_4.Location = New System.Drawing.Point(409, 109)
        Me.cbxFour_pack_type_4.Name = "cbxFour_pack_type_4"
        Me.cbxFour_pack_type_4.Size = New System.Drawing.Size(148, 21)
        Me.cbxFour_pack_type_4.TabIndex = 224
        '
        'lblFour_pack_type_4
        '
        Me.lblFour_pack_type_4.Location = New System.Drawing.Point(293, 112)
        Me.lblFour_pack_type_4.Name = "lblFour_pack_type_4"
        Me.lblFour_pack_type_4.Size = New System.Drawing.Size(160, 20)
        Me.lblFour_pack_type_4.TabIndex = 223
        Me.lblFour_pack_type_4.Text = "Type, pos 1"
        '
        'cbxFour_pack_object_3
        '
        Me.cbxFour_pack_object_3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxFour_pack_object_3.FormattingEnabled = True
        Me.cbxFour_pack_object_3.Location = New System.Drawing.Point(409, 76)
        Me.cbxFour_pack_object_3.Name = "cbxFour_pack_object_3"
        Me.cbxFour_pack_object_3.Size = New System.Drawing.Size(148, 21)
        Me.cbxFour_pack_object_3.TabIndex = 222
        '
        'lblFour_pack_object_3
        '
        Me.lblFour_pack_object_3.Location = New System.Drawing.Point(293, 79)
        Me.lblFour_pack_object_3.Name = "lblFour_pack_object_3"
        Me.lblFour_pack_object_3.Size = New System.Drawing.Size(160, 20)
        Me.lblFour_pack_object_3.TabIndex = 221
        Me.lblFour_pack_object_3.Text = "Object ID, pos 1"
        '
        'cbxFour_pack_type_3
        '
        Me.cbxFour_pack_type_3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxFour_pack_type_3.FormattingEnabled = True
        Me.cbxFour_pack_type_3.Location = New System.Drawing.Point(409, 45)
        Me.cbxFour_pack_type_3.Name = "cbxFour_pack_type_3"
        Me.cbxFour_pack_type_3.Size = New System.Drawing.Size(148, 21)
        Me.cbxFour_pack_type_3.TabIndex = 220
        '
        'lblFour_pack_type_3
        '
        Me.lblFour_pack_type_3.Location = New System.Drawing.Point(293, 48)
        Me.lblFour_pack_type_3.Name = "lblFour_pack_type_3"
        Me.lblFour_pack_type_3.Size = New System.Drawing.Size(160, 20)
        Me.lblFour_pack_type_3.TabIndex = 219
        Me.lblFour_pack_type_3.Text = "Type, pos 1"
        '
        'cbxFour_pack_object_2
        '
        Me.cbxFour_pack_object_2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxFour_pack_object_2.FormattingEnabled = True
        Me.cbxFour_pack_object_2.Location = New System.Drawing.Point(123, 137)
        Me.cbxFour_pack_object_2.Name = "cbxFour_pack_object_2"
        Me.cbxFour_pack_object_2.Size = New System.Drawing.Size(148, 21)
        Me.cbxFour_pack_object_2.TabIndex = 218
        '
        'lblFour_pack_object_2
        '
        Me.lblFour_pack_object_2.Location = New System.Drawing.Point(7, 140)
        Me.lblFour_pack_object_2.Name = "lblFour_pack_object_2"
        Me.lblFour_pack_object_2.Size = New System.Drawing.Size(160, 20)
        Me.lblFour_pack_object_2.TabIndex = 217
        Me.lblFour_pack_object_2.Text = "Object ID, pos 1"
        '
        'cbxFour_pack_type_2
        '
        Me.cbxFour_pack_type_2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxFour_pack_type_2.FormattingEnabled = True
        Me.cbxFour_pack_type_2.Location = New System.Drawing.Point(123, 106)
        Me.cbxFour_pack_type_2.Name = "cbxFour_pack_type_2"
        Me.cbxFour_pack_type_2.Size = New System.Drawing.Size(148, 21)
        Me.cbxFour_pack_type_2.TabIndex = 216
        '
        'lblFour_pack_type_2
        '
        Me.lblFour_pack_type_2.Location = New System.Drawing.Point(7, 109)
        Me.lblFour_pack_type_2.Name = "lblFour_pack_type_2"
        Me.lblFour_pack_type_2.Size = New System.Drawing.Size(160, 20)
        Me.lblFour_pack_type_2.TabIndex = 215
        Me.lblFour_pack_type_2.Text = "Type, pos 1"
        '
        'lblFour_pack_config
        '
        Me.lblFour_pack_config.Location = New System.Drawing.Point(582, 19)
        Me.lblFour_pack_config.Name = "lblFour_pack_config"
        Me.lblFour_pack_config.Size = New System.Drawing.Size(107, 20)
        Me.lblFour_pack_config.TabIndex = 214
        Me.lblFour_pack_config.Text = "Config"
        '
        'cbxFour_pack_config
        '
        Me.cbxFour_pack_config.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxFour_pack_config.FormattingEnabled = True
        Me.cbxFour_pack_config.Location = New System.Drawing.Point(725, 16)
        Me.cbxFour_pack_config.Name = "cbxFour_pack_config"
        Me.cbxFour_pack_config.Size = New System.Drawing.Size(150, 21)
        Me.cbxFour_pack_config.TabIndex = 213
        '
        'cbxFour_pack_object_1
        '
        Me.cbxFour_pack_object_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxFour_pack_object_1.FormattingEnabled = True
        Me.cbxFour_pack_object_1.Location = New System.Drawing.Point(123, 75)
        Me.cbxFour_pack_object_1.Name = "cbxFour_pack_object_1"
        Me.cbxFour_pack_object_1.Size = New System.Drawing.Size(148, 21)
        Me.cbxFour_pack_object_1.TabIndex = 189
        '
        'lblFour_pack_object_1
        '
        Me.lblFour_pack_object_1.Location = New System.Drawing.Point(7, 78)
        Me.lblFour_pack_object_1.Name = "lblFour_pack_object_1"
        Me.lblFour_pack_object_1.Size = New System.Drawing.Size(160, 20)
        Me.lblFour_pack_object_1.TabIndex = 188
        Me.lblFour_pack_object_1.Text = "Object ID, pos 1"
        '
        'txtFour_pack_object_id
        '
        Me.txtFour_pack_object_id.Location = New System.Drawing.Point(123, 16)
        Me.txtFour_pack_object_id.Name = "txtFour_pack_object_id"
        Me.txtFour_pack_object_id.Size = New System.Drawing.Size(148, 21)
        Me.txtFour_pack_object_id.TabIndex = 187
        '
        'lblFour_pack_object_id
        '
        Me.lblFour_pack_object_id.Location = New System.Drawing.Point(7, 19)
        Me.lblFour_pack_object_id.Name = "lblFour_pack_object_id"
        Me.lblFour_pack_object_id.Size = New System.Drawing.Size(160, 20)
        Me.lblFour_pack_object_id.TabIndex = 186
        Me.lblFour_pack_object_id.Text = "Slide ID"
        '
        'cbxFour_pack_type_1
        '
        Me.cbxFour_pack_type_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxFour_pack_type_1.FormattingEnabled = True
        Me.cbxFour_pack_type_1.Location = New System.Drawing.Point(123, 45)
        Me.cbxFour_pack_type_1.Name = "cbxFour_pack_type_1"
        Me.cbxFour_pack_type_1.Size = New System.Drawing.Size(148, 21)
        Me.cbxFour_pack_type_1.TabIndex = 185
        '
        'lblFour_pack_type_1
        '
        Me.lblFour_pack_type_1.Location = New System.Drawing.Point(7, 48)
        Me.lblFour_pack_type_1.Name = "lblFour_pack_type_1"
        Me.lblFour_pack_type_1.Size = New System.Drawing.Size(160, 20)
        Me.lblFour_pack_type_1.TabIndex = 184
        Me.lblFour_pack_type_1.Text = "Type, pos 1"
        '
        'pbFour_pack_config
        '
        Me.pbFour_pack_config.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbFour_pack_config.Location = New System.Drawing.Point(725, 43)
        Me.pbFour_pack_config.Name = "pbFour_pack_config"
        Me.pbFour_pack_config.Size = New System.Drawing.Size(150, 80)
        Me.pbFour_pack_config.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbFour_pack_config.TabIndex = 228
        Me.pbFour_pack_config.TabStop = False
        Me.pbFour_pack_config.Visible = False
        '
        'tpThree_step_indicator
        '
        Me.tpThree_step_indicator.Controls.Add(Me.lblThree_step_indicator_header_preview)
        Me.tpThree_step_indicator.Controls.Add(Me.cbxThree_step_indicator_value_3)
        Me.tpThree_step_indicator.Controls.Add(Me.cbxThree_step_indicator_value_2)
        Me.tpThree_step_indicator.Controls.Add(Me.pbThree_step_indicator_preview_3)
        Me.tpThree_step_indicator.Controls.Add(Me.pbThree_step_indicator_preview_2)
        Me.tpThree_step_indicator.Controls.Add(Me.pbThree_step_indicator_preview_1)
        Me.tpThree_step_indicator.Controls.Add(Me.cbxThree_step_indicator_value_1)
        Me.tpThree_step_indicator.Controls.Add(Me.lblThree_step_indicator_value_3)
        Me.tpThree_step_indicator.Controls.Add(Me.lblThree_step_indicator_value_2)
        Me.tpThree_step_indicator.Controls.Add(Me.lblThree_step_indicator_value_1)
        Me.tpThree_step_indicator.Controls.Add(Me.dgvThree_step_indicator)
        Me.tpThree_step_indicator.Controls.Add(Me.cbxThree_step_indicator_sql_query)
        Me.tpThree_step_indicator.Controls.Add(Me.lblThree_step_indicator_sql_query)
        Me.tpThree_step_indicator.Controls.Add(Me.txtThree_step_indicator_header_size)
        Me.tpThree_step_indicator.Controls.Add(Me.lblThree_step_indicator_header_size)
        Me.tpThree_step_indicator.Controls.Add(Me.txtThree_step_indicator_header_font_size)
        Me.tpThree_step_indicator.Controls.Add(Me.lblThree_step_indicator_header_font_size)
        Me.tpThree_step_indicator.Controls.Add(Me.txtThree_step_indicator_header_text)
        Me.tpThree_step_indicator.Controls.Add(Me.lblThree_step_indicator_header_text)
        Me.tpThree_step_indicator.Controls.Add(Me.lblThree_step_indicator_underline_header)
        Me.tpThree_step_indicator.Controls.Add(Me.chkThree_step_indicator_underline_header)
        Me.tpThree_step_indicator.Controls.Add(Me.lblThree_step_indicator_italics_header)
        Me.tpThree_step_indicator.Controls.Add(Me.chkThree_step_indicator_italics_header)
        Me.tpThree_step_indicator.Controls.Add(Me.lblThree_step_indicator_bold_header)
        Me.tpThree_step_indicator.Controls.Add(Me.chkThree_step_indicator_bold_header)
        Me.tpThree_step_indicator.Controls.Add(Me.cbxThree_step_indicator_header_font)
        Me.tpThree_step_indicator.Controls.Add(Me.lblThree_step_indicator_header_font)
        Me.tpThree_step_indicator.Controls.Add(Me.txtThree_step_indicator_description)
        Me.tpThree_step_indicator.Controls.Add(Me.lblThree_step_indicator_description)
        Me.tpThree_step_indicator.Controls.Add(Me.txtThree_step_indicator_object_ID)
        Me.tpThree_step_indicator.Controls.Add(Me.lblThree_step_indicator_object_ID)
        Me.tpThree_step_indicator.Location = New System.Drawing.Point(4, 22)
        Me.tpThree_step_indicator.Name = "tpThree_step_indicator"
        Me.tpThree_step_indicator.Size = New System.Drawing.Size(992, 415)
        Me.tpThree_step_indicator.TabIndex = 6
        Me.tpThree_step_indicator.Text = "tpThree_step_indicator"
        Me.tpThree_step_indicator.UseVisualStyleBackColor = True
        '
        'lblThree_step_indicator_header_preview
        '
        Me.lblThree_step_indicator_header_preview.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblThree_step_indicator_header_preview.Location = New System.Drawing.Point(10, 140)
        Me.lblThree_step_indicator_header_preview.Name = "lblThree_step_indicator_header_preview"
        Me.lblThree_step_indicator_header_preview.Size = New System.Drawing.Size(597, 61)
        Me.lblThree_step_indicator_header_preview.TabIndex = 267
        Me.lblThree_step_indicator_header_preview.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cbxThree_step_indicator_value_3
        '
        Me.cbxThree_step_indicator_value_3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxThree_step_indicator_value_3.FormattingEnabled = True
        Me.cbxThree_step_indicator_value_3.Location = New System.Drawing.Point(688, 138)
        Me.cbxThree_step_indicator_value_3.Name = "cbxThree_step_indicator_value_3"
        Me.cbxThree_step_indicator_value_3.Size = New System.Drawing.Size(188, 21)
        Me.cbxThree_step_indicator_value_3.TabIndex = 266
        '
        'cbxThree_step_indicator_value_2
        '
        Me.cbxThree_step_indicator_value_2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxThree_step_indicator_value_2.FormattingEnabled = True
        Me.cbxThree_step_indicator_value_2.Location = New System.Drawing.Point(688, 72)
        Me.cbxThree_step_indicator_value_2.Name = "cbxThree_step_indicator_value_2"
        Me.cbxThree_step_indicator_value_2.Size = New System.Drawing.Size(188, 21)
        Me.cbxThree_step_indicator_value_2.TabIndex = 265
        '
        'pbThree_step_indicator_preview_3
        '
        Me.pbThree_step_indicator_preview_3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pbThree_step_indicator_preview_3.Location = New System.Drawing.Point(904, 138)
        Me.pbThree_step_indicator_preview_3.Name = "pbThree_step_indicator_preview_3"
        Me.pbThree_step_indicator_preview_3.Size = New System.Drawing.Size(60, 60)
        Me.pbThree_step_indicator_preview_3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbThree_step_indicator_preview_3.TabIndex = 264
        Me.pbThree_step_indicator_preview_3.TabStop = False
        '
        'pbThree_step_indicator_preview_2
        '
        Me.pbThree_step_indicator_preview_2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pbThree_step_indicator_preview_2.Location = New System.Drawing.Point(904, 72)
        Me.pbThree_step_indicator_preview_2.Name = "pbThree_step_indicator_preview_2"
        Me.pbThree_step_indicator_preview_2.Size = New System.Drawing.Size(60, 60)
        Me.pbThree_step_indicator_preview_2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbThree_step_indicator_preview_2.TabIndex = 263
        Me.pbThree_step_indicator_preview_2.TabStop = False
        '
        'pbThree_step_indicator_preview_1
        '
        Me.pbThree_step_indicator_preview_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pbThree_step_indicator_preview_1.Location = New System.Drawing.Point(904, 6)
        Me.pbThree_step_indicator_preview_1.Name = "pbThree_step_indicator_preview_1"
        Me.pbThree_step_indicator_preview_1.Size = New System.Drawing.Size(60, 60)
        Me.pbThree_step_indicator_preview_1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbThree_step_indicator_preview_1.TabIndex = 262
        Me.pbThree_step_indicator_preview_1.TabStop = False
        '
        'cbxThree_step_indicator_value_1
        '
        Me.cbxThree_step_indicator_value_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxThree_step_indicator_value_1.FormattingEnabled = True
        Me.cbxThree_step_indicator_value_1.Location = New System.Drawing.Point(688, 6)
        Me.cbxThree_step_indicator_value_1.Name = "cbxThree_step_indicator_value_1"
        Me.cbxThree_step_indicator_value_1.Size = New System.Drawing.Size(188, 21)
        Me.cbxThree_step_indicator_value_1.TabIndex = 261
        '
        'lblThree_step_indicator_value_3
        '
        Me.lblThree_step_indicator_value_3.Location = New System.Drawing.Point(613, 138)
        Me.lblThree_step_indicator_value_3.Name = "lblThree_step_indicator_value_3"
        Me.lblThree_step_indicator_value_3.Size = New System.Drawing.Size(109, 20)
        Me.lblThree_step_indicator_value_3.TabIndex = 260
        Me.lblThree_step_indicator_value_3.Text = "Value 3"
        '
        'lblThree_step_indicator_value_2
        '
        Me.lblThree_step_indicator_value_2.Location = New System.Drawing.Point(613, 72)
        Me.lblThree_step_indicator_value_2.Name = "lblThree_step_indicator_value_2"
        Me.lblThree_step_indicator_value_2.Size = New System.Drawing.Size(109, 20)
        Me.lblThree_step_indicator_value_2.TabIndex = 259
        Me.lblThree_step_indicator_value_2.Text = "Value 2"
        '
        'lblThree_step_indicator_value_1
        '
        Me.lblThree_step_indicator_value_1.Location = New System.Drawing.Point(613, 9)
        Me.lblThree_step_indicator_value_1.Name = "lblThree_step_indicator_value_1"
        Me.lblThree_step_indicator_value_1.Size = New System.Drawing.Size(109, 20)
        Me.lblThree_step_indicator_value_1.TabIndex = 258
        Me.lblThree_step_indicator_value_1.Text = "Value 1"
        '
        'dgvThree_step_indicator
        '
        Me.dgvThree_step_indicator.AllowUserToAddRows = False
        Me.dgvThree_step_indicator.AllowUserToDeleteRows = False
        Me.dgvThree_step_indicator.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgvThree_step_indicator.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvThree_step_indicator.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.dgvThree_step_indicator.Location = New System.Drawing.Point(10, 204)
        Me.dgvThree_step_indicator.MultiSelect = False
        Me.dgvThree_step_indicator.Name = "dgvThree_step_indicator"
        Me.dgvThree_step_indicator.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvThree_step_indicator.Size = New System.Drawing.Size(975, 208)
        Me.dgvThree_step_indicator.TabIndex = 257
        Me.dgvThree_step_indicator.TabStop = False
        '
        'cbxThree_step_indicator_sql_query
        '
        Me.cbxThree_step_indicator_sql_query.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxThree_step_indicator_sql_query.FormattingEnabled = True
        Me.cbxThree_step_indicator_sql_query.Location = New System.Drawing.Point(433, 34)
        Me.cbxThree_step_indicator_sql_query.Name = "cbxThree_step_indicator_sql_query"
        Me.cbxThree_step_indicator_sql_query.Size = New System.Drawing.Size(174, 21)
        Me.cbxThree_step_indicator_sql_query.TabIndex = 256
        '
        'lblThree_step_indicator_sql_query
        '
        Me.lblThree_step_indicator_sql_query.Location = New System.Drawing.Point(297, 37)
        Me.lblThree_step_indicator_sql_query.Name = "lblThree_step_indicator_sql_query"
        Me.lblThree_step_indicator_sql_query.Size = New System.Drawing.Size(160, 20)
        Me.lblThree_step_indicator_sql_query.TabIndex = 255
        Me.lblThree_step_indicator_sql_query.Text = "SQL-query"
        '
        'txtThree_step_indicator_header_size
        '
        Me.txtThree_step_indicator_header_size.Location = New System.Drawing.Point(433, 9)
        Me.txtThree_step_indicator_header_size.Name = "txtThree_step_indicator_header_size"
        Me.txtThree_step_indicator_header_size.Size = New System.Drawing.Size(174, 21)
        Me.txtThree_step_indicator_header_size.TabIndex = 254
        '
        'lblThree_step_indicator_header_size
        '
        Me.lblThree_step_indicator_header_size.Location = New System.Drawing.Point(297, 12)
        Me.lblThree_step_indicator_header_size.Name = "lblThree_step_indicator_header_size"
        Me.lblThree_step_indicator_header_size.Size = New System.Drawing.Size(160, 20)
        Me.lblThree_step_indicator_header_size.TabIndex = 253
        Me.lblThree_step_indicator_header_size.Text = "Header size, pixels"
        '
        'txtThree_step_indicator_header_font_size
        '
        Me.txtThree_step_indicator_header_font_size.Location = New System.Drawing.Point(143, 117)
        Me.txtThree_step_indicator_header_font_size.Name = "txtThree_step_indicator_header_font_size"
        Me.txtThree_step_indicator_header_font_size.Size = New System.Drawing.Size(148, 21)
        Me.txtThree_step_indicator_header_font_size.TabIndex = 252
        '
        'lblThree_step_indicator_header_font_size
        '
        Me.lblThree_step_indicator_header_font_size.Location = New System.Drawing.Point(7, 120)
        Me.lblThree_step_indicator_header_font_size.Name = "lblThree_step_indicator_header_font_size"
        Me.lblThree_step_indicator_header_font_size.Size = New System.Drawing.Size(113, 20)
        Me.lblThree_step_indicator_header_font_size.TabIndex = 251
        Me.lblThree_step_indicator_header_font_size.Text = "Header fontsize"
        '
        'txtThree_step_indicator_header_text
        '
        Me.txtThree_step_indicator_header_text.Location = New System.Drawing.Point(143, 69)
        Me.txtThree_step_indicator_header_text.MaxLength = 100
        Me.txtThree_step_indicator_header_text.Name = "txtThree_step_indicator_header_text"
        Me.txtThree_step_indicator_header_text.Size = New System.Drawing.Size(148, 21)
        Me.txtThree_step_indicator_header_text.TabIndex = 250
        '
        'lblThree_step_indicator_header_text
        '
        Me.lblThree_step_indicator_header_text.Location = New System.Drawing.Point(7, 72)
        Me.lblThree_step_indicator_header_text.Name = "lblThree_step_indicator_header_text"
        Me.lblThree_step_indicator_header_text.Size = New System.Drawing.Size(113, 20)
        Me.lblThree_step_indicator_header_text.TabIndex = 249
        Me.lblThree_step_indicator_header_text.Text = "Header text"
        '
        'lblThree_step_indicator_underline_header
        '
        Me.lblThree_step_indicator_underline_header.Location = New System.Drawing.Point(297, 107)
        Me.lblThree_step_indicator_underline_header.Name = "lblThree_step_indicator_underline_header"
        Me.lblThree_step_indicator_underline_header.Size = New System.Drawing.Size(192, 20)
        Me.lblThree_step_indicator_underline_header.TabIndex = 248
        Me.lblThree_step_indicator_underline_header.Text = "Header, underline"
        '
        'chkThree_step_indicator_underline_header
        '
        Me.chkThree_step_indicator_underline_header.AutoSize = True
        Me.chkThree_step_indicator_underline_header.Location = New System.Drawing.Point(592, 107)
        Me.chkThree_step_indicator_underline_header.Name = "chkThree_step_indicator_underline_header"
        Me.chkThree_step_indicator_underline_header.Size = New System.Drawing.Size(15, 14)
        Me.chkThree_step_indicator_underline_header.TabIndex = 247
        Me.chkThree_step_indicator_underline_header.UseVisualStyleBackColor = True
        '
        'lblThree_step_indicator_italics_header
        '
        Me.lblThree_step_indicator_italics_header.Location = New System.Drawing.Point(297, 84)
        Me.lblThree_step_indicator_italics_header.Name = "lblThree_step_indicator_italics_header"
        Me.lblThree_step_indicator_italics_header.Size = New System.Drawing.Size(160, 20)
        Me.lblThree_step_indicator_italics_header.TabIndex = 246
        Me.lblThree_step_indicator_italics_header.Text = "Header, italics"
        '
        'chkThree_step_indicator_italics_header
        '
        Me.chkThree_step_indicator_italics_header.AutoSize = True
        Me.chkThree_step_indicator_italics_header.Location = New System.Drawing.Point(592, 84)
        Me.chkThree_step_indicator_italics_header.Name = "chkThree_step_indicator_italics_header"
        Me.chkThree_step_indicator_italics_header.Size = New System.Drawing.Size(15, 14)
        Me.chkThree_step_indicator_italics_header.TabIndex = 245
        Me.chkThree_step_indicator_italics_header.UseVisualStyleBackColor = True
        '
        'lblThree_step_indicator_bold_header
        '
        Me.lblThree_step_indicator_bold_header.Location = New System.Drawing.Point(297, 60)
        Me.lblThree_step_indicator_bold_header.Name = "lblThree_step_indicator_bold_header"
        Me.lblThree_step_indicator_bold_header.Size = New System.Drawing.Size(192, 20)
        Me.lblThree_step_indicator_bold_header.TabIndex = 244
        Me.lblThree_step_indicator_bold_header.Text = "Header, bold"
        '
        'chkThree_step_indicator_bold_header
        '
        Me.chkThree_step_indicator_bold_header.AutoSize = True
        Me.chkThree_step_indicator_bold_header.Location = New System.Drawing.Point(592, 60)
        Me.chkThree_step_indicator_bold_header.Name = "chkThree_step_indicator_bold_header"
        Me.chkThree_step_indicator_bold_header.Size = New System.Drawing.Size(15, 14)
        Me.chkThree_step_indicator_bold_header.TabIndex = 243
        Me.chkThree_step_indicator_bold_header.UseVisualStyleBackColor = True
        '
        'cbxThree_step_indicator_header_font
        '
        Me.cbxThree_step_indicator_header_font.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxThree_step_indicator_header_font.FormattingEnabled = True
        Me.cbxThree_step_indicator_header_font.Location = New System.Drawing.Point(143, 92)
        Me.cbxThree_step_indicator_header_font.Name = "cbxThree_step_indicator_header_font"
        Me.cbxThree_step_indicator_header_font.Size = New System.Drawing.Size(148, 21)
        Me.cbxThree_step_indicator_header_font.TabIndex = 242
        '
        'lblThree_step_indicator_header_font
        '
        Me.lblThree_step_indicator_header_font.Location = New System.Drawing.Point(7, 95)
        Me.lblThree_step_indicator_header_font.Name = "lblThree_step_indicator_header_font"
        Me.lblThree_step_indicator_header_font.Size = New System.Drawing.Size(113, 20)
        Me.lblThree_step_indicator_header_font.TabIndex = 241
        Me.lblThree_step_indicator_header_font.Text = "Header font"
        '
        'txtThree_step_indicator_description
        '
        Me.txtThree_step_indicator_description.Location = New System.Drawing.Point(143, 38)
        Me.txtThree_step_indicator_description.MaxLength = 100
        Me.txtThree_step_indicator_description.Name = "txtThree_step_indicator_description"
        Me.txtThree_step_indicator_description.Size = New System.Drawing.Size(148, 21)
        Me.txtThree_step_indicator_description.TabIndex = 214
        '
        'lblThree_step_indicator_description
        '
        Me.lblThree_step_indicator_description.Location = New System.Drawing.Point(7, 41)
        Me.lblThree_step_indicator_description.Name = "lblThree_step_indicator_description"
        Me.lblThree_step_indicator_description.Size = New System.Drawing.Size(113, 20)
        Me.lblThree_step_indicator_description.TabIndex = 213
        Me.lblThree_step_indicator_description.Text = "Description"
        '
        'txtThree_step_indicator_object_ID
        '
        Me.txtThree_step_indicator_object_ID.Location = New System.Drawing.Point(143, 12)
        Me.txtThree_step_indicator_object_ID.Name = "txtThree_step_indicator_object_ID"
        Me.txtThree_step_indicator_object_ID.Size = New System.Drawing.Size(148, 21)
        Me.txtThree_step_indicator_object_ID.TabIndex = 189
        '
        'lblThree_step_indicator_object_ID
        '
        Me.lblThree_step_indicator_object_ID.Location = New System.Drawing.Point(7, 15)
        Me.lblThree_step_indicator_object_ID.Name = "lblThree_step_indicator_object_ID"
        Me.lblThree_step_indicator_object_ID.Size = New System.Drawing.Size(113, 20)
        Me.lblThree_step_indicator_object_ID.TabIndex = 188
        Me.lblThree_step_indicator_object_ID.Text = "Object ID"
        '
        'tpPDF
        '
        Me.tpPDF.Controls.Add(Me.txtPDF_description)
        Me.tpPDF.Controls.Add(Me.lblPDF_description)
        Me.tpPDF.Controls.Add(Me.lblPDF_header_text_preview)
        Me.tpPDF.Controls.Add(Me.txtPDF_header_size)
        Me.tpPDF.Controls.Add(Me.lblPDF_header_size)
        Me.tpPDF.Controls.Add(Me.txtPDF_header_fontsize)
        Me.tpPDF.Controls.Add(Me.lblPDF_header_fontsize)
        Me.tpPDF.Controls.Add(Me.txtPDF_header_text)
        Me.tpPDF.Controls.Add(Me.lblPDF_header_text)
        Me.tpPDF.Controls.Add(Me.cbxPDF_header_font)
        Me.tpPDF.Controls.Add(Me.lblPDF_header_font)
        Me.tpPDF.Controls.Add(Me.lblPDF_header_underline)
        Me.tpPDF.Controls.Add(Me.chkPDF_header_underline)
        Me.tpPDF.Controls.Add(Me.lblPDF_header_italics)
        Me.tpPDF.Controls.Add(Me.chkPDF_header_italics)
        Me.tpPDF.Controls.Add(Me.lblPDF_header_bold)
        Me.tpPDF.Controls.Add(Me.chkPDF_header_bold)
        Me.tpPDF.Controls.Add(Me.cbxPDF_file_category)
        Me.tpPDF.Controls.Add(Me.lblPDF_file_category)
        Me.tpPDF.Controls.Add(Me.dgvPDF)
        Me.tpPDF.Controls.Add(Me.cbxPDF_file)
        Me.tpPDF.Controls.Add(Me.lblPDF_file)
        Me.tpPDF.Controls.Add(Me.txtPDF_object_id)
        Me.tpPDF.Controls.Add(Me.lblPDF_object_id)
        Me.tpPDF.Location = New System.Drawing.Point(4, 22)
        Me.tpPDF.Name = "tpPDF"
        Me.tpPDF.Padding = New System.Windows.Forms.Padding(3)
        Me.tpPDF.Size = New System.Drawing.Size(992, 415)
        Me.tpPDF.TabIndex = 7
        Me.tpPDF.Text = "tpPDF"
        Me.tpPDF.UseVisualStyleBackColor = True
        '
        'txtPDF_description
        '
        Me.txtPDF_description.Location = New System.Drawing.Point(142, 38)
        Me.txtPDF_description.Name = "txtPDF_description"
        Me.txtPDF_description.Size = New System.Drawing.Size(276, 21)
        Me.txtPDF_description.TabIndex = 277
        '
        'lblPDF_description
        '
        Me.lblPDF_description.Location = New System.Drawing.Point(6, 41)
        Me.lblPDF_description.Name = "lblPDF_description"
        Me.lblPDF_description.Size = New System.Drawing.Size(130, 20)
        Me.lblPDF_description.TabIndex = 276
        Me.lblPDF_description.Text = "Description"
        '
        'lblPDF_header_text_preview
        '
        Me.lblPDF_header_text_preview.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblPDF_header_text_preview.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPDF_header_text_preview.Location = New System.Drawing.Point(437, 126)
        Me.lblPDF_header_text_preview.Name = "lblPDF_header_text_preview"
        Me.lblPDF_header_text_preview.Size = New System.Drawing.Size(548, 61)
        Me.lblPDF_header_text_preview.TabIndex = 275
        Me.lblPDF_header_text_preview.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtPDF_header_size
        '
        Me.txtPDF_header_size.Location = New System.Drawing.Point(570, 89)
        Me.txtPDF_header_size.Name = "txtPDF_header_size"
        Me.txtPDF_header_size.Size = New System.Drawing.Size(148, 21)
        Me.txtPDF_header_size.TabIndex = 274
        '
        'lblPDF_header_size
        '
        Me.lblPDF_header_size.Location = New System.Drawing.Point(434, 92)
        Me.lblPDF_header_size.Name = "lblPDF_header_size"
        Me.lblPDF_header_size.Size = New System.Drawing.Size(121, 20)
        Me.lblPDF_header_size.TabIndex = 273
        Me.lblPDF_header_size.Text = "Header size, pixels"
        '
        'txtPDF_header_fontsize
        '
        Me.txtPDF_header_fontsize.Location = New System.Drawing.Point(570, 63)
        Me.txtPDF_header_fontsize.Name = "txtPDF_header_fontsize"
        Me.txtPDF_header_fontsize.Size = New System.Drawing.Size(148, 21)
        Me.txtPDF_header_fontsize.TabIndex = 272
        '
        'lblPDF_header_fontsize
        '
        Me.lblPDF_header_fontsize.Location = New System.Drawing.Point(434, 66)
        Me.lblPDF_header_fontsize.Name = "lblPDF_header_fontsize"
        Me.lblPDF_header_fontsize.Size = New System.Drawing.Size(111, 20)
        Me.lblPDF_header_fontsize.TabIndex = 271
        Me.lblPDF_header_fontsize.Text = "Header fontsize"
        '
        'txtPDF_header_text
        '
        Me.txtPDF_header_text.Location = New System.Drawing.Point(570, 15)
        Me.txtPDF_header_text.MaxLength = 100
        Me.txtPDF_header_text.Name = "txtPDF_header_text"
        Me.txtPDF_header_text.Size = New System.Drawing.Size(148, 21)
        Me.txtPDF_header_text.TabIndex = 270
        '
        'lblPDF_header_text
        '
        Me.lblPDF_header_text.Location = New System.Drawing.Point(434, 18)
        Me.lblPDF_header_text.Name = "lblPDF_header_text"
        Me.lblPDF_header_text.Size = New System.Drawing.Size(111, 20)
        Me.lblPDF_header_text.TabIndex = 269
        Me.lblPDF_header_text.Text = "Header text"
        '
        'cbxPDF_header_font
        '
        Me.cbxPDF_header_font.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxPDF_header_font.FormattingEnabled = True
        Me.cbxPDF_header_font.Location = New System.Drawing.Point(570, 38)
        Me.cbxPDF_header_font.Name = "cbxPDF_header_font"
        Me.cbxPDF_header_font.Size = New System.Drawing.Size(148, 21)
        Me.cbxPDF_header_font.TabIndex = 268
        '
        'lblPDF_header_font
        '
        Me.lblPDF_header_font.Location = New System.Drawing.Point(434, 41)
        Me.lblPDF_header_font.Name = "lblPDF_header_font"
        Me.lblPDF_header_font.Size = New System.Drawing.Size(111, 20)
        Me.lblPDF_header_font.TabIndex = 267
        Me.lblPDF_header_font.Text = "Header font"
        '
        'lblPDF_header_underline
        '
        Me.lblPDF_header_underline.Location = New System.Drawing.Point(7, 167)
        Me.lblPDF_header_underline.Name = "lblPDF_header_underline"
        Me.lblPDF_header_underline.Size = New System.Drawing.Size(181, 20)
        Me.lblPDF_header_underline.TabIndex = 266
        Me.lblPDF_header_underline.Text = "Header, underline"
        '
        'chkPDF_header_underline
        '
        Me.chkPDF_header_underline.AutoSize = True
        Me.chkPDF_header_underline.Location = New System.Drawing.Point(404, 167)
        Me.chkPDF_header_underline.Name = "chkPDF_header_underline"
        Me.chkPDF_header_underline.Size = New System.Drawing.Size(15, 14)
        Me.chkPDF_header_underline.TabIndex = 265
        Me.chkPDF_header_underline.UseVisualStyleBackColor = True
        '
        'lblPDF_header_italics
        '
        Me.lblPDF_header_italics.Location = New System.Drawing.Point(7, 147)
        Me.lblPDF_header_italics.Name = "lblPDF_header_italics"
        Me.lblPDF_header_italics.Size = New System.Drawing.Size(181, 20)
        Me.lblPDF_header_italics.TabIndex = 264
        Me.lblPDF_header_italics.Text = "Header, italics"
        '
        'chkPDF_header_italics
        '
        Me.chkPDF_header_italics.AutoSize = True
        Me.chkPDF_header_italics.Location = New System.Drawing.Point(404, 147)
        Me.chkPDF_header_italics.Name = "chkPDF_header_italics"
        Me.chkPDF_header_italics.Size = New System.Drawing.Size(15, 14)
        Me.chkPDF_header_italics.TabIndex = 263
        Me.chkPDF_header_italics.UseVisualStyleBackColor = True
        '
        'lblPDF_header_bold
        '
        Me.lblPDF_header_bold.Location = New System.Drawing.Point(7, 127)
        Me.lblPDF_header_bold.Name = "lblPDF_header_bold"
        Me.lblPDF_header_bold.Size = New System.Drawing.Size(181, 20)
        Me.lblPDF_header_bold.TabIndex = 262
        Me.lblPDF_header_bold.Text = "Header, bold"
        '
        'chkPDF_header_bold
        '
        Me.chkPDF_header_bold.AutoSize = True
        Me.chkPDF_header_bold.Location = New System.Drawing.Point(404, 127)
        Me.chkPDF_header_bold.Name = "chkPDF_header_bold"
        Me.chkPDF_header_bold.Size = New System.Drawing.Size(15, 14)
        Me.chkPDF_header_bold.TabIndex = 261
        Me.chkPDF_header_bold.UseVisualStyleBackColor = True
        '
        'cbxPDF_file_category
        '
        Me.cbxPDF_file_category.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxPDF_file_category.FormattingEnabled = True
        Me.cbxPDF_file_category.Location = New System.Drawing.Point(143, 67)
        Me.cbxPDF_file_category.Name = "cbxPDF_file_category"
        Me.cbxPDF_file_category.Size = New System.Drawing.Size(276, 21)
        Me.cbxPDF_file_category.TabIndex = 260
        '
        'lblPDF_file_category
        '
        Me.lblPDF_file_category.Location = New System.Drawing.Point(7, 70)
        Me.lblPDF_file_category.Name = "lblPDF_file_category"
        Me.lblPDF_file_category.Size = New System.Drawing.Size(130, 20)
        Me.lblPDF_file_category.TabIndex = 259
        Me.lblPDF_file_category.Text = "DB filecategory"
        '
        'dgvPDF
        '
        Me.dgvPDF.AllowUserToAddRows = False
        Me.dgvPDF.AllowUserToDeleteRows = False
        Me.dgvPDF.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgvPDF.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvPDF.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.dgvPDF.Location = New System.Drawing.Point(10, 204)
        Me.dgvPDF.MultiSelect = False
        Me.dgvPDF.Name = "dgvPDF"
        Me.dgvPDF.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvPDF.Size = New System.Drawing.Size(975, 208)
        Me.dgvPDF.TabIndex = 258
        Me.dgvPDF.TabStop = False
        '
        'cbxPDF_file
        '
        Me.cbxPDF_file.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxPDF_file.FormattingEnabled = True
        Me.cbxPDF_file.Location = New System.Drawing.Point(143, 99)
        Me.cbxPDF_file.Name = "cbxPDF_file"
        Me.cbxPDF_file.Size = New System.Drawing.Size(276, 21)
        Me.cbxPDF_file.TabIndex = 244
        '
        'lblPDF_file
        '
        Me.lblPDF_file.Location = New System.Drawing.Point(7, 102)
        Me.lblPDF_file.Name = "lblPDF_file"
        Me.lblPDF_file.Size = New System.Drawing.Size(130, 20)
        Me.lblPDF_file.TabIndex = 243
        Me.lblPDF_file.Text = "DB file"
        '
        'txtPDF_object_id
        '
        Me.txtPDF_object_id.Location = New System.Drawing.Point(143, 15)
        Me.txtPDF_object_id.Name = "txtPDF_object_id"
        Me.txtPDF_object_id.Size = New System.Drawing.Size(276, 21)
        Me.txtPDF_object_id.TabIndex = 191
        '
        'lblPDF_object_id
        '
        Me.lblPDF_object_id.Location = New System.Drawing.Point(7, 18)
        Me.lblPDF_object_id.Name = "lblPDF_object_id"
        Me.lblPDF_object_id.Size = New System.Drawing.Size(130, 20)
        Me.lblPDF_object_id.TabIndex = 190
        Me.lblPDF_object_id.Text = "Object ID"
        '
        'gpbAdmin_smartchart_and_grid_head
        '
        Me.gpbAdmin_smartchart_and_grid_head.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbAdmin_smartchart_and_grid_head.BackColor = System.Drawing.Color.Transparent
        Me.gpbAdmin_smartchart_and_grid_head.Controls.Add(Me.picAdmin_attention_smartchart)
        Me.gpbAdmin_smartchart_and_grid_head.Controls.Add(Me.lblAdmin_smartgrid_and_chart_header)
        Me.gpbAdmin_smartchart_and_grid_head.Location = New System.Drawing.Point(1, 39)
        Me.gpbAdmin_smartchart_and_grid_head.Name = "gpbAdmin_smartchart_and_grid_head"
        Me.gpbAdmin_smartchart_and_grid_head.Size = New System.Drawing.Size(1006, 48)
        Me.gpbAdmin_smartchart_and_grid_head.TabIndex = 143
        Me.gpbAdmin_smartchart_and_grid_head.TabStop = False
        '
        'picAdmin_attention_smartchart
        '
        Me.picAdmin_attention_smartchart.Image = My.Resources.Resources.Document
        Me.picAdmin_attention_smartchart.Location = New System.Drawing.Point(6, 8)
        Me.picAdmin_attention_smartchart.Name = "picAdmin_attention_smartchart"
        Me.picAdmin_attention_smartchart.Size = New System.Drawing.Size(31, 34)
        Me.picAdmin_attention_smartchart.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picAdmin_attention_smartchart.TabIndex = 1
        Me.picAdmin_attention_smartchart.TabStop = False
        '
        'lblAdmin_smartgrid_and_chart_header
        '
        Me.lblAdmin_smartgrid_and_chart_header.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblAdmin_smartgrid_and_chart_header.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAdmin_smartgrid_and_chart_header.Location = New System.Drawing.Point(54, 16)
        Me.lblAdmin_smartgrid_and_chart_header.Name = "lblAdmin_smartgrid_and_chart_header"
        Me.lblAdmin_smartgrid_and_chart_header.Size = New System.Drawing.Size(946, 20)
        Me.lblAdmin_smartgrid_and_chart_header.TabIndex = 0
        Me.lblAdmin_smartgrid_and_chart_header.Text = "Header for Smartslide administration"
        '
        'btnAdmin_attention_smartgrid_cancel
        '
        Me.btnAdmin_attention_smartgrid_cancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAdmin_attention_smartgrid_cancel.Location = New System.Drawing.Point(909, 555)
        Me.btnAdmin_attention_smartgrid_cancel.Name = "btnAdmin_attention_smartgrid_cancel"
        Me.btnAdmin_attention_smartgrid_cancel.Size = New System.Drawing.Size(90, 25)
        Me.btnAdmin_attention_smartgrid_cancel.TabIndex = 148
        Me.btnAdmin_attention_smartgrid_cancel.Text = "Cancel"
        Me.btnAdmin_attention_smartgrid_cancel.UseVisualStyleBackColor = True
        '
        'btnAdmin_attention_smartgrid_save
        '
        Me.btnAdmin_attention_smartgrid_save.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAdmin_attention_smartgrid_save.Location = New System.Drawing.Point(813, 555)
        Me.btnAdmin_attention_smartgrid_save.Name = "btnAdmin_attention_smartgrid_save"
        Me.btnAdmin_attention_smartgrid_save.Size = New System.Drawing.Size(90, 25)
        Me.btnAdmin_attention_smartgrid_save.TabIndex = 147
        Me.btnAdmin_attention_smartgrid_save.Text = "Save new"
        Me.btnAdmin_attention_smartgrid_save.UseVisualStyleBackColor = True
        '
        'btnAdmin_attention_smartgrid_delete
        '
        Me.btnAdmin_attention_smartgrid_delete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAdmin_attention_smartgrid_delete.Location = New System.Drawing.Point(717, 555)
        Me.btnAdmin_attention_smartgrid_delete.Name = "btnAdmin_attention_smartgrid_delete"
        Me.btnAdmin_attention_smartgrid_delete.Size = New System.Drawing.Size(90, 25)
        Me.btnAdmin_attention_smartgrid_delete.TabIndex = 146
        Me.btnAdmin_attention_smartgrid_delete.Text = "Delete"
        Me.btnAdmin_attention_smartgrid_delete.UseVisualStyleBackColor = True
        '
        'btnAdmin_attention_smartgrid_edit
        '
        Me.btnAdmin_attention_smartgrid_edit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAdmin_attention_smartgrid_edit.Location = New System.Drawing.Point(621, 555)
        Me.btnAdmin_attention_smartgrid_edit.Name = "btnAdmin_attention_smartgrid_edit"
        Me.btnAdmin_attention_smartgrid_edit.Size = New System.Drawing.Size(90, 25)
        Me.btnAdmin_attention_smartgrid_edit.TabIndex = 145
        Me.btnAdmin_attention_smartgrid_edit.Text = "Edit"
        Me.btnAdmin_attention_smartgrid_edit.UseVisualStyleBackColor = True
        '
        'btnAdmin_attention_smartgrid_update
        '
        Me.btnAdmin_attention_smartgrid_update.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAdmin_attention_smartgrid_update.Location = New System.Drawing.Point(525, 555)
        Me.btnAdmin_attention_smartgrid_update.Name = "btnAdmin_attention_smartgrid_update"
        Me.btnAdmin_attention_smartgrid_update.Size = New System.Drawing.Size(90, 25)
        Me.btnAdmin_attention_smartgrid_update.TabIndex = 144
        Me.btnAdmin_attention_smartgrid_update.Text = "Update"
        Me.btnAdmin_attention_smartgrid_update.UseVisualStyleBackColor = True
        '
        'picLogga
        '
        Me.picLogga.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.picLogga.Image = CType(resources.GetObject("picLogga.Image"), System.Drawing.Image)
        Me.picLogga.Location = New System.Drawing.Point(850, -15)
        Me.picLogga.Name = "picLogga"
        Me.picLogga.Size = New System.Drawing.Size(160, 48)
        Me.picLogga.TabIndex = 141
        Me.picLogga.TabStop = False
        '
        'picBackground
        '
        Me.picBackground.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.picBackground.BackColor = System.Drawing.Color.White
        Me.picBackground.Image = CType(resources.GetObject("picBackground.Image"), System.Drawing.Image)
        Me.picBackground.Location = New System.Drawing.Point(0, 0)
        Me.picBackground.Name = "picBackground"
        Me.picBackground.Size = New System.Drawing.Size(1010, 33)
        Me.picBackground.TabIndex = 140
        Me.picBackground.TabStop = False
        '
        'frmAdmin_smart_chart_and_grid
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1008, 594)
        Me.Controls.Add(Me.btnAdmin_attention_smartgrid_cancel)
        Me.Controls.Add(Me.btnAdmin_attention_smartgrid_save)
        Me.Controls.Add(Me.btnAdmin_attention_smartgrid_delete)
        Me.Controls.Add(Me.btnAdmin_attention_smartgrid_edit)
        Me.Controls.Add(Me.btnAdmin_attention_smartgrid_update)
        Me.Controls.Add(Me.gpbAdmin_smartchart_and_grid_head)
        Me.Controls.Add(Me.tabcAdmin_smartchart_and_grid)
        Me.Controls.Add(Me.picLogga)
        Me.Controls.Add(Me.picBackground)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(1024, 633)
        Me.Name = "frmAdmin_smart_chart_and_grid"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmAdmin_smart_chart_and_grid"
        Me.tabcAdmin_smartchart_and_grid.ResumeLayout(False)
        Me.tpChart.ResumeLayout(False)
        Me.tpChart.PerformLayout()
        CType(Me.dgvAdmin_attention_smartchart, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tpGrid.ResumeLayout(False)
        Me.tpGrid.PerformLayout()
        CType(Me.dgvAdmin_attention_smartgrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tpMixed_slide.ResumeLayout(False)
        Me.tpMixed_slide.PerformLayout()
        CType(Me.picConfig_selection, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvMixed_slide, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabpWeb.ResumeLayout(False)
        Me.tabpWeb.PerformLayout()
        CType(Me.dgvWeb, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tpGauge.ResumeLayout(False)
        Me.tpGauge.PerformLayout()
        CType(Me.dgvGauge, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabpFour_pack.ResumeLayout(False)
        Me.tabpFour_pack.PerformLayout()
        CType(Me.dgvFour_pack, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbFour_pack_config, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tpThree_step_indicator.ResumeLayout(False)
        Me.tpThree_step_indicator.PerformLayout()
        CType(Me.pbThree_step_indicator_preview_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbThree_step_indicator_preview_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbThree_step_indicator_preview_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvThree_step_indicator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tpPDF.ResumeLayout(False)
        Me.tpPDF.PerformLayout()
        CType(Me.dgvPDF, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbAdmin_smartchart_and_grid_head.ResumeLayout(False)
        CType(Me.picAdmin_attention_smartchart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picLogga, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picBackground, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
