<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAdmin_attention_fensavo_smartchart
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAdmin_attention_fensavo_smartchart))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.gpbAdmin_attention_smartchart_head = New System.Windows.Forms.GroupBox()
        Me.picAdmin_attention_smartchart = New System.Windows.Forms.PictureBox()
        Me.lblAttention_smartchart_header = New System.Windows.Forms.Label()
        Me.picLogga = New System.Windows.Forms.PictureBox()
        Me.picBackground = New System.Windows.Forms.PictureBox()
        Me.gpbAdmin_smartchart = New System.Windows.Forms.TabControl()
        Me.tpSlide_info = New System.Windows.Forms.TabPage()
        Me.txtAdmin_smart_chart_slide_desc_value = New System.Windows.Forms.TextBox()
        Me.lblAdmin_smart_chart_slide_desc_heading = New System.Windows.Forms.Label()
        Me.txtAdmin_smart_chart_slide_ID_value = New System.Windows.Forms.TextBox()
        Me.lblAdmin_smart_chart_slide_ID_heading = New System.Windows.Forms.Label()
        Me.tpChart_1 = New System.Windows.Forms.TabPage()
        Me.lblSmart_chart_font_1_display = New System.Windows.Forms.Label()
        Me.lblChart_header_italics_1 = New System.Windows.Forms.Label()
        Me.cbxChart_header_italics_1 = New System.Windows.Forms.CheckBox()
        Me.lblChart_header_bold_1 = New System.Windows.Forms.Label()
        Me.cbxChart_header_bold_1 = New System.Windows.Forms.CheckBox()
        Me.cbChart_sql_query_link_1 = New System.Windows.Forms.ComboBox()
        Me.cbChart_heading_font_1 = New System.Windows.Forms.ComboBox()
        Me.txtChart_heading_fontsize_1 = New System.Windows.Forms.TextBox()
        Me.lblChart_heading_fontsize_1 = New System.Windows.Forms.Label()
        Me.lblChart_heading_font_1 = New System.Windows.Forms.Label()
        Me.txtChart_heading_1 = New System.Windows.Forms.TextBox()
        Me.lblChart_heading_1 = New System.Windows.Forms.Label()
        Me.lblChart_sql_query_link_header_1 = New System.Windows.Forms.Label()
        Me.tpChart_2 = New System.Windows.Forms.TabPage()
        Me.lblSmart_chart_font_2_display = New System.Windows.Forms.Label()
        Me.lblChart_header_italics_2 = New System.Windows.Forms.Label()
        Me.cbxChart_header_italics_2 = New System.Windows.Forms.CheckBox()
        Me.lblChart_header_bold_2 = New System.Windows.Forms.Label()
        Me.cbxChart_header_bold_2 = New System.Windows.Forms.CheckBox()
        Me.cbChart_sql_query_link_2 = New System.Windows.Forms.ComboBox()
        Me.cbChart_heading_font_2 = New System.Windows.Forms.ComboBox()
        Me.txtChart_heading_fontsize_2 = New System.Windows.Forms.TextBox()
        Me.lblChart_heading_fontsize_2 = New System.Windows.Forms.Label()
        Me.lblChart_heading_font_2 = New System.Windows.Forms.Label()
        Me.txtChart_heading_2 = New System.Windows.Forms.TextBox()
        Me.lblChart_heading_2 = New System.Windows.Forms.Label()
        Me.lblChart_sql_query_link_header_2 = New System.Windows.Forms.Label()
        Me.tpChart_3 = New System.Windows.Forms.TabPage()
        Me.lblSmart_chart_font_3_display = New System.Windows.Forms.Label()
        Me.lblChart_header_italics_3 = New System.Windows.Forms.Label()
        Me.cbxChart_header_italics_3 = New System.Windows.Forms.CheckBox()
        Me.lblChart_header_bold_3 = New System.Windows.Forms.Label()
        Me.cbxChart_header_bold_3 = New System.Windows.Forms.CheckBox()
        Me.cbChart_sql_query_link_3 = New System.Windows.Forms.ComboBox()
        Me.cbChart_heading_font_3 = New System.Windows.Forms.ComboBox()
        Me.txtChart_heading_fontsize_3 = New System.Windows.Forms.TextBox()
        Me.lblChart_heading_fontsize_3 = New System.Windows.Forms.Label()
        Me.lblChart_heading_font_3 = New System.Windows.Forms.Label()
        Me.txtChart_heading_3 = New System.Windows.Forms.TextBox()
        Me.lblChart_heading_3 = New System.Windows.Forms.Label()
        Me.lblChart_sql_query_link_header_3 = New System.Windows.Forms.Label()
        Me.tpChart_4 = New System.Windows.Forms.TabPage()
        Me.lblSmart_chart_font_4_display = New System.Windows.Forms.Label()
        Me.lblChart_header_italics_4 = New System.Windows.Forms.Label()
        Me.cbxChart_header_italics_4 = New System.Windows.Forms.CheckBox()
        Me.lblChart_header_bold_4 = New System.Windows.Forms.Label()
        Me.cbxChart_header_bold_4 = New System.Windows.Forms.CheckBox()
        Me.cbChart_sql_query_link_4 = New System.Windows.Forms.ComboBox()
        Me.cbChart_heading_font_4 = New System.Windows.Forms.ComboBox()
        Me.txtChart_heading_fontsize_4 = New System.Windows.Forms.TextBox()
        Me.lblChart_heading_fontsize_4 = New System.Windows.Forms.Label()
        Me.lblChart_heading_font_4 = New System.Windows.Forms.Label()
        Me.txtChart_heading_4 = New System.Windows.Forms.TextBox()
        Me.lblChart_heading_4 = New System.Windows.Forms.Label()
        Me.lblChart_sql_query_link_header_4 = New System.Windows.Forms.Label()
        Me.dgvAdmin_attention_smartchart = New System.Windows.Forms.DataGridView()
        Me.btnAdmin_attention_smartchart_cancel = New System.Windows.Forms.Button()
        Me.btnAdmin_attention_smartchart_save = New System.Windows.Forms.Button()
        Me.btnAdmin_attention_smartchart_delete = New System.Windows.Forms.Button()
        Me.btnAdmin_attention_smartchart_edit = New System.Windows.Forms.Button()
        Me.btnAdmin_attention_smartchart_update = New System.Windows.Forms.Button()
        Me.gpbAdmin_attention_smartchart_head.SuspendLayout()
        CType(Me.picAdmin_attention_smartchart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picLogga, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picBackground, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbAdmin_smartchart.SuspendLayout()
        Me.tpSlide_info.SuspendLayout()
        Me.tpChart_1.SuspendLayout()
        Me.tpChart_2.SuspendLayout()
        Me.tpChart_3.SuspendLayout()
        Me.tpChart_4.SuspendLayout()
        CType(Me.dgvAdmin_attention_smartchart, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'gpbAdmin_attention_smartchart_head
        '
        Me.gpbAdmin_attention_smartchart_head.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbAdmin_attention_smartchart_head.BackColor = System.Drawing.Color.Transparent
        Me.gpbAdmin_attention_smartchart_head.Controls.Add(Me.picAdmin_attention_smartchart)
        Me.gpbAdmin_attention_smartchart_head.Controls.Add(Me.lblAttention_smartchart_header)
        Me.gpbAdmin_attention_smartchart_head.Location = New System.Drawing.Point(16, 41)
        Me.gpbAdmin_attention_smartchart_head.Name = "gpbAdmin_attention_smartchart_head"
        Me.gpbAdmin_attention_smartchart_head.Size = New System.Drawing.Size(1168, 48)
        Me.gpbAdmin_attention_smartchart_head.TabIndex = 140
        Me.gpbAdmin_attention_smartchart_head.TabStop = False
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
        'lblAttention_smartchart_header
        '
        Me.lblAttention_smartchart_header.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblAttention_smartchart_header.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAttention_smartchart_header.Location = New System.Drawing.Point(54, 16)
        Me.lblAttention_smartchart_header.Name = "lblAttention_smartchart_header"
        Me.lblAttention_smartchart_header.Size = New System.Drawing.Size(1108, 20)
        Me.lblAttention_smartchart_header.TabIndex = 0
        Me.lblAttention_smartchart_header.Text = "Define smartchart slide"
        '
        'picLogga
        '
        Me.picLogga.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.picLogga.Image = CType(resources.GetObject("picLogga.Image"), System.Drawing.Image)
        Me.picLogga.Location = New System.Drawing.Point(1035, -13)
        Me.picLogga.Name = "picLogga"
        Me.picLogga.Size = New System.Drawing.Size(160, 48)
        Me.picLogga.TabIndex = 138
        Me.picLogga.TabStop = False
        '
        'picBackground
        '
        Me.picBackground.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.picBackground.BackColor = System.Drawing.Color.White
        Me.picBackground.Image = CType(resources.GetObject("picBackground.Image"), System.Drawing.Image)
        Me.picBackground.Location = New System.Drawing.Point(1, 2)
        Me.picBackground.Name = "picBackground"
        Me.picBackground.Size = New System.Drawing.Size(1194, 33)
        Me.picBackground.TabIndex = 139
        Me.picBackground.TabStop = False
        '
        'gpbAdmin_smartchart
        '
        Me.gpbAdmin_smartchart.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbAdmin_smartchart.Controls.Add(Me.tpSlide_info)
        Me.gpbAdmin_smartchart.Controls.Add(Me.tpChart_1)
        Me.gpbAdmin_smartchart.Controls.Add(Me.tpChart_2)
        Me.gpbAdmin_smartchart.Controls.Add(Me.tpChart_3)
        Me.gpbAdmin_smartchart.Controls.Add(Me.tpChart_4)
        Me.gpbAdmin_smartchart.Location = New System.Drawing.Point(16, 109)
        Me.gpbAdmin_smartchart.Name = "gpbAdmin_smartchart"
        Me.gpbAdmin_smartchart.SelectedIndex = 0
        Me.gpbAdmin_smartchart.Size = New System.Drawing.Size(1168, 224)
        Me.gpbAdmin_smartchart.TabIndex = 141
        '
        'tpSlide_info
        '
        Me.tpSlide_info.Controls.Add(Me.txtAdmin_smart_chart_slide_desc_value)
        Me.tpSlide_info.Controls.Add(Me.lblAdmin_smart_chart_slide_desc_heading)
        Me.tpSlide_info.Controls.Add(Me.txtAdmin_smart_chart_slide_ID_value)
        Me.tpSlide_info.Controls.Add(Me.lblAdmin_smart_chart_slide_ID_heading)
        Me.tpSlide_info.Location = New System.Drawing.Point(4, 22)
        Me.tpSlide_info.Name = "tpSlide_info"
        Me.tpSlide_info.Padding = New System.Windows.Forms.Padding(3)
        Me.tpSlide_info.Size = New System.Drawing.Size(1160, 198)
        Me.tpSlide_info.TabIndex = 4
        Me.tpSlide_info.Text = "tpSlide_info"
        Me.tpSlide_info.UseVisualStyleBackColor = True
        '
        'txtAdmin_smart_chart_slide_desc_value
        '
        Me.txtAdmin_smart_chart_slide_desc_value.Location = New System.Drawing.Point(172, 48)
        Me.txtAdmin_smart_chart_slide_desc_value.Name = "txtAdmin_smart_chart_slide_desc_value"
        Me.txtAdmin_smart_chart_slide_desc_value.Size = New System.Drawing.Size(148, 20)
        Me.txtAdmin_smart_chart_slide_desc_value.TabIndex = 145
        '
        'lblAdmin_smart_chart_slide_desc_heading
        '
        Me.lblAdmin_smart_chart_slide_desc_heading.Location = New System.Drawing.Point(6, 48)
        Me.lblAdmin_smart_chart_slide_desc_heading.Name = "lblAdmin_smart_chart_slide_desc_heading"
        Me.lblAdmin_smart_chart_slide_desc_heading.Size = New System.Drawing.Size(160, 20)
        Me.lblAdmin_smart_chart_slide_desc_heading.TabIndex = 144
        Me.lblAdmin_smart_chart_slide_desc_heading.Text = "Slide description"
        '
        'txtAdmin_smart_chart_slide_ID_value
        '
        Me.txtAdmin_smart_chart_slide_ID_value.Location = New System.Drawing.Point(172, 15)
        Me.txtAdmin_smart_chart_slide_ID_value.Name = "txtAdmin_smart_chart_slide_ID_value"
        Me.txtAdmin_smart_chart_slide_ID_value.Size = New System.Drawing.Size(148, 20)
        Me.txtAdmin_smart_chart_slide_ID_value.TabIndex = 143
        '
        'lblAdmin_smart_chart_slide_ID_heading
        '
        Me.lblAdmin_smart_chart_slide_ID_heading.Location = New System.Drawing.Point(6, 15)
        Me.lblAdmin_smart_chart_slide_ID_heading.Name = "lblAdmin_smart_chart_slide_ID_heading"
        Me.lblAdmin_smart_chart_slide_ID_heading.Size = New System.Drawing.Size(160, 20)
        Me.lblAdmin_smart_chart_slide_ID_heading.TabIndex = 142
        Me.lblAdmin_smart_chart_slide_ID_heading.Text = "Slide ID"
        '
        'tpChart_1
        '
        Me.tpChart_1.Controls.Add(Me.lblSmart_chart_font_1_display)
        Me.tpChart_1.Controls.Add(Me.lblChart_header_italics_1)
        Me.tpChart_1.Controls.Add(Me.cbxChart_header_italics_1)
        Me.tpChart_1.Controls.Add(Me.lblChart_header_bold_1)
        Me.tpChart_1.Controls.Add(Me.cbxChart_header_bold_1)
        Me.tpChart_1.Controls.Add(Me.cbChart_sql_query_link_1)
        Me.tpChart_1.Controls.Add(Me.cbChart_heading_font_1)
        Me.tpChart_1.Controls.Add(Me.txtChart_heading_fontsize_1)
        Me.tpChart_1.Controls.Add(Me.lblChart_heading_fontsize_1)
        Me.tpChart_1.Controls.Add(Me.lblChart_heading_font_1)
        Me.tpChart_1.Controls.Add(Me.txtChart_heading_1)
        Me.tpChart_1.Controls.Add(Me.lblChart_heading_1)
        Me.tpChart_1.Controls.Add(Me.lblChart_sql_query_link_header_1)
        Me.tpChart_1.Location = New System.Drawing.Point(4, 22)
        Me.tpChart_1.Name = "tpChart_1"
        Me.tpChart_1.Padding = New System.Windows.Forms.Padding(3)
        Me.tpChart_1.Size = New System.Drawing.Size(1160, 198)
        Me.tpChart_1.TabIndex = 0
        Me.tpChart_1.Text = "tpChart_1"
        Me.tpChart_1.UseVisualStyleBackColor = True
        '
        'lblSmart_chart_font_1_display
        '
        Me.lblSmart_chart_font_1_display.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSmart_chart_font_1_display.Location = New System.Drawing.Point(323, 39)
        Me.lblSmart_chart_font_1_display.Name = "lblSmart_chart_font_1_display"
        Me.lblSmart_chart_font_1_display.Size = New System.Drawing.Size(467, 70)
        Me.lblSmart_chart_font_1_display.TabIndex = 154
        Me.lblSmart_chart_font_1_display.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblChart_header_italics_1
        '
        Me.lblChart_header_italics_1.Location = New System.Drawing.Point(3, 147)
        Me.lblChart_header_italics_1.Name = "lblChart_header_italics_1"
        Me.lblChart_header_italics_1.Size = New System.Drawing.Size(160, 20)
        Me.lblChart_header_italics_1.TabIndex = 153
        Me.lblChart_header_italics_1.Text = "Chartheader, italics"
        '
        'cbxChart_header_italics_1
        '
        Me.cbxChart_header_italics_1.AutoSize = True
        Me.cbxChart_header_italics_1.Location = New System.Drawing.Point(169, 147)
        Me.cbxChart_header_italics_1.Name = "cbxChart_header_italics_1"
        Me.cbxChart_header_italics_1.Size = New System.Drawing.Size(15, 14)
        Me.cbxChart_header_italics_1.TabIndex = 152
        Me.cbxChart_header_italics_1.UseVisualStyleBackColor = True
        '
        'lblChart_header_bold_1
        '
        Me.lblChart_header_bold_1.Location = New System.Drawing.Point(3, 122)
        Me.lblChart_header_bold_1.Name = "lblChart_header_bold_1"
        Me.lblChart_header_bold_1.Size = New System.Drawing.Size(160, 20)
        Me.lblChart_header_bold_1.TabIndex = 151
        Me.lblChart_header_bold_1.Text = "Chartheader, bold"
        '
        'cbxChart_header_bold_1
        '
        Me.cbxChart_header_bold_1.AutoSize = True
        Me.cbxChart_header_bold_1.Location = New System.Drawing.Point(169, 122)
        Me.cbxChart_header_bold_1.Name = "cbxChart_header_bold_1"
        Me.cbxChart_header_bold_1.Size = New System.Drawing.Size(15, 14)
        Me.cbxChart_header_bold_1.TabIndex = 150
        Me.cbxChart_header_bold_1.UseVisualStyleBackColor = True
        '
        'cbChart_sql_query_link_1
        '
        Me.cbChart_sql_query_link_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbChart_sql_query_link_1.FormattingEnabled = True
        Me.cbChart_sql_query_link_1.Location = New System.Drawing.Point(169, 9)
        Me.cbChart_sql_query_link_1.Name = "cbChart_sql_query_link_1"
        Me.cbChart_sql_query_link_1.Size = New System.Drawing.Size(148, 21)
        Me.cbChart_sql_query_link_1.TabIndex = 149
        '
        'cbChart_heading_font_1
        '
        Me.cbChart_heading_font_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbChart_heading_font_1.FormattingEnabled = True
        Me.cbChart_heading_font_1.Location = New System.Drawing.Point(169, 62)
        Me.cbChart_heading_font_1.Name = "cbChart_heading_font_1"
        Me.cbChart_heading_font_1.Size = New System.Drawing.Size(148, 21)
        Me.cbChart_heading_font_1.TabIndex = 148
        '
        'txtChart_heading_fontsize_1
        '
        Me.txtChart_heading_fontsize_1.Location = New System.Drawing.Point(169, 89)
        Me.txtChart_heading_fontsize_1.Name = "txtChart_heading_fontsize_1"
        Me.txtChart_heading_fontsize_1.Size = New System.Drawing.Size(148, 20)
        Me.txtChart_heading_fontsize_1.TabIndex = 147
        '
        'lblChart_heading_fontsize_1
        '
        Me.lblChart_heading_fontsize_1.Location = New System.Drawing.Point(3, 92)
        Me.lblChart_heading_fontsize_1.Name = "lblChart_heading_fontsize_1"
        Me.lblChart_heading_fontsize_1.Size = New System.Drawing.Size(160, 20)
        Me.lblChart_heading_fontsize_1.TabIndex = 146
        Me.lblChart_heading_fontsize_1.Text = "Chartheader fontsize"
        '
        'lblChart_heading_font_1
        '
        Me.lblChart_heading_font_1.Location = New System.Drawing.Point(3, 65)
        Me.lblChart_heading_font_1.Name = "lblChart_heading_font_1"
        Me.lblChart_heading_font_1.Size = New System.Drawing.Size(160, 20)
        Me.lblChart_heading_font_1.TabIndex = 145
        Me.lblChart_heading_font_1.Text = "Chartheader font"
        '
        'txtChart_heading_1
        '
        Me.txtChart_heading_1.Location = New System.Drawing.Point(169, 36)
        Me.txtChart_heading_1.Name = "txtChart_heading_1"
        Me.txtChart_heading_1.Size = New System.Drawing.Size(148, 20)
        Me.txtChart_heading_1.TabIndex = 144
        '
        'lblChart_heading_1
        '
        Me.lblChart_heading_1.Location = New System.Drawing.Point(3, 39)
        Me.lblChart_heading_1.Name = "lblChart_heading_1"
        Me.lblChart_heading_1.Size = New System.Drawing.Size(160, 20)
        Me.lblChart_heading_1.TabIndex = 143
        Me.lblChart_heading_1.Text = "Chartheader text"
        '
        'lblChart_sql_query_link_header_1
        '
        Me.lblChart_sql_query_link_header_1.Location = New System.Drawing.Point(3, 12)
        Me.lblChart_sql_query_link_header_1.Name = "lblChart_sql_query_link_header_1"
        Me.lblChart_sql_query_link_header_1.Size = New System.Drawing.Size(160, 20)
        Me.lblChart_sql_query_link_header_1.TabIndex = 142
        Me.lblChart_sql_query_link_header_1.Text = "SQL querylink"
        '
        'tpChart_2
        '
        Me.tpChart_2.Controls.Add(Me.lblSmart_chart_font_2_display)
        Me.tpChart_2.Controls.Add(Me.lblChart_header_italics_2)
        Me.tpChart_2.Controls.Add(Me.cbxChart_header_italics_2)
        Me.tpChart_2.Controls.Add(Me.lblChart_header_bold_2)
        Me.tpChart_2.Controls.Add(Me.cbxChart_header_bold_2)
        Me.tpChart_2.Controls.Add(Me.cbChart_sql_query_link_2)
        Me.tpChart_2.Controls.Add(Me.cbChart_heading_font_2)
        Me.tpChart_2.Controls.Add(Me.txtChart_heading_fontsize_2)
        Me.tpChart_2.Controls.Add(Me.lblChart_heading_fontsize_2)
        Me.tpChart_2.Controls.Add(Me.lblChart_heading_font_2)
        Me.tpChart_2.Controls.Add(Me.txtChart_heading_2)
        Me.tpChart_2.Controls.Add(Me.lblChart_heading_2)
        Me.tpChart_2.Controls.Add(Me.lblChart_sql_query_link_header_2)
        Me.tpChart_2.Location = New System.Drawing.Point(4, 22)
        Me.tpChart_2.Name = "tpChart_2"
        Me.tpChart_2.Padding = New System.Windows.Forms.Padding(3)
        Me.tpChart_2.Size = New System.Drawing.Size(1160, 198)
        Me.tpChart_2.TabIndex = 1
        Me.tpChart_2.Text = "tpChart_2"
        Me.tpChart_2.UseVisualStyleBackColor = True
        '
        'lblSmart_chart_font_2_display
        '
        Me.lblSmart_chart_font_2_display.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSmart_chart_font_2_display.Location = New System.Drawing.Point(323, 39)
        Me.lblSmart_chart_font_2_display.Name = "lblSmart_chart_font_2_display"
        Me.lblSmart_chart_font_2_display.Size = New System.Drawing.Size(467, 70)
        Me.lblSmart_chart_font_2_display.TabIndex = 166
        Me.lblSmart_chart_font_2_display.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblChart_header_italics_2
        '
        Me.lblChart_header_italics_2.Location = New System.Drawing.Point(3, 147)
        Me.lblChart_header_italics_2.Name = "lblChart_header_italics_2"
        Me.lblChart_header_italics_2.Size = New System.Drawing.Size(160, 20)
        Me.lblChart_header_italics_2.TabIndex = 165
        Me.lblChart_header_italics_2.Text = "Chartheader, italics"
        '
        'cbxChart_header_italics_2
        '
        Me.cbxChart_header_italics_2.AutoSize = True
        Me.cbxChart_header_italics_2.Location = New System.Drawing.Point(169, 147)
        Me.cbxChart_header_italics_2.Name = "cbxChart_header_italics_2"
        Me.cbxChart_header_italics_2.Size = New System.Drawing.Size(15, 14)
        Me.cbxChart_header_italics_2.TabIndex = 164
        Me.cbxChart_header_italics_2.UseVisualStyleBackColor = True
        '
        'lblChart_header_bold_2
        '
        Me.lblChart_header_bold_2.Location = New System.Drawing.Point(3, 122)
        Me.lblChart_header_bold_2.Name = "lblChart_header_bold_2"
        Me.lblChart_header_bold_2.Size = New System.Drawing.Size(160, 20)
        Me.lblChart_header_bold_2.TabIndex = 163
        Me.lblChart_header_bold_2.Text = "Chartheader, bold"
        '
        'cbxChart_header_bold_2
        '
        Me.cbxChart_header_bold_2.AutoSize = True
        Me.cbxChart_header_bold_2.Location = New System.Drawing.Point(169, 122)
        Me.cbxChart_header_bold_2.Name = "cbxChart_header_bold_2"
        Me.cbxChart_header_bold_2.Size = New System.Drawing.Size(15, 14)
        Me.cbxChart_header_bold_2.TabIndex = 162
        Me.cbxChart_header_bold_2.UseVisualStyleBackColor = True
        '
        'cbChart_sql_query_link_2
        '
        Me.cbChart_sql_query_link_2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbChart_sql_query_link_2.FormattingEnabled = True
        Me.cbChart_sql_query_link_2.Location = New System.Drawing.Point(169, 9)
        Me.cbChart_sql_query_link_2.Name = "cbChart_sql_query_link_2"
        Me.cbChart_sql_query_link_2.Size = New System.Drawing.Size(148, 21)
        Me.cbChart_sql_query_link_2.TabIndex = 161
        '
        'cbChart_heading_font_2
        '
        Me.cbChart_heading_font_2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbChart_heading_font_2.FormattingEnabled = True
        Me.cbChart_heading_font_2.Location = New System.Drawing.Point(169, 62)
        Me.cbChart_heading_font_2.Name = "cbChart_heading_font_2"
        Me.cbChart_heading_font_2.Size = New System.Drawing.Size(148, 21)
        Me.cbChart_heading_font_2.TabIndex = 160
        '
        'txtChart_heading_fontsize_2
        '
        Me.txtChart_heading_fontsize_2.Location = New System.Drawing.Point(169, 89)
        Me.txtChart_heading_fontsize_2.Name = "txtChart_heading_fontsize_2"
        Me.txtChart_heading_fontsize_2.Size = New System.Drawing.Size(148, 20)
        Me.txtChart_heading_fontsize_2.TabIndex = 159
        '
        'lblChart_heading_fontsize_2
        '
        Me.lblChart_heading_fontsize_2.Location = New System.Drawing.Point(3, 92)
        Me.lblChart_heading_fontsize_2.Name = "lblChart_heading_fontsize_2"
        Me.lblChart_heading_fontsize_2.Size = New System.Drawing.Size(160, 20)
        Me.lblChart_heading_fontsize_2.TabIndex = 158
        Me.lblChart_heading_fontsize_2.Text = "Chartheader fontsize"
        '
        'lblChart_heading_font_2
        '
        Me.lblChart_heading_font_2.Location = New System.Drawing.Point(3, 65)
        Me.lblChart_heading_font_2.Name = "lblChart_heading_font_2"
        Me.lblChart_heading_font_2.Size = New System.Drawing.Size(160, 20)
        Me.lblChart_heading_font_2.TabIndex = 157
        Me.lblChart_heading_font_2.Text = "Chartheader font"
        '
        'txtChart_heading_2
        '
        Me.txtChart_heading_2.Location = New System.Drawing.Point(169, 36)
        Me.txtChart_heading_2.Name = "txtChart_heading_2"
        Me.txtChart_heading_2.Size = New System.Drawing.Size(148, 20)
        Me.txtChart_heading_2.TabIndex = 156
        '
        'lblChart_heading_2
        '
        Me.lblChart_heading_2.Location = New System.Drawing.Point(3, 39)
        Me.lblChart_heading_2.Name = "lblChart_heading_2"
        Me.lblChart_heading_2.Size = New System.Drawing.Size(160, 20)
        Me.lblChart_heading_2.TabIndex = 155
        Me.lblChart_heading_2.Text = "Chartheader text"
        '
        'lblChart_sql_query_link_header_2
        '
        Me.lblChart_sql_query_link_header_2.Location = New System.Drawing.Point(3, 12)
        Me.lblChart_sql_query_link_header_2.Name = "lblChart_sql_query_link_header_2"
        Me.lblChart_sql_query_link_header_2.Size = New System.Drawing.Size(160, 20)
        Me.lblChart_sql_query_link_header_2.TabIndex = 154
        Me.lblChart_sql_query_link_header_2.Text = "SQL querylink"
        '
        'tpChart_3
        '
        Me.tpChart_3.Controls.Add(Me.lblSmart_chart_font_3_display)
        Me.tpChart_3.Controls.Add(Me.lblChart_header_italics_3)
        Me.tpChart_3.Controls.Add(Me.cbxChart_header_italics_3)
        Me.tpChart_3.Controls.Add(Me.lblChart_header_bold_3)
        Me.tpChart_3.Controls.Add(Me.cbxChart_header_bold_3)
        Me.tpChart_3.Controls.Add(Me.cbChart_sql_query_link_3)
        Me.tpChart_3.Controls.Add(Me.cbChart_heading_font_3)
        Me.tpChart_3.Controls.Add(Me.txtChart_heading_fontsize_3)
        Me.tpChart_3.Controls.Add(Me.lblChart_heading_fontsize_3)
        Me.tpChart_3.Controls.Add(Me.lblChart_heading_font_3)
        Me.tpChart_3.Controls.Add(Me.txtChart_heading_3)
        Me.tpChart_3.Controls.Add(Me.lblChart_heading_3)
        Me.tpChart_3.Controls.Add(Me.lblChart_sql_query_link_header_3)
        Me.tpChart_3.Location = New System.Drawing.Point(4, 22)
        Me.tpChart_3.Name = "tpChart_3"
        Me.tpChart_3.Size = New System.Drawing.Size(1160, 198)
        Me.tpChart_3.TabIndex = 2
        Me.tpChart_3.Text = "tpChart_3"
        Me.tpChart_3.UseVisualStyleBackColor = True
        '
        'lblSmart_chart_font_3_display
        '
        Me.lblSmart_chart_font_3_display.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSmart_chart_font_3_display.Location = New System.Drawing.Point(323, 39)
        Me.lblSmart_chart_font_3_display.Name = "lblSmart_chart_font_3_display"
        Me.lblSmart_chart_font_3_display.Size = New System.Drawing.Size(467, 70)
        Me.lblSmart_chart_font_3_display.TabIndex = 166
        Me.lblSmart_chart_font_3_display.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblChart_header_italics_3
        '
        Me.lblChart_header_italics_3.Location = New System.Drawing.Point(3, 147)
        Me.lblChart_header_italics_3.Name = "lblChart_header_italics_3"
        Me.lblChart_header_italics_3.Size = New System.Drawing.Size(160, 20)
        Me.lblChart_header_italics_3.TabIndex = 165
        Me.lblChart_header_italics_3.Text = "Chartheader, italics"
        '
        'cbxChart_header_italics_3
        '
        Me.cbxChart_header_italics_3.AutoSize = True
        Me.cbxChart_header_italics_3.Location = New System.Drawing.Point(169, 147)
        Me.cbxChart_header_italics_3.Name = "cbxChart_header_italics_3"
        Me.cbxChart_header_italics_3.Size = New System.Drawing.Size(15, 14)
        Me.cbxChart_header_italics_3.TabIndex = 164
        Me.cbxChart_header_italics_3.UseVisualStyleBackColor = True
        '
        'lblChart_header_bold_3
        '
        Me.lblChart_header_bold_3.Location = New System.Drawing.Point(3, 122)
        Me.lblChart_header_bold_3.Name = "lblChart_header_bold_3"
        Me.lblChart_header_bold_3.Size = New System.Drawing.Size(160, 20)
        Me.lblChart_header_bold_3.TabIndex = 163
        Me.lblChart_header_bold_3.Text = "Chartheader, bold"
        '
        'cbxChart_header_bold_3
        '
        Me.cbxChart_header_bold_3.AutoSize = True
        Me.cbxChart_header_bold_3.Location = New System.Drawing.Point(169, 122)
        Me.cbxChart_header_bold_3.Name = "cbxChart_header_bold_3"
        Me.cbxChart_header_bold_3.Size = New System.Drawing.Size(15, 14)
        Me.cbxChart_header_bold_3.TabIndex = 162
        Me.cbxChart_header_bold_3.UseVisualStyleBackColor = True
        '
        'cbChart_sql_query_link_3
        '
        Me.cbChart_sql_query_link_3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbChart_sql_query_link_3.FormattingEnabled = True
        Me.cbChart_sql_query_link_3.Location = New System.Drawing.Point(169, 9)
        Me.cbChart_sql_query_link_3.Name = "cbChart_sql_query_link_3"
        Me.cbChart_sql_query_link_3.Size = New System.Drawing.Size(148, 21)
        Me.cbChart_sql_query_link_3.TabIndex = 161
        '
        'cbChart_heading_font_3
        '
        Me.cbChart_heading_font_3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbChart_heading_font_3.FormattingEnabled = True
        Me.cbChart_heading_font_3.Location = New System.Drawing.Point(169, 62)
        Me.cbChart_heading_font_3.Name = "cbChart_heading_font_3"
        Me.cbChart_heading_font_3.Size = New System.Drawing.Size(148, 21)
        Me.cbChart_heading_font_3.TabIndex = 160
        '
        'txtChart_heading_fontsize_3
        '
        Me.txtChart_heading_fontsize_3.Location = New System.Drawing.Point(169, 89)
        Me.txtChart_heading_fontsize_3.Name = "txtChart_heading_fontsize_3"
        Me.txtChart_heading_fontsize_3.Size = New System.Drawing.Size(148, 20)
        Me.txtChart_heading_fontsize_3.TabIndex = 159
        '
        'lblChart_heading_fontsize_3
        '
        Me.lblChart_heading_fontsize_3.Location = New System.Drawing.Point(3, 92)
        Me.lblChart_heading_fontsize_3.Name = "lblChart_heading_fontsize_3"
        Me.lblChart_heading_fontsize_3.Size = New System.Drawing.Size(160, 20)
        Me.lblChart_heading_fontsize_3.TabIndex = 158
        Me.lblChart_heading_fontsize_3.Text = "Chartheader fontsize"
        '
        'lblChart_heading_font_3
        '
        Me.lblChart_heading_font_3.Location = New System.Drawing.Point(3, 65)
        Me.lblChart_heading_font_3.Name = "lblChart_heading_font_3"
        Me.lblChart_heading_font_3.Size = New System.Drawing.Size(160, 20)
        Me.lblChart_heading_font_3.TabIndex = 157
        Me.lblChart_heading_font_3.Text = "Chartheader font"
        '
        'txtChart_heading_3
        '
        Me.txtChart_heading_3.Location = New System.Drawing.Point(169, 36)
        Me.txtChart_heading_3.Name = "txtChart_heading_3"
        Me.txtChart_heading_3.Size = New System.Drawing.Size(148, 20)
        Me.txtChart_heading_3.TabIndex = 156
        '
        'lblChart_heading_3
        '
        Me.lblChart_heading_3.Location = New System.Drawing.Point(3, 39)
        Me.lblChart_heading_3.Name = "lblChart_heading_3"
        Me.lblChart_heading_3.Size = New System.Drawing.Size(160, 20)
        Me.lblChart_heading_3.TabIndex = 155
        Me.lblChart_heading_3.Text = "Chartheader text"
        '
        'lblChart_sql_query_link_header_3
        '
        Me.lblChart_sql_query_link_header_3.Location = New System.Drawing.Point(3, 12)
        Me.lblChart_sql_query_link_header_3.Name = "lblChart_sql_query_link_header_3"
        Me.lblChart_sql_query_link_header_3.Size = New System.Drawing.Size(160, 20)
        Me.lblChart_sql_query_link_header_3.TabIndex = 154
        Me.lblChart_sql_query_link_header_3.Text = "SQL querylink"
        '
        'tpChart_4
        '
        Me.tpChart_4.Controls.Add(Me.lblSmart_chart_font_4_display)
        Me.tpChart_4.Controls.Add(Me.lblChart_header_italics_4)
        Me.tpChart_4.Controls.Add(Me.cbxChart_header_italics_4)
        Me.tpChart_4.Controls.Add(Me.lblChart_header_bold_4)
        Me.tpChart_4.Controls.Add(Me.cbxChart_header_bold_4)
        Me.tpChart_4.Controls.Add(Me.cbChart_sql_query_link_4)
        Me.tpChart_4.Controls.Add(Me.cbChart_heading_font_4)
        Me.tpChart_4.Controls.Add(Me.txtChart_heading_fontsize_4)
        Me.tpChart_4.Controls.Add(Me.lblChart_heading_fontsize_4)
        Me.tpChart_4.Controls.Add(Me.lblChart_heading_font_4)
        Me.tpChart_4.Controls.Add(Me.txtChart_heading_4)
        Me.tpChart_4.Controls.Add(Me.lblChart_heading_4)
        Me.tpChart_4.Controls.Add(Me.lblChart_sql_query_link_header_4)
        Me.tpChart_4.Location = New System.Drawing.Point(4, 22)
        Me.tpChart_4.Name = "tpChart_4"
        Me.tpChart_4.Size = New System.Drawing.Size(1160, 198)
        Me.tpChart_4.TabIndex = 3
        Me.tpChart_4.Text = "tpChart_4"
        Me.tpChart_4.UseVisualStyleBackColor = True
        '
        'lblSmart_chart_font_4_display
        '
        Me.lblSmart_chart_font_4_display.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSmart_chart_font_4_display.Location = New System.Drawing.Point(323, 39)
        Me.lblSmart_chart_font_4_display.Name = "lblSmart_chart_font_4_display"
        Me.lblSmart_chart_font_4_display.Size = New System.Drawing.Size(467, 70)
        Me.lblSmart_chart_font_4_display.TabIndex = 166
        Me.lblSmart_chart_font_4_display.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblChart_header_italics_4
        '
        Me.lblChart_header_italics_4.Location = New System.Drawing.Point(3, 147)
        Me.lblChart_header_italics_4.Name = "lblChart_header_italics_4"
        Me.lblChart_header_italics_4.Size = New System.Drawing.Size(160, 20)
        Me.lblChart_header_italics_4.TabIndex = 165
        Me.lblChart_header_italics_4.Text = "Chartheader, italics"
        '
        'cbxChart_header_italics_4
        '
        Me.cbxChart_header_italics_4.AutoSize = True
        Me.cbxChart_header_italics_4.Location = New System.Drawing.Point(169, 147)
        Me.cbxChart_header_italics_4.Name = "cbxChart_header_italics_4"
        Me.cbxChart_header_italics_4.Size = New System.Drawing.Size(15, 14)
        Me.cbxChart_header_italics_4.TabIndex = 164
        Me.cbxChart_header_italics_4.UseVisualStyleBackColor = True
        '
        'lblChart_header_bold_4
        '
        Me.lblChart_header_bold_4.Location = New System.Drawing.Point(3, 122)
        Me.lblChart_header_bold_4.Name = "lblChart_header_bold_4"
        Me.lblChart_header_bold_4.Size = New System.Drawing.Size(160, 20)
        Me.lblChart_header_bold_4.TabIndex = 163
        Me.lblChart_header_bold_4.Text = "Chartheader, bold"
        '
        'cbxChart_header_bold_4
        '
        Me.cbxChart_header_bold_4.AutoSize = True
        Me.cbxChart_header_bold_4.Location = New System.Drawing.Point(169, 122)
        Me.cbxChart_header_bold_4.Name = "cbxChart_header_bold_4"
        Me.cbxChart_header_bold_4.Size = New System.Drawing.Size(15, 14)
        Me.cbxChart_header_bold_4.TabIndex = 162
        Me.cbxChart_header_bold_4.UseVisualStyleBackColor = True
        '
        'cbChart_sql_query_link_4
        '
        Me.cbChart_sql_query_link_4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbChart_sql_query_link_4.FormattingEnabled = True
        Me.cbChart_sql_query_link_4.Location = New System.Drawing.Point(169, 9)
        Me.cbChart_sql_query_link_4.Name = "cbChart_sql_query_link_4"
        Me.cbChart_sql_query_link_4.Size = New System.Drawing.Size(148, 21)
        Me.cbChart_sql_query_link_4.TabIndex = 161
        '
        'cbChart_heading_font_4
        '
        Me.cbChart_heading_font_4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbChart_heading_font_4.FormattingEnabled = True
        Me.cbChart_heading_font_4.Location = New System.Drawing.Point(169, 62)
        Me.cbChart_heading_font_4.Name = "cbChart_heading_font_4"
        Me.cbChart_heading_font_4.Size = New System.Drawing.Size(148, 21)
        Me.cbChart_heading_font_4.TabIndex = 160
        '
        'txtChart_heading_fontsize_4
        '
        Me.txtChart_heading_fontsize_4.Location = New System.Drawing.Point(169, 89)
        Me.txtChart_heading_fontsize_4.Name = "txtChart_heading_fontsize_4"
        Me.txtChart_heading_fontsize_4.Size = New System.Drawing.Size(148, 20)
        Me.txtChart_heading_fontsize_4.TabIndex = 159
        '
        'lblChart_heading_fontsize_4
        '
        Me.lblChart_heading_fontsize_4.Location = New System.Drawing.Point(3, 92)
        Me.lblChart_heading_fontsize_4.Name = "lblChart_heading_fontsize_4"
        Me.lblChart_heading_fontsize_4.Size = New System.Drawing.Size(160, 20)
        Me.lblChart_heading_fontsize_4.TabIndex = 158
        Me.lblChart_heading_fontsize_4.Text = "Chartheader fontsize"
        '
        'lblChart_heading_font_4
        '
        Me.lblChart_heading_font_4.Location = New System.Drawing.Point(3, 65)
        Me.lblChart_heading_font_4.Name = "lblChart_heading_font_4"
        Me.lblChart_heading_font_4.Size = New System.Drawing.Size(160, 20)
        Me.lblChart_heading_font_4.TabIndex = 157
        Me.lblChart_heading_font_4.Text = "Chartheader font"
        '
        'txtChart_heading_4
        '
        Me.txtChart_heading_4.Location = New System.Drawing.Point(169, 36)
        Me.txtChart_heading_4.Name = "txtChart_heading_4"
        Me.txtChart_heading_4.Size = New System.Drawing.Size(148, 20)
        Me.txtChart_heading_4.TabIndex = 156
        '
        'lblChart_heading_4
        '
        Me.lblChart_heading_4.Location = New System.Drawing.Point(3, 39)
        Me.lblChart_heading_4.Name = "lblChart_heading_4"
        Me.lblChart_heading_4.Size = New System.Drawing.Size(160, 20)
        Me.lblChart_heading_4.TabIndex = 155
        Me.lblChart_heading_4.Text = "Chartheader text"
        '
        'lblChart_sql_query_link_header_4
        '
        Me.lblChart_sql_query_link_header_4.Location = New System.Drawing.Point(3, 12)
        Me.lblChart_sql_query_link_header_4.Name = "lblChart_sql_query_link_header_4"
        Me.lblChart_sql_query_link_header_4.Size = New System.Drawing.Size(160, 20)
        Me.lblChart_sql_query_link_header_4.TabIndex = 154
        Me.lblChart_sql_query_link_header_4.Text = "SQL querylink"
        '
        'dgvAdmin_attention_smartchart
        '
        Me.dgvAdmin_attention_smartchart.AllowUserToAddRows = False
        Me.dgvAdmin_attention_smartchart.AllowUserToDeleteRows = False
        Me.dgvAdmin_attention_smartchart.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvAdmin_attention_smartchart.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.dgvAdmin_attention_smartchart.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvAdmin_attention_smartchart.DefaultCellStyle = DataGridViewCellStyle2
        Me.dgvAdmin_attention_smartchart.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.dgvAdmin_attention_smartchart.Location = New System.Drawing.Point(16, 339)
        Me.dgvAdmin_attention_smartchart.MultiSelect = False
        Me.dgvAdmin_attention_smartchart.Name = "dgvAdmin_attention_smartchart"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvAdmin_attention_smartchart.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.dgvAdmin_attention_smartchart.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvAdmin_attention_smartchart.Size = New System.Drawing.Size(1164, 370)
        Me.dgvAdmin_attention_smartchart.TabIndex = 142
        Me.dgvAdmin_attention_smartchart.TabStop = False
        '
        'btnAdmin_attention_smartchart_cancel
        '
        Me.btnAdmin_attention_smartchart_cancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAdmin_attention_smartchart_cancel.Location = New System.Drawing.Point(1091, 722)
        Me.btnAdmin_attention_smartchart_cancel.Name = "btnAdmin_attention_smartchart_cancel"
        Me.btnAdmin_attention_smartchart_cancel.Size = New System.Drawing.Size(90, 25)
        Me.btnAdmin_attention_smartchart_cancel.TabIndex = 147
        Me.btnAdmin_attention_smartchart_cancel.Text = "Cancel"
        Me.btnAdmin_attention_smartchart_cancel.UseVisualStyleBackColor = True
        '
        'btnAdmin_attention_smartchart_save
        '
        Me.btnAdmin_attention_smartchart_save.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAdmin_attention_smartchart_save.Location = New System.Drawing.Point(995, 722)
        Me.btnAdmin_attention_smartchart_save.Name = "btnAdmin_attention_smartchart_save"
        Me.btnAdmin_attention_smartchart_save.Size = New System.Drawing.Size(90, 25)
        Me.btnAdmin_attention_smartchart_save.TabIndex = 146
        Me.btnAdmin_attention_smartchart_save.Text = "Save new"
        Me.btnAdmin_attention_smartchart_save.UseVisualStyleBackColor = True
        '
        'btnAdmin_attention_smartchart_delete
        '
        Me.btnAdmin_attention_smartchart_delete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAdmin_attention_smartchart_delete.Location = New System.Drawing.Point(899, 722)
        Me.btnAdmin_attention_smartchart_delete.Name = "btnAdmin_attention_smartchart_delete"
        Me.btnAdmin_attention_smartchart_delete.Size = New System.Drawing.Size(90, 25)
        Me.btnAdmin_attention_smartchart_delete.TabIndex = 145
        Me.btnAdmin_attention_smartchart_delete.Text = "Delete"
        Me.btnAdmin_attention_smartchart_delete.UseVisualStyleBackColor = True
        '
        'btnAdmin_attention_smartchart_edit
        '
        Me.btnAdmin_attention_smartchart_edit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAdmin_attention_smartchart_edit.Location = New System.Drawing.Point(803, 722)
        Me.btnAdmin_attention_smartchart_edit.Name = "btnAdmin_attention_smartchart_edit"
        Me.btnAdmin_attention_smartchart_edit.Size = New System.Drawing.Size(90, 25)
        Me.btnAdmin_attention_smartchart_edit.TabIndex = 144
        Me.btnAdmin_attention_smartchart_edit.Text = "Edit"
        Me.btnAdmin_attention_smartchart_edit.UseVisualStyleBackColor = True
        '
        'btnAdmin_attention_smartchart_update
        '
        Me.btnAdmin_attention_smartchart_update.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAdmin_attention_smartchart_update.Location = New System.Drawing.Point(707, 722)
        Me.btnAdmin_attention_smartchart_update.Name = "btnAdmin_attention_smartchart_update"
        Me.btnAdmin_attention_smartchart_update.Size = New System.Drawing.Size(90, 25)
        Me.btnAdmin_attention_smartchart_update.TabIndex = 143
        Me.btnAdmin_attention_smartchart_update.Text = "Update"
        Me.btnAdmin_attention_smartchart_update.UseVisualStyleBackColor = True
        '
        'frmAdmin_attention_fensavo_smartchart
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1196, 759)
        Me.Controls.Add(Me.btnAdmin_attention_smartchart_cancel)
        Me.Controls.Add(Me.btnAdmin_attention_smartchart_save)
        Me.Controls.Add(Me.btnAdmin_attention_smartchart_delete)
        Me.Controls.Add(Me.btnAdmin_attention_smartchart_edit)
        Me.Controls.Add(Me.btnAdmin_attention_smartchart_update)
        Me.Controls.Add(Me.dgvAdmin_attention_smartchart)
        Me.Controls.Add(Me.gpbAdmin_smartchart)
        Me.Controls.Add(Me.gpbAdmin_attention_smartchart_head)
        Me.Controls.Add(Me.picLogga)
        Me.Controls.Add(Me.picBackground)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmAdmin_attention_fensavo_smartchart"
        Me.Text = "frmAdmin_attention_fensavo_smartchart"
        Me.gpbAdmin_attention_smartchart_head.ResumeLayout(False)
        CType(Me.picAdmin_attention_smartchart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picLogga, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picBackground, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbAdmin_smartchart.ResumeLayout(False)
        Me.tpSlide_info.ResumeLayout(False)
        Me.tpSlide_info.PerformLayout()
        Me.tpChart_1.ResumeLayout(False)
        Me.tpChart_1.PerformLayout()
        Me.tpChart_2.ResumeLayout(False)
        Me.tpChart_2.PerformLayout()
        Me.tpChart_3.ResumeLayout(False)
        Me.tpChart_3.PerformLayout()
        Me.tpChart_4.ResumeLayout(False)
        Me.tpChart_4.PerformLayout()
        CType(Me.dgvAdmin_attention_smartchart, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents gpbAdmin_attention_smartchart_head As System.Windows.Forms.GroupBox
    Friend WithEvents picAdmin_attention_smartchart As System.Windows.Forms.PictureBox
    Friend WithEvents lblAttention_smartchart_header As System.Windows.Forms.Label
    Friend WithEvents picLogga As System.Windows.Forms.PictureBox
    Friend WithEvents picBackground As System.Windows.Forms.PictureBox
    Friend WithEvents gpbAdmin_smartchart As System.Windows.Forms.TabControl
    Friend WithEvents tpChart_1 As System.Windows.Forms.TabPage
    Friend WithEvents tpChart_2 As System.Windows.Forms.TabPage
    Friend WithEvents tpChart_3 As System.Windows.Forms.TabPage
    Friend WithEvents tpChart_4 As System.Windows.Forms.TabPage
    Friend WithEvents dgvAdmin_attention_smartchart As System.Windows.Forms.DataGridView
    Friend WithEvents btnAdmin_attention_smartchart_cancel As System.Windows.Forms.Button
    Friend WithEvents btnAdmin_attention_smartchart_save As System.Windows.Forms.Button
    Friend WithEvents btnAdmin_attention_smartchart_delete As System.Windows.Forms.Button
    Friend WithEvents btnAdmin_attention_smartchart_edit As System.Windows.Forms.Button
    Friend WithEvents btnAdmin_attention_smartchart_update As System.Windows.Forms.Button
    Friend WithEvents tpSlide_info As System.Windows.Forms.TabPage
    Friend WithEvents txtAdmin_smart_chart_slide_desc_value As System.Windows.Forms.TextBox
    Friend WithEvents lblAdmin_smart_chart_slide_desc_heading As System.Windows.Forms.Label
    Friend WithEvents txtAdmin_smart_chart_slide_ID_value As System.Windows.Forms.TextBox
    Friend WithEvents lblAdmin_smart_chart_slide_ID_heading As System.Windows.Forms.Label
    Friend WithEvents cbChart_sql_query_link_1 As System.Windows.Forms.ComboBox
    Friend WithEvents cbChart_heading_font_1 As System.Windows.Forms.ComboBox
    Friend WithEvents txtChart_heading_fontsize_1 As System.Windows.Forms.TextBox
    Friend WithEvents lblChart_heading_fontsize_1 As System.Windows.Forms.Label
    Friend WithEvents lblChart_heading_font_1 As System.Windows.Forms.Label
    Friend WithEvents txtChart_heading_1 As System.Windows.Forms.TextBox
    Friend WithEvents lblChart_heading_1 As System.Windows.Forms.Label
    Friend WithEvents lblChart_sql_query_link_header_1 As System.Windows.Forms.Label
    Friend WithEvents lblChart_header_italics_1 As System.Windows.Forms.Label
    Friend WithEvents cbxChart_header_italics_1 As System.Windows.Forms.CheckBox
    Friend WithEvents lblChart_header_bold_1 As System.Windows.Forms.Label
    Friend WithEvents cbxChart_header_bold_1 As System.Windows.Forms.CheckBox
    Friend WithEvents lblChart_header_italics_2 As System.Windows.Forms.Label
    Friend WithEvents cbxChart_header_italics_2 As System.Windows.Forms.CheckBox
    Friend WithEvents lblChart_header_bold_2 As System.Windows.Forms.Label
    Friend WithEvents cbxChart_header_bold_2 As System.Windows.Forms.CheckBox
    Friend WithEvents cbChart_sql_query_link_2 As System.Windows.Forms.ComboBox
    Friend WithEvents cbChart_heading_font_2 As System.Windows.Forms.ComboBox
    Friend WithEvents txtChart_heading_fontsize_2 As System.Windows.Forms.TextBox
    Friend WithEvents lblChart_heading_fontsize_2 As System.Windows.Forms.Label
    Friend WithEvents lblChart_heading_font_2 As System.Windows.Forms.Label
    Friend WithEvents txtChart_heading_2 As System.Windows.Forms.TextBox
    Friend WithEvents lblChart_heading_2 As System.Windows.Forms.Label
    Friend WithEvents lblChart_sql_query_link_header_2 As System.Windows.Forms.Label
    Friend WithEvents lblChart_header_italics_3 As System.Windows.Forms.Label
    Friend WithEvents cbxChart_header_italics_3 As System.Windows.Forms.CheckBox
    Friend WithEvents lblChart_header_bold_3 As System.Windows.Forms.Label
    Friend WithEvents cbxChart_header_bold_3 As System.Windows.Forms.CheckBox
    Friend WithEvents cbChart_sql_query_link_3 As System.Windows.Forms.ComboBox
    Friend WithEvents cbChart_heading_font_3 As System.Windows.Forms.ComboBox
    Friend WithEvents txtChart_heading_fontsize_3 As System.Windows.Forms.TextBox
    Friend WithEvents lblChart_heading_fontsize_3 As System.Windows.Forms.Label
    Friend WithEvents lblChart_heading_font_3 As System.Windows.Forms.Label
    Friend WithEvents txtChart_heading_3 As System.Windows.Forms.TextBox
    Friend WithEvents lblChart_heading_3 As System.Windows.Forms.Label
    Friend WithEvents lblChart_sql_query_link_header_3 As System.Windows.Forms.Label
    Friend WithEvents lblChart_header_italics_4 As System.Windows.Forms.Label
    Friend WithEvents cbxChart_header_italics_4 As System.Windows.Forms.CheckBox
    Friend WithEvents lblChart_header_bold_4 As System.Windows.Forms.Label
    Friend WithEvents cbxChart_header_bold_4 As System.Windows.Forms.CheckBox
    Friend WithEvents cbChart_sql_query_link_4 As System.Windows.Forms.ComboBox
    Friend WithEvents cbChart_heading_font_4 As System.Windows.Forms.ComboBox
    Friend WithEvents txtChart_heading_fontsize_4 As System.Windows.Forms.TextBox
    Friend WithEvents lblChart_heading_fontsize_4 As System.Windows.Forms.Label
    Friend WithEvents lblChart_heading_font_4 As System.Windows.Forms.Label
    Friend WithEvents txtChart_heading_4 As System.Windows.Forms.TextBox
    Friend WithEvents lblChart_heading_4 As System.Windows.Forms.Label
    Friend WithEvents lblChart_sql_query_link_header_4 As System.Windows.Forms.Label
    Friend WithEvents lblSmart_chart_font_1_display As System.Windows.Forms.Label
    Friend WithEvents lblSmart_chart_font_2_display As System.Windows.Forms.Label
    Friend WithEvents lblSmart_chart_font_3_display As System.Windows.Forms.Label
    Friend WithEvents lblSmart_chart_font_4_display As System.Windows.Forms.Label
End Class
