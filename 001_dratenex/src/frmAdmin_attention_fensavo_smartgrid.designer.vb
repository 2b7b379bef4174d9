<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAdmin_attention_fensavo_smartgrid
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAdmin_attention_fensavo_smartgrid))
        Me.lblAdmin_attention_smartgrid_slide_id = New System.Windows.Forms.Label()
        Me.txtAdmin_attention_smartgrid_slide_id = New System.Windows.Forms.TextBox()
        Me.btnAdmin_attention_smartgrid_cancel = New System.Windows.Forms.Button()
        Me.btnAdmin_attention_smartgrid_save = New System.Windows.Forms.Button()
        Me.btnAdmin_attention_smartgrid_delete = New System.Windows.Forms.Button()
        Me.btnAdmin_attention_smartgrid_edit = New System.Windows.Forms.Button()
        Me.btnAdmin_attention_smartgrid_update = New System.Windows.Forms.Button()
        Me.dgvAdmin_attention_smartgrid = New System.Windows.Forms.DataGridView()
        Me.txtAdmin_attention_smartgrid_slide_description = New System.Windows.Forms.TextBox()
        Me.lblAdmin_attention_smartgrid_slide_description = New System.Windows.Forms.Label()
        Me.lblAdmin_attention_smartgrid_query_link = New System.Windows.Forms.Label()
        Me.txtAdmin_attention_smartgrid_slide_heading = New System.Windows.Forms.TextBox()
        Me.lblAdmin_attention_smartgrid_slide_heading = New System.Windows.Forms.Label()
        Me.lblAdmin_attention_smartgrid_slide_heading_font = New System.Windows.Forms.Label()
        Me.txtAdmin_attention_smartgrid_slide_heading_fontsize = New System.Windows.Forms.TextBox()
        Me.lblAdmin_attention_smartgrid_slide_heading_fontsize = New System.Windows.Forms.Label()
        Me.lblAdmin_attention_smartgrid_slide_grid_font = New System.Windows.Forms.Label()
        Me.txtAdmin_attention_smartgrid_slide_grid_fontsize = New System.Windows.Forms.TextBox()
        Me.lblAdmin_attention_smartgrid_slide_grid_fontsize = New System.Windows.Forms.Label()
        Me.txtAdmin_attention_smartgrid_backdrop = New System.Windows.Forms.TextBox()
        Me.lblAdmin_attention_smartgrid_backdrop = New System.Windows.Forms.Label()
        Me.txtAdmin_attention_smartgrid_padding = New System.Windows.Forms.TextBox()
        Me.lblAdmin_attention_smartgrid_padding = New System.Windows.Forms.Label()
        Me.gpbAttention_symbols_head = New System.Windows.Forms.GroupBox()
        Me.picAttention_symbols = New System.Windows.Forms.PictureBox()
        Me.lblAttention_smartgrid_header = New System.Windows.Forms.Label()
        Me.btnAdmin_attention_smartgrid_backdrop = New System.Windows.Forms.Button()
        Me.picLogga = New System.Windows.Forms.PictureBox()
        Me.picBackground = New System.Windows.Forms.PictureBox()
        Me.cbxAdmin_attention_smartgrid_slide_heading_font = New System.Windows.Forms.ComboBox()
        Me.cbxAdmin_attention_smartgrid_slide_grid_font = New System.Windows.Forms.ComboBox()
        Me.cbxAdmin_attention_smartgrid_query_link = New System.Windows.Forms.ComboBox()
        Me.txtAdmin_attention_smartgrid_record_no = New System.Windows.Forms.TextBox()
        Me.lblAdmin_attention_smartgrid_record_no = New System.Windows.Forms.Label()
        Me.cbxAdmin_attention_smartgrid_color1 = New System.Windows.Forms.ComboBox()
        Me.lblAdmin_attention_smartgrid_color1 = New System.Windows.Forms.Label()
        Me.cbxAdmin_attention_smartgrid_color2 = New System.Windows.Forms.ComboBox()
        Me.lblAdmin_attention_smartgrid_color2 = New System.Windows.Forms.Label()
        Me.txtAdmin_attention_smartgrid_headersize_percent = New System.Windows.Forms.TextBox()
        Me.lblAdmin_attention_smartgrid_headersize_percent = New System.Windows.Forms.Label()
        Me.lblAdmin_attention_smartgrid_textcolor_heading = New System.Windows.Forms.Label()
        Me.lblAdmin_attention_smartgrid_textcolor_grid = New System.Windows.Forms.Label()
        Me.cbxAdmin_attention_smartgrid_textcolor_heading = New System.Windows.Forms.ComboBox()
        Me.cbxAdmin_attention_smartgrid_textcolor_grid = New System.Windows.Forms.ComboBox()
        Me.cbxAdmin_attention_smartgrid_grid_header_backgroundcolor = New System.Windows.Forms.ComboBox()
        Me.lblAdmin_attention_smartgrid_grid_header_backgroundcolor = New System.Windows.Forms.Label()
        CType(Me.dgvAdmin_attention_smartgrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbAttention_symbols_head.SuspendLayout()
        CType(Me.picAttention_symbols, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picLogga, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picBackground, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblAdmin_attention_smartgrid_slide_id
        '
        Me.lblAdmin_attention_smartgrid_slide_id.Location = New System.Drawing.Point(12, 105)
        Me.lblAdmin_attention_smartgrid_slide_id.Name = "lblAdmin_attention_smartgrid_slide_id"
        Me.lblAdmin_attention_smartgrid_slide_id.Size = New System.Drawing.Size(160, 20)
        Me.lblAdmin_attention_smartgrid_slide_id.TabIndex = 13
        Me.lblAdmin_attention_smartgrid_slide_id.Text = "Slide ID"
        '
        'txtAdmin_attention_smartgrid_slide_id
        '
        Me.txtAdmin_attention_smartgrid_slide_id.Location = New System.Drawing.Point(178, 105)
        Me.txtAdmin_attention_smartgrid_slide_id.Name = "txtAdmin_attention_smartgrid_slide_id"
        Me.txtAdmin_attention_smartgrid_slide_id.Size = New System.Drawing.Size(148, 20)
        Me.txtAdmin_attention_smartgrid_slide_id.TabIndex = 14
        '
        'btnAdmin_attention_smartgrid_cancel
        '
        Me.btnAdmin_attention_smartgrid_cancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAdmin_attention_smartgrid_cancel.Location = New System.Drawing.Point(869, 621)
        Me.btnAdmin_attention_smartgrid_cancel.Name = "btnAdmin_attention_smartgrid_cancel"
        Me.btnAdmin_attention_smartgrid_cancel.Size = New System.Drawing.Size(90, 25)
        Me.btnAdmin_attention_smartgrid_cancel.TabIndex = 19
        Me.btnAdmin_attention_smartgrid_cancel.Text = "Cancel"
        Me.btnAdmin_attention_smartgrid_cancel.UseVisualStyleBackColor = True
        '
        'btnAdmin_attention_smartgrid_save
        '
        Me.btnAdmin_attention_smartgrid_save.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAdmin_attention_smartgrid_save.Location = New System.Drawing.Point(773, 621)
        Me.btnAdmin_attention_smartgrid_save.Name = "btnAdmin_attention_smartgrid_save"
        Me.btnAdmin_attention_smartgrid_save.Size = New System.Drawing.Size(90, 25)
        Me.btnAdmin_attention_smartgrid_save.TabIndex = 18
        Me.btnAdmin_attention_smartgrid_save.Text = "Save new"
        Me.btnAdmin_attention_smartgrid_save.UseVisualStyleBackColor = True
        '
        'btnAdmin_attention_smartgrid_delete
        '
        Me.btnAdmin_attention_smartgrid_delete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAdmin_attention_smartgrid_delete.Location = New System.Drawing.Point(677, 621)
        Me.btnAdmin_attention_smartgrid_delete.Name = "btnAdmin_attention_smartgrid_delete"
        Me.btnAdmin_attention_smartgrid_delete.Size = New System.Drawing.Size(90, 25)
        Me.btnAdmin_attention_smartgrid_delete.TabIndex = 17
        Me.btnAdmin_attention_smartgrid_delete.Text = "Delete"
        Me.btnAdmin_attention_smartgrid_delete.UseVisualStyleBackColor = True
        '
        'btnAdmin_attention_smartgrid_edit
        '
        Me.btnAdmin_attention_smartgrid_edit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAdmin_attention_smartgrid_edit.Location = New System.Drawing.Point(581, 621)
        Me.btnAdmin_attention_smartgrid_edit.Name = "btnAdmin_attention_smartgrid_edit"
        Me.btnAdmin_attention_smartgrid_edit.Size = New System.Drawing.Size(90, 25)
        Me.btnAdmin_attention_smartgrid_edit.TabIndex = 16
        Me.btnAdmin_attention_smartgrid_edit.Text = "Edit"
        Me.btnAdmin_attention_smartgrid_edit.UseVisualStyleBackColor = True
        '
        'btnAdmin_attention_smartgrid_update
        '
        Me.btnAdmin_attention_smartgrid_update.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAdmin_attention_smartgrid_update.Location = New System.Drawing.Point(485, 621)
        Me.btnAdmin_attention_smartgrid_update.Name = "btnAdmin_attention_smartgrid_update"
        Me.btnAdmin_attention_smartgrid_update.Size = New System.Drawing.Size(90, 25)
        Me.btnAdmin_attention_smartgrid_update.TabIndex = 15
        Me.btnAdmin_attention_smartgrid_update.Text = "Update"
        Me.btnAdmin_attention_smartgrid_update.UseVisualStyleBackColor = True
        '
        'dgvAdmin_attention_smartgrid
        '
        Me.dgvAdmin_attention_smartgrid.AllowUserToAddRows = False
        Me.dgvAdmin_attention_smartgrid.AllowUserToDeleteRows = False
        Me.dgvAdmin_attention_smartgrid.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvAdmin_attention_smartgrid.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.dgvAdmin_attention_smartgrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvAdmin_attention_smartgrid.DefaultCellStyle = DataGridViewCellStyle2
        Me.dgvAdmin_attention_smartgrid.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.dgvAdmin_attention_smartgrid.Location = New System.Drawing.Point(12, 352)
        Me.dgvAdmin_attention_smartgrid.MultiSelect = False
        Me.dgvAdmin_attention_smartgrid.Name = "dgvAdmin_attention_smartgrid"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvAdmin_attention_smartgrid.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.dgvAdmin_attention_smartgrid.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvAdmin_attention_smartgrid.Size = New System.Drawing.Size(947, 263)
        Me.dgvAdmin_attention_smartgrid.TabIndex = 78
        Me.dgvAdmin_attention_smartgrid.TabStop = False
        '
        'txtAdmin_attention_smartgrid_slide_description
        '
        Me.txtAdmin_attention_smartgrid_slide_description.Location = New System.Drawing.Point(178, 138)
        Me.txtAdmin_attention_smartgrid_slide_description.Name = "txtAdmin_attention_smartgrid_slide_description"
        Me.txtAdmin_attention_smartgrid_slide_description.Size = New System.Drawing.Size(148, 20)
        Me.txtAdmin_attention_smartgrid_slide_description.TabIndex = 80
        '
        'lblAdmin_attention_smartgrid_slide_description
        '
        Me.lblAdmin_attention_smartgrid_slide_description.Location = New System.Drawing.Point(12, 138)
        Me.lblAdmin_attention_smartgrid_slide_description.Name = "lblAdmin_attention_smartgrid_slide_description"
        Me.lblAdmin_attention_smartgrid_slide_description.Size = New System.Drawing.Size(160, 20)
        Me.lblAdmin_attention_smartgrid_slide_description.TabIndex = 79
        Me.lblAdmin_attention_smartgrid_slide_description.Text = "Slide description"
        '
        'lblAdmin_attention_smartgrid_query_link
        '
        Me.lblAdmin_attention_smartgrid_query_link.Location = New System.Drawing.Point(12, 171)
        Me.lblAdmin_attention_smartgrid_query_link.Name = "lblAdmin_attention_smartgrid_query_link"
        Me.lblAdmin_attention_smartgrid_query_link.Size = New System.Drawing.Size(160, 20)
        Me.lblAdmin_attention_smartgrid_query_link.TabIndex = 81
        Me.lblAdmin_attention_smartgrid_query_link.Text = "SQL querylink"
        '
        'txtAdmin_attention_smartgrid_slide_heading
        '
        Me.txtAdmin_attention_smartgrid_slide_heading.Location = New System.Drawing.Point(178, 203)
        Me.txtAdmin_attention_smartgrid_slide_heading.Name = "txtAdmin_attention_smartgrid_slide_heading"
        Me.txtAdmin_attention_smartgrid_slide_heading.Size = New System.Drawing.Size(148, 20)
        Me.txtAdmin_attention_smartgrid_slide_heading.TabIndex = 84
        '
        'lblAdmin_attention_smartgrid_slide_heading
        '
        Me.lblAdmin_attention_smartgrid_slide_heading.Location = New System.Drawing.Point(12, 203)
        Me.lblAdmin_attention_smartgrid_slide_heading.Name = "lblAdmin_attention_smartgrid_slide_heading"
        Me.lblAdmin_attention_smartgrid_slide_heading.Size = New System.Drawing.Size(160, 20)
        Me.lblAdmin_attention_smartgrid_slide_heading.TabIndex = 83
        Me.lblAdmin_attention_smartgrid_slide_heading.Text = "Slideheading text"
        '
        'lblAdmin_attention_smartgrid_slide_heading_font
        '
        Me.lblAdmin_attention_smartgrid_slide_heading_font.Location = New System.Drawing.Point(12, 233)
        Me.lblAdmin_attention_smartgrid_slide_heading_font.Name = "lblAdmin_attention_smartgrid_slide_heading_font"
        Me.lblAdmin_attention_smartgrid_slide_heading_font.Size = New System.Drawing.Size(160, 20)
        Me.lblAdmin_attention_smartgrid_slide_heading_font.TabIndex = 85
        Me.lblAdmin_attention_smartgrid_slide_heading_font.Text = "Slideheading font"
        '
        'txtAdmin_attention_smartgrid_slide_heading_fontsize
        '
        Me.txtAdmin_attention_smartgrid_slide_heading_fontsize.Location = New System.Drawing.Point(178, 263)
        Me.txtAdmin_attention_smartgrid_slide_heading_fontsize.Name = "txtAdmin_attention_smartgrid_slide_heading_fontsize"
        Me.txtAdmin_attention_smartgrid_slide_heading_fontsize.Size = New System.Drawing.Size(148, 20)
        Me.txtAdmin_attention_smartgrid_slide_heading_fontsize.TabIndex = 88
        '
        'lblAdmin_attention_smartgrid_slide_heading_fontsize
        '
        Me.lblAdmin_attention_smartgrid_slide_heading_fontsize.Location = New System.Drawing.Point(12, 263)
        Me.lblAdmin_attention_smartgrid_slide_heading_fontsize.Name = "lblAdmin_attention_smartgrid_slide_heading_fontsize"
        Me.lblAdmin_attention_smartgrid_slide_heading_fontsize.Size = New System.Drawing.Size(160, 20)
        Me.lblAdmin_attention_smartgrid_slide_heading_fontsize.TabIndex = 87
        Me.lblAdmin_attention_smartgrid_slide_heading_fontsize.Text = "Slideheading fontsize"
        '
        'lblAdmin_attention_smartgrid_slide_grid_font
        '
        Me.lblAdmin_attention_smartgrid_slide_grid_font.Location = New System.Drawing.Point(12, 294)
        Me.lblAdmin_attention_smartgrid_slide_grid_font.Name = "lblAdmin_attention_smartgrid_slide_grid_font"
        Me.lblAdmin_attention_smartgrid_slide_grid_font.Size = New System.Drawing.Size(160, 20)
        Me.lblAdmin_attention_smartgrid_slide_grid_font.TabIndex = 89
        Me.lblAdmin_attention_smartgrid_slide_grid_font.Text = "Gridfont"
        '
        'txtAdmin_attention_smartgrid_slide_grid_fontsize
        '
        Me.txtAdmin_attention_smartgrid_slide_grid_fontsize.Location = New System.Drawing.Point(178, 326)
        Me.txtAdmin_attention_smartgrid_slide_grid_fontsize.Name = "txtAdmin_attention_smartgrid_slide_grid_fontsize"
        Me.txtAdmin_attention_smartgrid_slide_grid_fontsize.Size = New System.Drawing.Size(148, 20)
        Me.txtAdmin_attention_smartgrid_slide_grid_fontsize.TabIndex = 92
        '
        'lblAdmin_attention_smartgrid_slide_grid_fontsize
        '
        Me.lblAdmin_attention_smartgrid_slide_grid_fontsize.Location = New System.Drawing.Point(12, 326)
        Me.lblAdmin_attention_smartgrid_slide_grid_fontsize.Name = "lblAdmin_attention_smartgrid_slide_grid_fontsize"
        Me.lblAdmin_attention_smartgrid_slide_grid_fontsize.Size = New System.Drawing.Size(160, 20)
        Me.lblAdmin_attention_smartgrid_slide_grid_fontsize.TabIndex = 91
        Me.lblAdmin_attention_smartgrid_slide_grid_fontsize.Text = "Grid fontsize"
        '
        'txtAdmin_attention_smartgrid_backdrop
        '
        Me.txtAdmin_attention_smartgrid_backdrop.Enabled = False
        Me.txtAdmin_attention_smartgrid_backdrop.Location = New System.Drawing.Point(507, 108)
        Me.txtAdmin_attention_smartgrid_backdrop.Name = "txtAdmin_attention_smartgrid_backdrop"
        Me.txtAdmin_attention_smartgrid_backdrop.Size = New System.Drawing.Size(90, 20)
        Me.txtAdmin_attention_smartgrid_backdrop.TabIndex = 94
        '
        'lblAdmin_attention_smartgrid_backdrop
        '
        Me.lblAdmin_attention_smartgrid_backdrop.Location = New System.Drawing.Point(341, 108)
        Me.lblAdmin_attention_smartgrid_backdrop.Name = "lblAdmin_attention_smartgrid_backdrop"
        Me.lblAdmin_attention_smartgrid_backdrop.Size = New System.Drawing.Size(160, 20)
        Me.lblAdmin_attention_smartgrid_backdrop.TabIndex = 93
        Me.lblAdmin_attention_smartgrid_backdrop.Text = "Backdrop"
        '
        'txtAdmin_attention_smartgrid_padding
        '
        Me.txtAdmin_attention_smartgrid_padding.Location = New System.Drawing.Point(507, 138)
        Me.txtAdmin_attention_smartgrid_padding.Name = "txtAdmin_attention_smartgrid_padding"
        Me.txtAdmin_attention_smartgrid_padding.Size = New System.Drawing.Size(132, 20)
        Me.txtAdmin_attention_smartgrid_padding.TabIndex = 96
        '
        'lblAdmin_attention_smartgrid_padding
        '
        Me.lblAdmin_attention_smartgrid_padding.Location = New System.Drawing.Point(341, 138)
        Me.lblAdmin_attention_smartgrid_padding.Name = "lblAdmin_attention_smartgrid_padding"
        Me.lblAdmin_attention_smartgrid_padding.Size = New System.Drawing.Size(160, 20)
        Me.lblAdmin_attention_smartgrid_padding.TabIndex = 95
        Me.lblAdmin_attention_smartgrid_padding.Text = "Padding (Top and Bottom)"
        '
        'gpbAttention_symbols_head
        '
        Me.gpbAttention_symbols_head.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbAttention_symbols_head.BackColor = System.Drawing.Color.Transparent
        Me.gpbAttention_symbols_head.Controls.Add(Me.picAttention_symbols)
        Me.gpbAttention_symbols_head.Controls.Add(Me.lblAttention_smartgrid_header)
        Me.gpbAttention_symbols_head.Location = New System.Drawing.Point(15, 39)
        Me.gpbAttention_symbols_head.Name = "gpbAttention_symbols_head"
        Me.gpbAttention_symbols_head.Size = New System.Drawing.Size(944, 48)
        Me.gpbAttention_symbols_head.TabIndex = 137
        Me.gpbAttention_symbols_head.TabStop = False
        '
        'picAttention_symbols
        '
        Me.picAttention_symbols.Image = My.Resources.Resources.Document
        Me.picAttention_symbols.Location = New System.Drawing.Point(6, 8)
        Me.picAttention_symbols.Name = "picAttention_symbols"
        Me.picAttention_symbols.Size = New System.Drawing.Size(31, 34)
        Me.picAttention_symbols.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picAttention_symbols.TabIndex = 1
        Me.picAttention_symbols.TabStop = False
        '
        'lblAttention_smartgrid_header
        '
        Me.lblAttention_smartgrid_header.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblAttention_smartgrid_header.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAttention_smartgrid_header.Location = New System.Drawing.Point(54, 16)
        Me.lblAttention_smartgrid_header.Name = "lblAttention_smartgrid_header"
        Me.lblAttention_smartgrid_header.Size = New System.Drawing.Size(884, 20)
        Me.lblAttention_smartgrid_header.TabIndex = 0
        Me.lblAttention_smartgrid_header.Text = "Define smartgrid slide"
        '
        'btnAdmin_attention_smartgrid_backdrop
        '
        Me.btnAdmin_attention_smartgrid_backdrop.Image = My.Resources.Resources.symbol_questionmark
        Me.btnAdmin_attention_smartgrid_backdrop.Location = New System.Drawing.Point(606, 103)
        Me.btnAdmin_attention_smartgrid_backdrop.Name = "btnAdmin_attention_smartgrid_backdrop"
        Me.btnAdmin_attention_smartgrid_backdrop.Size = New System.Drawing.Size(33, 29)
        Me.btnAdmin_attention_smartgrid_backdrop.TabIndex = 99
        Me.btnAdmin_attention_smartgrid_backdrop.UseVisualStyleBackColor = True
        '
        'picLogga
        '
        Me.picLogga.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.picLogga.Image = CType(resources.GetObject("picLogga.Image"), System.Drawing.Image)
        Me.picLogga.Location = New System.Drawing.Point(817, -15)
        Me.picLogga.Name = "picLogga"
        Me.picLogga.Size = New System.Drawing.Size(160, 48)
        Me.picLogga.TabIndex = 11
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
        Me.picBackground.Size = New System.Drawing.Size(973, 33)
        Me.picBackground.TabIndex = 12
        Me.picBackground.TabStop = False
        '
        'cbxAdmin_attention_smartgrid_slide_heading_font
        '
        Me.cbxAdmin_attention_smartgrid_slide_heading_font.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxAdmin_attention_smartgrid_slide_heading_font.FormattingEnabled = True
        Me.cbxAdmin_attention_smartgrid_slide_heading_font.Location = New System.Drawing.Point(178, 230)
        Me.cbxAdmin_attention_smartgrid_slide_heading_font.Name = "cbxAdmin_attention_smartgrid_slide_heading_font"
        Me.cbxAdmin_attention_smartgrid_slide_heading_font.Size = New System.Drawing.Size(148, 21)
        Me.cbxAdmin_attention_smartgrid_slide_heading_font.TabIndex = 139
        '
        'cbxAdmin_attention_smartgrid_slide_grid_font
        '
        Me.cbxAdmin_attention_smartgrid_slide_grid_font.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxAdmin_attention_smartgrid_slide_grid_font.FormattingEnabled = True
        Me.cbxAdmin_attention_smartgrid_slide_grid_font.Location = New System.Drawing.Point(178, 291)
        Me.cbxAdmin_attention_smartgrid_slide_grid_font.Name = "cbxAdmin_attention_smartgrid_slide_grid_font"
        Me.cbxAdmin_attention_smartgrid_slide_grid_font.Size = New System.Drawing.Size(148, 21)
        Me.cbxAdmin_attention_smartgrid_slide_grid_font.TabIndex = 140
        '
        'cbxAdmin_attention_smartgrid_query_link
        '
        Me.cbxAdmin_attention_smartgrid_query_link.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxAdmin_attention_smartgrid_query_link.FormattingEnabled = True
        Me.cbxAdmin_attention_smartgrid_query_link.Location = New System.Drawing.Point(178, 168)
        Me.cbxAdmin_attention_smartgrid_query_link.Name = "cbxAdmin_attention_smartgrid_query_link"
        Me.cbxAdmin_attention_smartgrid_query_link.Size = New System.Drawing.Size(148, 21)
        Me.cbxAdmin_attention_smartgrid_query_link.TabIndex = 141
        '
        'txtAdmin_attention_smartgrid_record_no
        '
        Me.txtAdmin_attention_smartgrid_record_no.Location = New System.Drawing.Point(175, 627)
        Me.txtAdmin_attention_smartgrid_record_no.Name = "txtAdmin_attention_smartgrid_record_no"
        Me.txtAdmin_attention_smartgrid_record_no.Size = New System.Drawing.Size(197, 20)
        Me.txtAdmin_attention_smartgrid_record_no.TabIndex = 143
        Me.txtAdmin_attention_smartgrid_record_no.Visible = False
        '
        'lblAdmin_attention_smartgrid_record_no
        '
        Me.lblAdmin_attention_smartgrid_record_no.Location = New System.Drawing.Point(9, 627)
        Me.lblAdmin_attention_smartgrid_record_no.Name = "lblAdmin_attention_smartgrid_record_no"
        Me.lblAdmin_attention_smartgrid_record_no.Size = New System.Drawing.Size(160, 20)
        Me.lblAdmin_attention_smartgrid_record_no.TabIndex = 142
        Me.lblAdmin_attention_smartgrid_record_no.Text = "Record_no(invisible)"
        Me.lblAdmin_attention_smartgrid_record_no.Visible = False
        '
        'cbxAdmin_attention_smartgrid_color1
        '
        Me.cbxAdmin_attention_smartgrid_color1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxAdmin_attention_smartgrid_color1.FormattingEnabled = True
        Me.cbxAdmin_attention_smartgrid_color1.Location = New System.Drawing.Point(507, 165)
        Me.cbxAdmin_attention_smartgrid_color1.Name = "cbxAdmin_attention_smartgrid_color1"
        Me.cbxAdmin_attention_smartgrid_color1.Size = New System.Drawing.Size(132, 21)
        Me.cbxAdmin_attention_smartgrid_color1.TabIndex = 145
        '
        'lblAdmin_attention_smartgrid_color1
        '
        Me.lblAdmin_attention_smartgrid_color1.Location = New System.Drawing.Point(341, 168)
        Me.lblAdmin_attention_smartgrid_color1.Name = "lblAdmin_attention_smartgrid_color1"
        Me.lblAdmin_attention_smartgrid_color1.Size = New System.Drawing.Size(160, 20)
        Me.lblAdmin_attention_smartgrid_color1.TabIndex = 144
        Me.lblAdmin_attention_smartgrid_color1.Text = "Rowcolor 1"
        '
        'cbxAdmin_attention_smartgrid_color2
        '
        Me.cbxAdmin_attention_smartgrid_color2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxAdmin_attention_smartgrid_color2.FormattingEnabled = True
        Me.cbxAdmin_attention_smartgrid_color2.Location = New System.Drawing.Point(507, 200)
        Me.cbxAdmin_attention_smartgrid_color2.Name = "cbxAdmin_attention_smartgrid_color2"
        Me.cbxAdmin_attention_smartgrid_color2.Size = New System.Drawing.Size(132, 21)
        Me.cbxAdmin_attention_smartgrid_color2.TabIndex = 147
        '
        'lblAdmin_attention_smartgrid_color2
        '
        Me.lblAdmin_attention_smartgrid_color2.Location = New System.Drawing.Point(341, 203)
        Me.lblAdmin_attention_smartgrid_color2.Name = "lblAdmin_attention_smartgrid_color2"
        Me.lblAdmin_attention_smartgrid_color2.Size = New System.Drawing.Size(160, 20)
        Me.lblAdmin_attention_smartgrid_color2.TabIndex = 146
        Me.lblAdmin_attention_smartgrid_color2.Text = "Rowcolor 2"
        '
        'txtAdmin_attention_smartgrid_headersize_percent
        '
        Me.txtAdmin_attention_smartgrid_headersize_percent.Location = New System.Drawing.Point(507, 230)
        Me.txtAdmin_attention_smartgrid_headersize_percent.Name = "txtAdmin_attention_smartgrid_headersize_percent"
        Me.txtAdmin_attention_smartgrid_headersize_percent.Size = New System.Drawing.Size(132, 20)
        Me.txtAdmin_attention_smartgrid_headersize_percent.TabIndex = 149
        '
        'lblAdmin_attention_smartgrid_headersize_percent
        '
        Me.lblAdmin_attention_smartgrid_headersize_percent.Location = New System.Drawing.Point(341, 230)
        Me.lblAdmin_attention_smartgrid_headersize_percent.Name = "lblAdmin_attention_smartgrid_headersize_percent"
        Me.lblAdmin_attention_smartgrid_headersize_percent.Size = New System.Drawing.Size(160, 20)
        Me.lblAdmin_attention_smartgrid_headersize_percent.TabIndex = 148
        Me.lblAdmin_attention_smartgrid_headersize_percent.Text = "Headersize, percent"
        '
        'lblAdmin_attention_smartgrid_textcolor_heading
        '
        Me.lblAdmin_attention_smartgrid_textcolor_heading.Location = New System.Drawing.Point(341, 263)
        Me.lblAdmin_attention_smartgrid_textcolor_heading.Name = "lblAdmin_attention_smartgrid_textcolor_heading"
        Me.lblAdmin_attention_smartgrid_textcolor_heading.Size = New System.Drawing.Size(160, 20)
        Me.lblAdmin_attention_smartgrid_textcolor_heading.TabIndex = 150
        Me.lblAdmin_attention_smartgrid_textcolor_heading.Text = "Textcolor heading"
        '
        'lblAdmin_attention_smartgrid_textcolor_grid
        '
        Me.lblAdmin_attention_smartgrid_textcolor_grid.Location = New System.Drawing.Point(341, 292)
        Me.lblAdmin_attention_smartgrid_textcolor_grid.Name = "lblAdmin_attention_smartgrid_textcolor_grid"
        Me.lblAdmin_attention_smartgrid_textcolor_grid.Size = New System.Drawing.Size(160, 20)
        Me.lblAdmin_attention_smartgrid_textcolor_grid.TabIndex = 152
        Me.lblAdmin_attention_smartgrid_textcolor_grid.Text = "Textcolor grid"
        '
        'cbxAdmin_attention_smartgrid_textcolor_heading
        '
        Me.cbxAdmin_attention_smartgrid_textcolor_heading.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxAdmin_attention_smartgrid_textcolor_heading.FormattingEnabled = True
        Me.cbxAdmin_attention_smartgrid_textcolor_heading.Location = New System.Drawing.Point(507, 263)
        Me.cbxAdmin_attention_smartgrid_textcolor_heading.Name = "cbxAdmin_attention_smartgrid_textcolor_heading"
        Me.cbxAdmin_attention_smartgrid_textcolor_heading.Size = New System.Drawing.Size(132, 21)
        Me.cbxAdmin_attention_smartgrid_textcolor_heading.TabIndex = 153
        '
        'cbxAdmin_attention_smartgrid_textcolor_grid
        '
        Me.cbxAdmin_attention_smartgrid_textcolor_grid.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxAdmin_attention_smartgrid_textcolor_grid.FormattingEnabled = True
        Me.cbxAdmin_attention_smartgrid_textcolor_grid.Location = New System.Drawing.Point(507, 294)
        Me.cbxAdmin_attention_smartgrid_textcolor_grid.Name = "cbxAdmin_attention_smartgrid_textcolor_grid"
        Me.cbxAdmin_attention_smartgrid_textcolor_grid.Size = New System.Drawing.Size(132, 21)
        Me.cbxAdmin_attention_smartgrid_textcolor_grid.TabIndex = 154
        '
        'cbxAdmin_attention_smartgrid_grid_header_backgroundcolor
        '
        Me.cbxAdmin_attention_smartgrid_grid_header_backgroundcolor.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxAdmin_attention_smartgrid_grid_header_backgroundcolor.FormattingEnabled = True
        Me.cbxAdmin_attention_smartgrid_grid_header_backgroundcolor.Location = New System.Drawing.Point(507, 323)
        Me.cbxAdmin_attention_smartgrid_grid_header_backgroundcolor.Name = "cbxAdmin_attention_smartgrid_grid_header_backgroundcolor"
        Me.cbxAdmin_attention_smartgrid_grid_header_backgroundcolor.Size = New System.Drawing.Size(133, 21)
        Me.cbxAdmin_attention_smartgrid_grid_header_backgroundcolor.TabIndex = 160
        '
        'lblAdmin_attention_smartgrid_grid_header_backgroundcolor
        '
        Me.lblAdmin_attention_smartgrid_grid_header_backgroundcolor.Location = New System.Drawing.Point(341, 326)
        Me.lblAdmin_attention_smartgrid_grid_header_backgroundcolor.Name = "lblAdmin_attention_smartgrid_grid_header_backgroundcolor"
        Me.lblAdmin_attention_smartgrid_grid_header_backgroundcolor.Size = New System.Drawing.Size(171, 20)
        Me.lblAdmin_attention_smartgrid_grid_header_backgroundcolor.TabIndex = 159
        Me.lblAdmin_attention_smartgrid_grid_header_backgroundcolor.Text = "Grid header textcolor"
        '
        'frmAdmin_attention_fensavo_smartgrid
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(971, 649)
        Me.Controls.Add(Me.cbxAdmin_attention_smartgrid_grid_header_backgroundcolor)
        Me.Controls.Add(Me.lblAdmin_attention_smartgrid_grid_header_backgroundcolor)
        Me.Controls.Add(Me.cbxAdmin_attention_smartgrid_textcolor_grid)
        Me.Controls.Add(Me.cbxAdmin_attention_smartgrid_textcolor_heading)
        Me.Controls.Add(Me.lblAdmin_attention_smartgrid_textcolor_grid)
        Me.Controls.Add(Me.lblAdmin_attention_smartgrid_textcolor_heading)
        Me.Controls.Add(Me.txtAdmin_attention_smartgrid_headersize_percent)
        Me.Controls.Add(Me.lblAdmin_attention_smartgrid_headersize_percent)
        Me.Controls.Add(Me.cbxAdmin_attention_smartgrid_color2)
        Me.Controls.Add(Me.lblAdmin_attention_smartgrid_color2)
        Me.Controls.Add(Me.cbxAdmin_attention_smartgrid_color1)
        Me.Controls.Add(Me.lblAdmin_attention_smartgrid_color1)
        Me.Controls.Add(Me.txtAdmin_attention_smartgrid_record_no)
        Me.Controls.Add(Me.lblAdmin_attention_smartgrid_record_no)
        Me.Controls.Add(Me.cbxAdmin_attention_smartgrid_query_link)
        Me.Controls.Add(Me.cbxAdmin_attention_smartgrid_slide_grid_font)
        Me.Controls.Add(Me.cbxAdmin_attention_smartgrid_slide_heading_font)
        Me.Controls.Add(Me.gpbAttention_symbols_head)
        Me.Controls.Add(Me.btnAdmin_attention_smartgrid_backdrop)
        Me.Controls.Add(Me.txtAdmin_attention_smartgrid_padding)
        Me.Controls.Add(Me.lblAdmin_attention_smartgrid_padding)
        Me.Controls.Add(Me.txtAdmin_attention_smartgrid_backdrop)
        Me.Controls.Add(Me.lblAdmin_attention_smartgrid_backdrop)
        Me.Controls.Add(Me.txtAdmin_attention_smartgrid_slide_grid_fontsize)
        Me.Controls.Add(Me.lblAdmin_attention_smartgrid_slide_grid_fontsize)
        Me.Controls.Add(Me.lblAdmin_attention_smartgrid_slide_grid_font)
        Me.Controls.Add(Me.txtAdmin_attention_smartgrid_slide_heading_fontsize)
        Me.Controls.Add(Me.lblAdmin_attention_smartgrid_slide_heading_fontsize)
        Me.Controls.Add(Me.lblAdmin_attention_smartgrid_slide_heading_font)
        Me.Controls.Add(Me.txtAdmin_attention_smartgrid_slide_heading)
        Me.Controls.Add(Me.lblAdmin_attention_smartgrid_slide_heading)
        Me.Controls.Add(Me.lblAdmin_attention_smartgrid_query_link)
        Me.Controls.Add(Me.txtAdmin_attention_smartgrid_slide_description)
        Me.Controls.Add(Me.lblAdmin_attention_smartgrid_slide_description)
        Me.Controls.Add(Me.dgvAdmin_attention_smartgrid)
        Me.Controls.Add(Me.btnAdmin_attention_smartgrid_cancel)
        Me.Controls.Add(Me.btnAdmin_attention_smartgrid_save)
        Me.Controls.Add(Me.btnAdmin_attention_smartgrid_delete)
        Me.Controls.Add(Me.btnAdmin_attention_smartgrid_edit)
        Me.Controls.Add(Me.btnAdmin_attention_smartgrid_update)
        Me.Controls.Add(Me.txtAdmin_attention_smartgrid_slide_id)
        Me.Controls.Add(Me.lblAdmin_attention_smartgrid_slide_id)
        Me.Controls.Add(Me.picLogga)
        Me.Controls.Add(Me.picBackground)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmAdmin_attention_fensavo_smartgrid"
        Me.Text = "frmAdmin_attention_fensavo_smartgrid"
        CType(Me.dgvAdmin_attention_smartgrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbAttention_symbols_head.ResumeLayout(False)
        CType(Me.picAttention_symbols, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picLogga, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picBackground, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents picLogga As System.Windows.Forms.PictureBox
    Friend WithEvents picBackground As System.Windows.Forms.PictureBox
    Friend WithEvents lblAdmin_attention_smartgrid_slide_id As System.Windows.Forms.Label
    Friend WithEvents txtAdmin_attention_smartgrid_slide_id As System.Windows.Forms.TextBox
    Friend WithEvents btnAdmin_attention_smartgrid_cancel As System.Windows.Forms.Button
    Friend WithEvents btnAdmin_attention_smartgrid_save As System.Windows.Forms.Button
    Friend WithEvents btnAdmin_attention_smartgrid_delete As System.Windows.Forms.Button
    Friend WithEvents btnAdmin_attention_smartgrid_edit As System.Windows.Forms.Button
    Friend WithEvents btnAdmin_attention_smartgrid_update As System.Windows.Forms.Button
    Friend WithEvents dgvAdmin_attention_smartgrid As System.Windows.Forms.DataGridView
    Friend WithEvents txtAdmin_attention_smartgrid_slide_description As System.Windows.Forms.TextBox
    Friend WithEvents lblAdmin_attention_smartgrid_slide_description As System.Windows.Forms.Label
    Friend WithEvents lblAdmin_attention_smartgrid_query_link As System.Windows.Forms.Label
    Friend WithEvents txtAdmin_attention_smartgrid_slide_heading As System.Windows.Forms.TextBox
    Friend WithEvents lblAdmin_attention_smartgrid_slide_heading As System.Windows.Forms.Label
    Friend WithEvents lblAdmin_attention_smartgrid_slide_heading_font As System.Windows.Forms.Label
    Friend WithEvents txtAdmin_attention_smartgrid_slide_heading_fontsize As System.Windows.Forms.TextBox
    Friend WithEvents lblAdmin_attention_smartgrid_slide_heading_fontsize As System.Windows.Forms.Label
    Friend WithEvents lblAdmin_attention_smartgrid_slide_grid_font As System.Windows.Forms.Label
    Friend WithEvents txtAdmin_attention_smartgrid_slide_grid_fontsize As System.Windows.Forms.TextBox
    Friend WithEvents lblAdmin_attention_smartgrid_slide_grid_fontsize As System.Windows.Forms.Label
    Friend WithEvents txtAdmin_attention_smartgrid_backdrop As System.Windows.Forms.TextBox
    Friend WithEvents lblAdmin_attention_smartgrid_backdrop As System.Windows.Forms.Label
    Friend WithEvents txtAdmin_attention_smartgrid_padding As System.Windows.Forms.TextBox
    Friend WithEvents lblAdmin_attention_smartgrid_padding As System.Windows.Forms.Label
    Friend WithEvents btnAdmin_attention_smartgrid_backdrop As System.Windows.Forms.Button
    Friend WithEvents gpbAttention_symbols_head As System.Windows.Forms.GroupBox
    Friend WithEvents picAttention_symbols As System.Windows.Forms.PictureBox
    Friend WithEvents lblAttention_smartgrid_header As System.Windows.Forms.Label
    Friend WithEvents cbxAdmin_attention_smartgrid_slide_heading_font As System.Windows.Forms.ComboBox
    Friend WithEvents cbxAdmin_attention_smartgrid_slide_grid_font As System.Windows.Forms.ComboBox
    Friend WithEvents cbxAdmin_attention_smartgrid_query_link As System.Windows.Forms.ComboBox
    Friend WithEvents txtAdmin_attention_smartgrid_record_no As System.Windows.Forms.TextBox
    Friend WithEvents lblAdmin_attention_smartgrid_record_no As System.Windows.Forms.Label
    Friend WithEvents cbxAdmin_attention_smartgrid_color1 As System.Windows.Forms.ComboBox
    Friend WithEvents lblAdmin_attention_smartgrid_color1 As System.Windows.Forms.Label
    Friend WithEvents cbxAdmin_attention_smartgrid_color2 As System.Windows.Forms.ComboBox
    Friend WithEvents lblAdmin_attention_smartgrid_color2 As System.Windows.Forms.Label
    Friend WithEvents txtAdmin_attention_smartgrid_headersize_percent As System.Windows.Forms.TextBox
    Friend WithEvents lblAdmin_attention_smartgrid_headersize_percent As System.Windows.Forms.Label
    Friend WithEvents lblAdmin_attention_smartgrid_textcolor_heading As System.Windows.Forms.Label
    Friend WithEvents lblAdmin_attention_smartgrid_textcolor_grid As System.Windows.Forms.Label
    Friend WithEvents cbxAdmin_attention_smartgrid_textcolor_heading As System.Windows.Forms.ComboBox
    Friend WithEvents cbxAdmin_attention_smartgrid_textcolor_grid As System.Windows.Forms.ComboBox
    Friend WithEvents cbxAdmin_attention_smartgrid_grid_header_backgroundcolor As System.Windows.Forms.ComboBox
    Friend WithEvents lblAdmin_attention_smartgrid_grid_header_backgroundcolor As System.Windows.Forms.Label
End Class
