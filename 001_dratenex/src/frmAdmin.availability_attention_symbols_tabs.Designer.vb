Partial Class frmAdmin
    Inherits DevExpress.XtraEditors.XtraForm

    'HUOM: seuraava proseduuri vaaditaan Windows Formien suunnittelijalle
    'Sitä voidaan muuttaa käyttäen Windows Formien suunnittelijaa.  
    'Älä muokkaa sitä editorin avulla.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart19()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAdmin))
        Me.dgvSecurity_site_web.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvSecurity_site_web.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.dgvSecurity_site_web.Location = New System.Drawing.Point(2, 105)
        Me.dgvSecurity_site_web.MultiSelect = false
        Me.dgvSecurity_site_web.Name = "dgvSecurity_site_web"
        Me.dgvSecurity_site_web.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvSecurity_site_web.Size = New System.Drawing.Size(996, 460)
        Me.dgvSecurity_site_web.TabIndex = 77
        Me.dgvSecurity_site_web.TabStop = False
        '
        'gpbSecurity_site_web_head
        '
        Me.gpbSecurity_site_web_head.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.gpbSecurity_site_web_head.BackColor = System.Drawing.Color.Transparent
        Me.gpbSecurity_site_web_head.Controls.Add(Me.picSecurity_site_web)
        Me.gpbSecurity_site_web_head.Controls.Add(Me.lblSecurity_site_web)
        Me.gpbSecurity_site_web_head.Location = New System.Drawing.Point(2, 1)
        Me.gpbSecurity_site_web_head.Name = "gpbSecurity_site_web_head"
        Me.gpbSecurity_site_web_head.Size = New System.Drawing.Size(994, 35)
        Me.gpbSecurity_site_web_head.TabIndex = 81
        Me.gpbSecurity_site_web_head.TabStop = False
        '
        'picSecurity_site_web
        '
        Me.picSecurity_site_web.Image = CType(resources.GetObject("picSecurity_site_web.Image"),System.Drawing.Image)
        Me.picSecurity_site_web.Location = New System.Drawing.Point(8, 8)
        Me.picSecurity_site_web.Name = "picSecurity_site_web"
        Me.picSecurity_site_web.Size = New System.Drawing.Size(24, 25)
        Me.picSecurity_site_web.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSecurity_site_web.TabIndex = 1
        Me.picSecurity_site_web.TabStop = False
        '
        'lblSecurity_site_web
        '
        Me.lblSecurity_site_web.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblSecurity_site_web.Location = New System.Drawing.Point(34, 10)
        Me.lblSecurity_site_web.Name = "lblSecurity_site_web"
        Me.lblSecurity_site_web.Size = New System.Drawing.Size(933, 20)
        Me.lblSecurity_site_web.TabIndex = 0
        Me.lblSecurity_site_web.Text = "Security per site - web"
        '
        'tabpAvalability_levels
        '
        Me.tabpAvalability_levels.Controls.Add(Me.btnAvailability_level_update)
        Me.tabpAvalability_levels.Controls.Add(Me.btnAvailability_level_edit)
        Me.tabpAvalability_levels.Controls.Add(Me.btnAvailability_level_cancel)
        Me.tabpAvalability_levels.Controls.Add(Me.gpbAvailability_level)
        Me.tabpAvalability_levels.Controls.Add(Me.gpbAvailability_level_head)
        Me.tabpAvalability_levels.Location = New System.Drawing.Point(4, 22)
        Me.tabpAvalability_levels.Name = "tabpAvalability_levels"
        Me.tabpAvalability_levels.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpAvalability_levels.Size = New System.Drawing.Size(999, 637)
        Me.tabpAvalability_levels.TabIndex = 71
        Me.tabpAvalability_levels.Text = "Availability levels"
        Me.tabpAvalability_levels.UseVisualStyleBackColor = true
        '
        'btnAvailability_level_update
        '
        Me.btnAvailability_level_update.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.btnAvailability_level_update.Location = New System.Drawing.Point(715, 611)
        Me.btnAvailability_level_update.Name = "btnAvailability_level_update"
        Me.btnAvailability_level_update.Size = New System.Drawing.Size(90, 25)
        Me.btnAvailability_level_update.TabIndex = 137
        Me.btnAvailability_level_update.Text = "Update"
        Me.btnAvailability_level_update.UseVisualStyleBackColor = true
        '
        'btnAvailability_level_edit
        '
        Me.btnAvailability_level_edit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.btnAvailability_level_edit.Location = New System.Drawing.Point(811, 611)
        Me.btnAvailability_level_edit.Name = "btnAvailability_level_edit"
        Me.btnAvailability_level_edit.Size = New System.Drawing.Size(90, 25)
        Me.btnAvailability_level_edit.TabIndex = 138
        Me.btnAvailability_level_edit.Text = "Edit"
        Me.btnAvailability_level_edit.UseVisualStyleBackColor = true
        '
        'btnAvailability_level_cancel
        '
        Me.btnAvailability_level_cancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.btnAvailability_level_cancel.Location = New System.Drawing.Point(907, 611)
        Me.btnAvailability_level_cancel.Name = "btnAvailability_level_cancel"
        Me.btnAvailability_level_cancel.Size = New System.Drawing.Size(90, 25)
        Me.btnAvailability_level_cancel.TabIndex = 141
        Me.btnAvailability_level_cancel.Text = "Cancel"
        Me.btnAvailability_level_cancel.UseVisualStyleBackColor = true
        '
        'gpbAvailability_level
        '
        Me.gpbAvailability_level.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right,System.Windows.Forms.AnchorStyles)
        Me.gpbAvailability_level.Controls.Add(Me.cmbAvailability_level_code)
        Me.gpbAvailability_level.Controls.Add(Me.lblAvailability_level_code)
        Me.gpbAvailability_level.Controls.Add(Me.txtAvailability_level_description)
        Me.gpbAvailability_level.Controls.Add(Me.lblAvailability_level_description)
        Me.gpbAvailability_level.Controls.Add(Me.dgvAvailability_level)
        Me.gpbAvailability_level.Location = New System.Drawing.Point(2, 36)
        Me.gpbAvailability_level.Name = "gpbAvailability_level"
        Me.gpbAvailability_level.Size = New System.Drawing.Size(997, 571)
        Me.gpbAvailability_level.TabIndex = 136
        Me.gpbAvailability_level.TabStop = False
        '
        'cmbAvailability_level_code
        '
        Me.cmbAvailability_level_code.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbAvailability_level_code.FormattingEnabled = true
        Me.cmbAvailability_level_code.Location = New System.Drawing.Point(245, 15)
        Me.cmbAvailability_level_code.Name = "cmbAvailability_level_code"
        Me.cmbAvailability_level_code.Size = New System.Drawing.Size(230, 21)
        Me.cmbAvailability_level_code.TabIndex = 126
        '
        'lblAvailability_level_code
        '
        Me.lblAvailability_level_code.Font = New System.Drawing.Font("Microsoft Sans Serif", 10!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblAvailability_level_code.Location = New System.Drawing.Point(6, 16)
        Me.lblAvailability_level_code.Name = "lblAvailability_level_code"
        Me.lblAvailability_level_code.Size = New System.Drawing.Size(210, 23)
        Me.lblAvailability_level_code.TabIndex = 124
        Me.lblAvailability_level_code.Text = "Availability level ID *"
        '
        'txtAvailability_level_description
        '
        Me.txtAvailability_level_description.Location = New System.Drawing.Point(245, 42)
        Me.txtAvailability_level_description.MaxLength = 50
        Me.txtAvailability_level_description.Name = "txtAvailability_level_description"
        Me.txtAvailability_level_description.Size = New System.Drawing.Size(230, 21)
        Me.txtAvailability_level_description.TabIndex = 2
        '
        'lblAvailability_level_description
        '
        Me.lblAvailability_level_description.Font = New System.Drawing.Font("Microsoft Sans Serif", 10!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblAvailability_level_description.Location = New System.Drawing.Point(6, 43)
        Me.lblAvailability_level_description.Name = "lblAvailability_level_description"
        Me.lblAvailability_level_description.Size = New System.Drawing.Size(209, 19)
        Me.lblAvailability_level_description.TabIndex = 125
        Me.lblAvailability_level_description.Text = "Description *"
        '
        'dgvAvailability_level
        '
        Me.dgvAvailability_level.AllowUserToAddRows = false
        Me.dgvAvailability_level.AllowUserToDeleteRows = false
        Me.dgvAvailability_level.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.dgvAvailability_level.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvAvailability_level.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.dgvAvailability_level.Location = New System.Drawing.Point(2, 68)
        Me.dgvAvailability_level.MultiSelect = false
        Me.dgvAvailability_level.Name = "dgvAvailability_level"
        Me.dgvAvailability_level.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvAvailability_level.Size = New System.Drawing.Size(991, 497)
        Me.dgvAvailability_level.TabIndex = 77
        Me.dgvAvailability_level.TabStop = False
        '
        'gpbAvailability_level_head
        '
        Me.gpbAvailability_level_head.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.gpbAvailability_level_head.BackColor = System.Drawing.Color.Transparent
        Me.gpbAvailability_level_head.Controls.Add(Me.picAvailability_level)
        Me.gpbAvailability_level_head.Controls.Add(Me.lblAvailability_level_head)
        Me.gpbAvailability_level_head.Location = New System.Drawing.Point(1, 1)
        Me.gpbAvailability_level_head.Name = "gpbAvailability_level_head"
        Me.gpbAvailability_level_head.Size = New System.Drawing.Size(998, 35)
        Me.gpbAvailability_level_head.TabIndex = 135
        Me.gpbAvailability_level_head.TabStop = False
        '
        'picAvailability_level
        '
        Me.picAvailability_level.Image = CType(resources.GetObject("picAvailability_level.Image"),System.Drawing.Image)
        Me.picAvailability_level.Location = New System.Drawing.Point(8, 8)
        Me.picAvailability_level.Name = "picAvailability_level"
        Me.picAvailability_level.Size = New System.Drawing.Size(24, 25)
        Me.picAvailability_level.TabIndex = 1
        Me.picAvailability_level.TabStop = False
        '
        'lblAvailability_level_head
        '
        Me.lblAvailability_level_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblAvailability_level_head.Location = New System.Drawing.Point(34, 10)
        Me.lblAvailability_level_head.Name = "lblAvailability_level_head"
        Me.lblAvailability_level_head.Size = New System.Drawing.Size(460, 20)
        Me.lblAvailability_level_head.TabIndex = 0
        Me.lblAvailability_level_head.Text = "Define Availability levels"
        '
        'tabpAttention_text
        '
        Me.tabpAttention_text.Controls.Add(Me.TableLayoutPanel5)
        Me.tabpAttention_text.Controls.Add(Me.gpbAttention_text)
        Me.tabpAttention_text.Location = New System.Drawing.Point(4, 22)
        Me.tabpAttention_text.Name = "tabpAttention_text"
        Me.tabpAttention_text.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpAttention_text.Size = New System.Drawing.Size(999, 637)
        Me.tabpAttention_text.TabIndex = 22
        Me.tabpAttention_text.Text = "Attention text"
        Me.tabpAttention_text.UseVisualStyleBackColor = true
        '
        'TableLayoutPanel5
        '
        Me.TableLayoutPanel5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right,System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel5.ColumnCount = 2
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50!))
        Me.TableLayoutPanel5.Controls.Add(Me.gpbAttention_texts, 0, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.gpbAttention_text_content, 1, 0)
        Me.TableLayoutPanel5.Location = New System.Drawing.Point(9, 40)
        Me.TableLayoutPanel5.Name = "TableLayoutPanel5"
        Me.TableLayoutPanel5.RowCount = 1
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50!))
        Me.TableLayoutPanel5.Size = New System.Drawing.Size(994, 596)
        Me.TableLayoutPanel5.TabIndex = 139
        '
        'gpbAttention_texts
        '
        Me.gpbAttention_texts.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right,System.Windows.Forms.AnchorStyles)
        Me.gpbAttention_texts.Controls.Add(Me.btnAttention_text_update)
        Me.gpbAttention_texts.Controls.Add(Me.btnAttention_text_edit)
        Me.gpbAttention_texts.Controls.Add(Me.lblAttention_text_text_id)
        Me.gpbAttention_texts.Controls.Add(Me.btnAttention_text_delete)
        Me.gpbAttention_texts.Controls.Add(Me.txtAttention_text_text_id)
        Me.gpbAttention_texts.Controls.Add(Me.btnAttention_text_cancel)
        Me.gpbAttention_texts.Controls.Add(Me.txtAttention_text_description)
        Me.gpbAttention_texts.Controls.Add(Me.btnAttention_text_save)
        Me.gpbAttention_texts.Controls.Add(Me.txtAttention_text_name)
        Me.gpbAttention_texts.Controls.Add(Me.lblAttention_text_name)
        Me.gpbAttention_texts.Controls.Add(Me.lblAttention_text_description)
        Me.gpbAttention_texts.Controls.Add(Me.dgvAttention_text)
        Me.gpbAttention_texts.Location = New System.Drawing.Point(3, 3)
        Me.gpbAttention_texts.Name = "gpbAttention_texts"
        Me.gpbAttention_texts.Size = New System.Drawing.Size(491, 590)
        Me.gpbAttention_texts.TabIndex = 136
        Me.gpbAttention_texts.TabStop = False
        Me.gpbAttention_texts.Text = "Define text"
        '
        'btnAttention_text_update
        '
        Me.btnAttention_text_update.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.btnAttention_text_update.Location = New System.Drawing.Point(11, 559)
        Me.btnAttention_text_update.Name = "btnAttention_text_update"
        Me.btnAttention_text_update.Size = New System.Drawing.Size(90, 25)
        Me.btnAttention_text_update.TabIndex = 4
        Me.btnAttention_text_update.Text = "Update"
        Me.btnAttention_text_update.UseVisualStyleBackColor = true
        '
        'btnAttention_text_edit
        '
        Me.btnAttention_text_edit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.btnAttention_text_edit.Location = New System.Drawing.Point(107, 559)
        Me.btnAttention_text_edit.Name = "btnAttention_text_edit"
        Me.btnAttention_text_edit.Size = New System.Drawing.Size(90, 25)
        Me.btnAttention_text_edit.TabIndex = 5
        Me.btnAttention_text_edit.Text = "Edit"
        Me.btnAttention_text_edit.UseVisualStyleBackColor = true
        '
        'lblAttention_text_text_id
        '
        Me.lblAttention_text_text_id.Font = New System.Drawing.Font("Microsoft Sans Serif", 10!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblAttention_text_text_id.Location = New System.Drawing.Point(6, 16)
        Me.lblAttention_text_text_id.Name = "lblAttention_text_text_id"
        Me.lblAttention_text_text_id.Size = New System.Drawing.Size(210, 23)
        Me.lblAttention_text_text_id.TabIndex = 124
        Me.lblAttention_text_text_id.Text = "TextID *"
        '
        'btnAttention_text_delete
        '
        Me.btnAttention_text_delete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.btnAttention_text_delete.Location = New System.Drawing.Point(203, 559)
        Me.btnAttention_text_delete.Name = "btnAttention_text_delete"
        Me.btnAttention_text_delete.Size = New System.Drawing.Size(90, 25)
        Me.btnAttention_text_delete.TabIndex = 6
        Me.btnAttention_text_delete.Text = "Delete"
        Me.btnAttention_text_delete.UseVisualStyleBackColor = true
        '
        'txtAttention_text_text_id
        '
        Me.txtAttention_text_text_id.Location = New System.Drawing.Point(263, 15)
        Me.txtAttention_text_text_id.MaxLength = 3
        Me.txtAttention_text_text_id.Name = "txtAttention_text_text_id"
        Me.txtAttention_text_text_id.Size = New System.Drawing.Size(222, 21)
        Me.txtAttention_text_text_id.TabIndex = 1
        '
        'btnAttention_text_cancel
        '
        Me.btnAttention_text_cancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.btnAttention_text_cancel.Location = New System.Drawing.Point(395, 559)
        Me.btnAttention_text_cancel.Name = "btnAttention_text_cancel"
        Me.btnAttention_text_cancel.Size = New System.Drawing.Size(90, 25)
        Me.btnAttention_text_cancel.TabIndex = 8
        Me.btnAttention_text_cancel.Text = "Cancel"
        Me.btnAttention_text_cancel.UseVisualStyleBackColor = true
        '
        'txtAttention_text_description
        '
        Me.txtAttention_text_description.Location = New System.Drawing.Point(263, 67)
        Me.txtAttention_text_description.MaxLength = 50
        Me.txtAttention_text_description.Name = "txtAttention_text_description"
        Me.txtAttention_text_description.Size = New System.Drawing.Size(222, 21)
        Me.txtAttention_text_description.TabIndex = 3
        '
        'btnAttention_text_save
        '
        Me.btnAttention_text_save.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.btnAttention_text_save.Location = New System.Drawing.Point(299, 559)
        Me.btnAttention_text_save.Name = "btnAttention_text_save"
        Me.btnAttention_text_save.Size = New System.Drawing.Size(90, 25)
        Me.btnAttention_text_save.TabIndex = 7
        Me.btnAttention_text_save.Text = "Save new"
        Me.btnAttention_text_save.UseVisualStyleBackColor = true
        '
        'txtAttention_text_name
        '
        Me.txtAttention_text_name.Location = New System.Drawing.Point(262, 41)
        Me.txtAttention_text_name.MaxLength = 5
        Me.txtAttention_text_name.Name = "txtAttention_text_name"
        Me.txtAttention_text_name.Size = New System.Drawing.Size(223, 21)
        Me.txtAttention_text_name.TabIndex = 2
        '
        'lblAttention_text_name
        '
        Me.lblAttention_text_name.Font = New System.Drawing.Font("Microsoft Sans Serif", 10!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblAttention_text_name.Location = New System.Drawing.Point(6, 43)
        Me.lblAttention_text_name.Name = "lblAttention_text_name"
        Me.lblAttention_text_name.Size = New System.Drawing.Size(209, 19)
        Me.lblAttention_text_name.TabIndex = 125
        Me.lblAttention_text_name.Text = "Name *"
        '
        'lblAttention_text_description
        '
        Me.lblAttention_text_description.Font = New System.Drawing.Font("Microsoft Sans Serif", 10!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblAttention_text_description.Location = New System.Drawing.Point(6, 68)
        Me.lblAttention_text_description.Name = "lblAttention_text_description"
        Me.lblAttention_text_description.Size = New System.Drawing.Size(198, 19)
        Me.lblAttention_text_description.TabIndex = 126
        Me.lblAttention_text_description.Text = "Description"
        '
        'dgvAttention_text
        '
        Me.dgvAttention_text.AllowUserToAddRows = false
        Me.dgvAttention_text.AllowUserToDeleteRows = false
        Me.dgvAttention_text.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.dgvAttention_text.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvAttention_text.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.dgvAttention_text.Location = New System.Drawing.Point(7, 295)
        Me.dgvAttention_text.MultiSelect = false
        Me.dgvAttention_text.Name = "dgvAttention_text"
        Me.dgvAttention_text.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvAttention_text.Size = New System.Drawing.Size(478, 240)
        Me.dgvAttention_text.TabIndex = 77
        Me.dgvAttention_text.TabStop = False
        '
        'gpbAttention_text_content
        '
        Me.gpbAttention_text_content.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right,System.Windows.Forms.AnchorStyles)
        Me.gpbAttention_text_content.Controls.Add(Me.dtpAttention_text_content_text_start_time)
        Me.gpbAttention_text_content.Controls.Add(Me.lblAttention_text_content_start_time)
        Me.gpbAttention_text_content.Controls.Add(Me.dtpAttention_text_content_text_stop_time)
        Me.gpbAttention_text_content.Controls.Add(Me.lblAttention_text_content_stop_time)
        Me.gpbAttention_text_content.Controls.Add(Me.dtpAttention_text_content_text_stop_date)
        Me.gpbAttention_text_content.Controls.Add(Me.dtpAttention_text_content_text_start_date)
        Me.gpbAttention_text_content.Controls.Add(Me.cmbAttention_text_content_text_id)
        Me.gpbAttention_text_content.Controls.Add(Me.btnAttention_text_content_update)
        Me.gpbAttention_text_content.Controls.Add(Me.btnAttention_text_content_edit)
        Me.gpbAttention_text_content.Controls.Add(Me.btnAttention_text_content_delete)
        Me.gpbAttention_text_content.Controls.Add(Me.btnAttention_text_content_cancel)
        Me.gpbAttention_text_content.Controls.Add(Me.btnAttention_text_content_save)
        Me.gpbAttention_text_content.Controls.Add(Me.lblAttention_text_content_stop_date)
        Me.gpbAttention_text_content.Controls.Add(Me.lblAttention_text_content_start_date)
        Me.gpbAttention_text_content.Controls.Add(Me.txtAttention_text_content_text_4)
        Me.gpbAttention_text_content.Controls.Add(Me.lblAttention_text_content_text_4)
        Me.gpbAttention_text_content.Controls.Add(Me.txtAttention_text_content_text_5)
        Me.gpbAttention_text_content.Controls.Add(Me.lblAttention_text_content_text_5)
        Me.gpbAttention_text_content.Controls.Add(Me.txtAttention_text_content_text_3)
        Me.gpbAttention_text_content.Controls.Add(Me.lblAttention_text_content_text_3)
        Me.gpbAttention_text_content.Controls.Add(Me.lblAttention_text_content_text_id)
        Me.gpbAttention_text_content.Controls.Add(Me.txtAttention_text_content_text_2)
        Me.gpbAttention_text_content.Controls.Add(Me.txtAttention_text_content_text_1)
        Me.gpbAttention_text_content.Controls.Add(Me.lblAttention_text_content_text_1)
        Me.gpbAttention_text_content.Controls.Add(Me.lblAttention_text_content_text_2)
        Me.gpbAttention_text_content.Controls.Add(Me.dgvAttention_text_content)
        Me.gpbAttention_text_content.Location = New System.Drawing.Point(500, 3)
        Me.gpbAttention_text_content.Name = "gpbAttention_text_content"
        Me.gpbAttention_text_content.Size = New System.Drawing.Size(491, 590)
        Me.gpbAttention_text_content.TabIndex = 138
        Me.gpbAttention_text_content.TabStop = False
        Me.gpbAttention_text_content.Text = "Define text content"
        '
        'dtpAttention_text_content_text_start_time
        '
        Me.dtpAttention_text_content_text_start_time.Format = System.Windows.Forms.DateTimePickerFormat.Time
        Me.dtpAttention_text_content_text_start_time.Location = New System.Drawing.Point(258, 197)
        Me.dtpAttention_text_content_text_start_time.Name = "dtpAttention_text_content_text_start_time"
        Me.dtpAttention_text_content_text_start_time.ShowUpDown = true
        Me.dtpAttention_text_content_text_start_time.Size = New System.Drawing.Size(230, 21)
        Me.dtpAttention_text_content_text_start_time.TabIndex = 16
        Me.dtpAttention_text_content_text_start_time.Value = New Date(2008, 2, 12, 0, 0, 0, 0)
        '
        'lblAttention_text_content_start_time
        '
        Me.lblAttention_text_content_start_time.Font = New System.Drawing.Font("Microsoft Sans Serif", 10!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblAttention_text_content_start_time.Location = New System.Drawing.Point(6, 199)
        Me.lblAttention_text_content_start_time.Name = "lblAttention_text_content_start_time"
        Me.lblAttention_text_content_start_time.Size = New System.Drawing.Size(209, 19)
        Me.lblAttention_text_content_start_time.TabIndex = 157
        Me.lblAttention_text_content_start_time.Text = "Starttime"
        '
        'dtpAttention_text_content_text_stop_time
        '
        Me.dtpAttention_text_content_text_stop_time.Format = System.Windows.Forms.DateTimePickerFormat.Time
        Me.dtpAttention_text_content_text_stop_time.Location = New System.Drawing.Point(258, 249)
        Me.dtpAttention_text_content_text_stop_time.Name = "dtpAttention_text_content_text_stop_time"
        Me.dtpAttention_text_content_text_stop_time.ShowUpDown = true
        Me.dtpAttention_text_content_text_stop_time.Size = New System.Drawing.Size(230, 21)
        Me.dtpAttention_text_content_text_stop_time.TabIndex = 18
        Me.dtpAttention_text_content_text_stop_time.Value = New Date(2008, 2, 12, 0, 0, 0, 0)
        '
        'lblAttention_text_content_stop_time
        '
        Me.lblAttention_text_content_stop_time.Font = New System.Drawing.Font("Microsoft Sans Serif", 10!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblAttention_text_content_stop_time.Location = New System.Drawing.Point(6, 251)
        Me.lblAttention_text_content_stop_time.Name = "lblAttention_text_content_stop_time"
        Me.lblAttention_text_content_stop_time.Size = New System.Drawing.Size(209, 19)
        Me.lblAttention_text_content_stop_time.TabIndex = 155
        Me.lblAttention_text_content_stop_time.Text = "Stoptime"
        '
        'dtpAttention_text_content_text_stop_date
        '
        Me.dtpAttention_text_content_text_stop_date.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpAttention_text_content_text_stop_date.Location = New System.Drawing.Point(258, 223)
        Me.dtpAttention_text_content_text_stop_date.Name = "dtpAttention_text_content_text_stop_date"
        Me.dtpAttention_text_content_text_stop_date.Size = New System.Drawing.Size(230, 21)
        Me.dtpAttention_text_content_text_stop_date.TabIndex = 17
        Me.dtpAttention_text_content_text_stop_date.Value = New Date(2008, 2, 12, 0, 0, 0, 0)
        '
        'dtpAttention_text_content_text_start_date
        '
        Me.dtpAttention_text_content_text_start_date.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpAttention_text_content_text_start_date.Location = New System.Drawing.Point(258, 171)
        Me.dtpAttention_text_content_text_start_date.Name = "dtpAttention_text_content_text_start_date"
        Me.dtpAttention_text_content_text_start_date.Size = New System.Drawing.Size(230, 21)
        Me.dtpAttention_text_content_text_start_date.TabIndex = 15
        Me.dtpAttention_text_content_text_start_date.Value = New Date(2008, 2, 12, 0, 0, 0, 0)
        '
        'cmbAttention_text_content_text_id
        '
        Me.cmbAttention_text_content_text_id.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbAttention_text_content_text_id.FormattingEnabled = true
        Me.cmbAttention_text_content_text_id.Location = New System.Drawing.Point(258, 14)
        Me.cmbAttention_text_content_text_id.Name = "cmbAttention_text_content_text_id"
        Me.cmbAttention_text_content_text_id.Size = New System.Drawing.Size(230, 21)
        Me.cmbAttention_text_content_text_id.TabIndex = 9
        '
        'btnAttention_text_content_update
        '
        Me.btnAttention_text_content_update.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.btnAttention_text_content_update.Location = New System.Drawing.Point(9, 559)
        Me.btnAttention_text_content_update.Name = "btnAttention_text_content_update"
        Me.btnAttention_text_content_update.Size = New System.Drawing.Size(90, 25)
        Me.btnAttention_text_content_update.TabIndex = 19
        Me.btnAttention_text_content_update.Text = "Update"
        Me.btnAttention_text_content_update.UseVisualStyleBackColor = true
        '
        'btnAttention_text_content_edit
        '
        Me.btnAttention_text_content_edit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.btnAttention_text_content_edit.Location = New System.Drawing.Point(105, 559)
        Me.btnAttention_text_content_edit.Name = "btnAttention_text_content_edit"
        Me.btnAttention_text_content_edit.Size = New System.Drawing.Size(90, 25)
        Me.btnAttention_text_content_edit.TabIndex = 20
        Me.btnAttention_text_content_edit.Text = "Edit"
        Me.btnAttention_text_content_edit.UseVisualStyleBackColor = true
        '
        'btnAttention_text_content_delete
        '
        Me.btnAttention_text_content_delete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.btnAttention_text_content_delete.Location = New System.Drawing.Point(201, 559)
        Me.btnAttention_text_content_delete.Name = "btnAttention_text_content_delete"
        Me.btnAttention_text_content_delete.Size = New System.Drawing.Size(90, 25)
        Me.btnAttention_text_content_delete.TabIndex = 21
        Me.btnAttention_text_content_delete.Text = "Delete"
        Me.btnAttention_text_content_delete.UseVisualStyleBackColor = true
        '
        'btnAttention_text_content_cancel
        '
        Me.btnAttention_text_content_cancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.btnAttention_text_content_cancel.Location = New System.Drawing.Point(393, 559)
        Me.btnAttention_text_content_cancel.Name = "btnAttention_text_content_cancel"
        Me.btnAttention_text_content_cancel.Size = New System.Drawing.Size(90, 25)
        Me.btnAttention_text_content_cancel.TabIndex = 23
        Me.btnAttention_text_content_cancel.Text = "Cancel"
        Me.btnAttention_text_content_cancel.UseVisualStyleBackColor = true
        '
        'btnAttention_text_content_save
        '
        Me.btnAttention_text_content_save.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.btnAttention_text_content_save.Location = New System.Drawing.Point(297, 559)
        Me.btnAttention_text_content_save.Name = "btnAttention_text_content_save"
        Me.btnAttention_text_content_save.Size = New System.Drawing.Size(90, 25)
        Me.btnAttention_text_content_save.TabIndex = 22
        Me.btnAttention_text_content_save.Text = "Save new"
        Me.btnAttention_text_content_save.UseVisualStyleBackColor = true
        '
        'lblAttention_text_content_stop_date
        '
        Me.lblAttention_text_content_stop_date.Font = New System.Drawing.Font("Microsoft Sans Serif", 10!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblAttention_text_content_stop_date.Location = New System.Drawing.Point(6, 225)
        Me.lblAttention_text_content_stop_date.Name = "lblAttention_text_content_stop_date"
        Me.lblAttention_text_content_stop_date.Size = New System.Drawing.Size(209, 19)
        Me.lblAttention_text_content_stop_date.TabIndex = 136
        Me.lblAttention_text_content_stop_date.Text = "Stopdate"
        '
        'lblAttention_text_content_start_date
        '
        Me.lblAttention_text_content_start_date.Font = New System.Drawing.Font("Microsoft Sans Serif", 10!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblAttention_text_content_start_date.Location = New System.Drawing.Point(6, 173)
        Me.lblAttention_text_content_start_date.Name = "lblAttention_text_content_start_date"
        Me.lblAttention_text_content_start_date.Size = New System.Drawing.Size(209, 19)
        Me.lblAttention_text_content_start_date.TabIndex = 135
        Me.lblAttention_text_content_start_date.Text = "Startdate"
        '
        'txtAttention_text_content_text_4
        '
        Me.txtAttention_text_content_text_4.Location = New System.Drawing.Point(258, 119)
        Me.txtAttention_text_content_text_4.MaxLength = 40
        Me.txtAttention_text_content_text_4.Name = "txtAttention_text_content_text_4"
        Me.txtAttention_text_content_text_4.Size = New System.Drawing.Size(230, 21)
        Me.txtAttention_text_content_text_4.TabIndex = 13
        '
        'lblAttention_text_content_text_4
        '
        Me.lblAttention_text_content_text_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblAttention_text_content_text_4.Location = New System.Drawing.Point(4, 120)
        Me.lblAttention_text_content_text_4.Name = "lblAttention_text_content_text_4"
        Me.lblAttention_text_content_text_4.Size = New System.Drawing.Size(209, 19)
        Me.lblAttention_text_content_text_4.TabIndex = 132
        Me.lblAttention_text_content_text_4.Text = "Text 4"
        '
        'txtAttention_text_content_text_5
        '
        Me.txtAttention_text_content_text_5.Location = New System.Drawing.Point(258, 145)
        Me.txtAttention_text_content_text_5.MaxLength = 40
        Me.txtAttention_text_content_text_5.Name = "txtAttention_text_content_text_5"
        Me.txtAttention_text_content_text_5.Size = New System.Drawing.Size(230, 21)
        Me.txtAttention_text_content_text_5.TabIndex = 14
        '
        'lblAttention_text_content_text_5
        '
        Me.lblAttention_text_content_text_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblAttention_text_content_text_5.Location = New System.Drawing.Point(6, 146)
        Me.lblAttention_text_content_text_5.Name = "lblAttention_text_content_text_5"
        Me.lblAttention_text_content_text_5.Size = New System.Drawing.Size(209, 19)
        Me.lblAttention_text_content_text_5.TabIndex = 130
        Me.lblAttention_text_content_text_5.Text = "Text 5"
        '
        'txtAttention_text_content_text_3
        '
        Me.txtAttention_text_content_text_3.Location = New System.Drawing.Point(258, 93)
        Me.txtAttention_text_content_text_3.MaxLength = 40
        Me.txtAttention_text_content_text_3.Name = "txtAttention_text_content_text_3"
        Me.txtAttention_text_content_text_3.Size = New System.Drawing.Size(230, 21)
        Me.txtAttention_text_content_text_3.TabIndex = 12
        '
        'lblAttention_text_content_text_3
        '
        Me.lblAttention_text_content_text_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblAttention_text_content_text_3.Location = New System.Drawing.Point(4, 93)
        Me.lblAttention_text_content_text_3.Name = "lblAttention_text_content_text_3"
        Me.lblAttention_text_content_text_3.Size = New System.Drawing.Size(209, 19)
        Me.lblAttention_text_content_text_3.TabIndex = 128
        Me.lblAttention_text_content_text_3.Text = "Text 3"
        '
        'lblAttention_text_content_text_id
        '
        Me.lblAttention_text_content_text_id.Font = New System.Drawing.Font("Microsoft Sans Serif", 10!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblAttention_text_content_text_id.Location = New System.Drawing.Point(6, 16)
        Me.lblAttention_text_content_text_id.Name = "lblAttention_text_content_text_id"
        Me.lblAttention_text_content_text_id.Size = New System.Drawing.Size(210, 23)
        Me.lblAttention_text_content_text_id.TabIndex = 124
        Me.lblAttention_text_content_text_id.Text = "TextID *"
        '
        'txtAttention_text_content_text_2
        '
        Me.txtAttention_text_content_text_2.Location = New System.Drawing.Point(258, 67)
        Me.txtAttention_text_content_text_2.MaxLength = 40
        Me.txtAttention_text_content_text_2.Name = "txtAttention_text_content_text_2"
        Me.txtAttention_text_content_text_2.Size = New System.Drawing.Size(230, 21)
        Me.txtAttention_text_content_text_2.TabIndex = 11
        '
        'txtAttention_text_content_text_1
        '
        Me.txtAttention_text_content_text_1.Location = New System.Drawing.Point(258, 41)
        Me.txtAttention_text_content_text_1.MaxLength = 40
        Me.txtAttention_text_content_text_1.Name = "txtAttention_text_content_text_1"
        Me.txtAttention_text_content_text_1.Size = New System.Drawing.Size(230, 21)
        Me.txtAttention_text_content_text_1.TabIndex = 10
        '
        'lblAttention_text_content_text_1
        '
        Me.lblAttention_text_content_text_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblAttention_text_content_text_1.Location = New System.Drawing.Point(6, 43)
        Me.lblAttention_text_content_text_1.Name = "lblAttention_text_content_text_1"
        Me.lblAttention_text_content_text_1.Size = New System.Drawing.Size(209, 19)
        Me.lblAttention_text_content_text_1.TabIndex = 125
        Me.lblAttention_text_content_text_1.Text = "Text 1"
        '
        'lblAttention_text_content_text_2
        '
        Me.lblAttention_text_content_text_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblAttention_text_content_text_2.Location = New System.Drawing.Point(6, 68)
        Me.lblAttention_text_content_text_2.Name = "lblAttention_text_content_text_2"
        Me.lblAttention_text_content_text_2.Size = New System.Drawing.Size(198, 19)
        Me.lblAttention_text_content_text_2.TabIndex = 126
        Me.lblAttention_text_content_text_2.Text = "Text 2"
        '
        'dgvAttention_text_content
        '
        Me.dgvAttention_text_content.AllowUserToAddRows = false
        Me.dgvAttention_text_content.AllowUserToDeleteRows = false
        Me.dgvAttention_text_content.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.dgvAttention_text_content.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvAttention_text_content.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.dgvAttention_text_content.Location = New System.Drawing.Point(7, 295)
        Me.dgvAttention_text_content.MultiSelect = false
        Me.dgvAttention_text_content.Name = "dgvAttention_text_content"
        Me.dgvAttention_text_content.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvAttention_text_content.Size = New System.Drawing.Size(478, 240)
        Me.dgvAttention_text_content.TabIndex = 77
        Me.dgvAttention_text_content.TabStop = False
        '
        'gpbAttention_text
        '
        Me.gpbAttention_text.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.gpbAttention_text.BackColor = System.Drawing.Color.Transparent
        Me.gpbAttention_text.Controls.Add(Me.picAttention_text)
        Me.gpbAttention_text.Controls.Add(Me.lblAttention_text)
        Me.gpbAttention_text.Location = New System.Drawing.Point(1, 1)
        Me.gpbAttention_text.Name = "gpbAttention_text"
        Me.gpbAttention_text.Size = New System.Drawing.Size(1002, 35)
        Me.gpbAttention_text.TabIndex = 135
        Me.gpbAttention_text.TabStop = False
        '
        'picAttention_text
        '
        Me.picAttention_text.Image = CType(resources.GetObject("picAttention_text.Image"),System.Drawing.Image)
        Me.picAttention_text.Location = New System.Drawing.Point(8, 8)
        Me.picAttention_text.Name = "picAttention_text"
        Me.picAttention_text.Size = New System.Drawing.Size(24, 25)
        Me.picAttention_text.TabIndex = 1
        Me.picAttention_text.TabStop = False
        '
        'lblAttention_text
        '
        Me.lblAttention_text.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblAttention_text.Location = New System.Drawing.Point(34, 10)
        Me.lblAttention_text.Name = "lblAttention_text"
        Me.lblAttention_text.Size = New System.Drawing.Size(460, 20)
        Me.lblAttention_text.TabIndex = 0
        Me.lblAttention_text.Text = "Define Text and Contents"
        '
        'tabpAttention_symbols
        '
        Me.tabpAttention_symbols.Controls.Add(Me.gpbAttention_symbols)
        Me.tabpAttention_symbols.Controls.Add(Me.gpbAttention_symbols_head)
        Me.tabpAttention_symbols.Controls.Add(Me.btnAttention_symbols_cancel)
        Me.tabpAttention_symbols.Controls.Add(Me.btnAttention_symbols_save)
        Me.tabpAttention_symbols.Controls.Add(Me.btnAttention_symbols_delete)
        Me.tabpAttention_symbols.Controls.Add(Me.btnAttention_symbols_edit)
        Me.tabpAttention_symbols.Controls.Add(Me.btnAttention_symbols_update)
        Me.tabpAttention_symbols.Location = New System.Drawing.Point(4, 22)
        Me.tabpAttention_symbols.Name = "tabpAttention_symbols"
        Me.tabpAttention_symbols.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpAttention_symbols.Size = New System.Drawing.Size(999, 637)
        Me.tabpAttention_symbols.TabIndex = 69
        Me.tabpAttention_symbols.Text = "Attention symbols"
        Me.tabpAttention_symbols.UseVisualStyleBackColor = true
        '
        'gpbAttention_symbols
        '
        Me.gpbAttention_symbols.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right,System.Windows.Forms.AnchorStyles)
        Me.gpbAttention_symbols.Controls.Add(Me.cbxAttention_symbols_object_ID)
        Me.gpbAttention_symbols.Controls.Add(Me.lblAttention_symbols_object_ID)
        Me.gpbAttention_symbols.Controls.Add(Me.cbxAttention_symbols_objecttype)
        Me.gpbAttention_symbols.Controls.Add(Me.lblAttention_symbols_objecttype)
        Me.gpbAttention_symbols.Controls.Add(Me.cmbAttention_symbols_type)
        Me.gpbAttention_symbols.Controls.Add(Me.lblAttention_symbols_type)
        Me.gpbAttention_symbols.Controls.Add(Me.txtAttention_symbols_font_size)
        Me.gpbAttention_symbols.Controls.Add(Me.lblAttention_symbols_font_size)
        Me.gpbAttention_symbols.Controls.Add(Me.txtAttention_symbols_y_size)
        Me.gpbAttention_symbols.Controls.Add(Me.lblAttention_symbols_y_size)
        Me.gpbAttention_symbols.Controls.Add(Me.lblAttention_symbols_id)
        Me.gpbAttention_symbols.Controls.Add(Me.txtAttention_symbols_id)
        Me.gpbAttention_symbols.Controls.Add(Me.txtAttention_symbols_description)
        Me.gpbAttention_symbols.Controls.Add(Me.txtAttention_symbols_x_size)
        Me.gpbAttention_symbols.Controls.Add(Me.lblAttention_symbols_x_size)
        Me.gpbAttention_symbols.Controls.Add(Me.lblAttention_symbols_description)
        Me.gpbAttention_symbols.Controls.Add(Me.dgvAttention_symbols)
        Me.gpbAttention_symbols.Location = New System.Drawing.Point(2, 36)
        Me.gpbAttention_symbols.Name = "gpbAttention_symbols"
        Me.gpbAttention_symbols.Size = New System.Drawing.Size(997, 565)
        Me.gpbAttention_symbols.TabIndex = 137
        Me.gpbAttention_symbols.TabStop = False
        '
        'cbxAttention_symbols_object_ID
        '
        Me.cbxAttention_symbols_object_ID.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxAttention_symbols_object_ID.FormattingEnabled = true
        Me.cbxAttention_symbols_object_ID.Location = New System.Drawing.Point(263, 190)
        Me.cbxAttention_symbols_object_ID.Name = "cbxAttention_symbols_object_ID"
        Me.cbxAttention_symbols_object_ID.Size = New System.Drawing.Size(382, 21)
        Me.cbxAttention_symbols_object_ID.TabIndex = 135
        Me.cbxAttention_symbols_object_ID.Visible = false
        '
        'lblAttention_symbols_object_ID
        '
        Me.lblAttention_symbols_object_ID.Font = New System.Drawing.Font("Microsoft Sans Serif", 10!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblAttention_symbols_object_ID.Location = New System.Drawing.Point(6, 190)
        Me.lblAttention_symbols_object_ID.Name = "lblAttention_symbols_object_ID"
        Me.lblAttention_symbols_object_ID.Size = New System.Drawing.Size(251, 23)
        Me.lblAttention_symbols_object_ID.TabIndex = 136
        Me.lblAttention_symbols_object_ID.Text = "Object ID"
        Me.lblAttention_symbols_object_ID.Visible = false
        '
        'cbxAttention_symbols_objecttype
        '
        Me.cbxAttention_symbols_objecttype.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxAttention_symbols_objecttype.FormattingEnabled = true
        Me.cbxAttention_symbols_objecttype.Location = New System.Drawing.Point(263, 166)
        Me.cbxAttention_symbols_objecttype.Name = "cbxAttention_symbols_objecttype"
        Me.cbxAttention_symbols_objecttype.Size = New System.Drawing.Size(382, 21)
        Me.cbxAttention_symbols_objecttype.TabIndex = 133
        Me.cbxAttention_symbols_objecttype.Visible = false
        '
        'lblAttention_symbols_objecttype
        '
        Me.lblAttention_symbols_objecttype.Font = New System.Drawing.Font("Microsoft Sans Serif", 10!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblAttention_symbols_objecttype.Location = New System.Drawing.Point(6, 166)
        Me.lblAttention_symbols_objecttype.Name = "lblAttention_symbols_objecttype"
        Me.lblAttention_symbols_objecttype.Size = New System.Drawing.Size(251, 23)
        Me.lblAttention_symbols_objecttype.TabIndex = 134
        Me.lblAttention_symbols_objecttype.Text = "Objecttype"
        Me.lblAttention_symbols_objecttype.Visible = false
        '
        'cmbAttention_symbols_type
        '
        Me.cmbAttention_symbols_type.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbAttention_symbols_type.FormattingEnabled = true
        Me.cmbAttention_symbols_type.Location = New System.Drawing.Point(263, 142)
        Me.cmbAttention_symbols_type.Name = "cmbAttention_symbols_type"
        Me.cmbAttention_symbols_type.Size = New System.Drawing.Size(382, 21)
        Me.cmbAttention_symbols_type.TabIndex = 6
        '
        'lblAttention_symbols_type
        '
        Me.lblAttention_symbols_type.Font = New System.Drawing.Font("Microsoft Sans Serif", 10!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblAttention_symbols_type.Location = New System.Drawing.Point(6, 142)
        Me.lblAttention_symbols_type.Name = "lblAttention_symbols_type"
        Me.lblAttention_symbols_type.Size = New System.Drawing.Size(210, 23)
        Me.lblAttention_symbols_type.TabIndex = 132
        Me.lblAttention_symbols_type.Text = "Symbol type *"
        '
        'txtAttention_symbols_font_size
        '
        Me.txtAttention_symbols_font_size.Location = New System.Drawing.Point(263, 118)
        Me.txtAttention_symbols_font_size.MaxLength = 5
        Me.txtAttention_symbols_font_size.Name = "txtAttention_symbols_font_size"
        Me.txtAttention_symbols_font_size.Size = New System.Drawing.Size(382, 21)
        Me.txtAttention_symbols_font_size.TabIndex = 5
        '
        'lblAttention_symbols_font_size
        '
        Me.lblAttention_symbols_font_size.Font = New System.Drawing.Font("Microsoft Sans Serif", 10!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblAttention_symbols_font_size.Location = New System.Drawing.Point(7, 118)
        Me.lblAttention_symbols_font_size.Name = "lblAttention_symbols_font_size"
        Me.lblAttention_symbols_font_size.Size = New System.Drawing.Size(209, 19)
        Me.lblAttention_symbols_font_size.TabIndex = 130
        Me.lblAttention_symbols_font_size.Text = "Font size *"
        '
        'txtAttention_symbols_y_size
        '
        Me.txtAttention_symbols_y_size.Location = New System.Drawing.Point(263, 94)
        Me.txtAttention_symbols_y_size.MaxLength = 5
        Me.txtAttention_symbols_y_size.Name = "txtAttention_symbols_y_size"
        Me.txtAttention_symbols_y_size.Size = New System.Drawing.Size(382, 21)
        Me.txtAttention_symbols_y_size.TabIndex = 4
        '
        'lblAttention_symbols_y_size
        '
        Me.lblAttention_symbols_y_size.Font = New System.Drawing.Font("Microsoft Sans Serif", 10!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblAttention_symbols_y_size.Location = New System.Drawing.Point(8, 94)
        Me.lblAttention_symbols_y_size.Name = "lblAttention_symbols_y_size"
        Me.lblAttention_symbols_y_size.Size = New System.Drawing.Size(209, 19)
        Me.lblAttention_symbols_y_size.TabIndex = 128
        Me.lblAttention_symbols_y_size.Text = "Y size *"
        '
        'lblAttention_symbols_id
        '
        Me.lblAttention_symbols_id.Font = New System.Drawing.Font("Microsoft Sans Serif", 10!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblAttention_symbols_id.Location = New System.Drawing.Point(6, 15)
        Me.lblAttention_symbols_id.Name = "lblAttention_symbols_id"
        Me.lblAttention_symbols_id.Size = New System.Drawing.Size(210, 20)
        Me.lblAttention_symbols_id.TabIndex = 124
        Me.lblAttention_symbols_id.Text = "SymbolID *"
        '
        'txtAttention_symbols_id
        '
        Me.txtAttention_symbols_id.Location = New System.Drawing.Point(263, 15)
        Me.txtAttention_symbols_id.MaxLength = 3
        Me.txtAttention_symbols_id.Name = "txtAttention_symbols_id"
        Me.txtAttention_symbols_id.Size = New System.Drawing.Size(382, 21)
        Me.txtAttention_symbols_id.TabIndex = 1
        '
        'txtAttention_symbols_description
        '
        Me.txtAttention_symbols_description.Location = New System.Drawing.Point(263, 41)
        Me.txtAttention_symbols_description.MaxLength = 50
        Me.txtAttention_symbols_description.Name = "txtAttention_symbols_description"
        Me.txtAttention_symbols_description.Size = New System.Drawing.Size(382, 21)
        Me.txtAttention_symbols_description.TabIndex = 2
        '
        'txtAttention_symbols_x_size
        '
        Me.txtAttention_symbols_x_size.Location = New System.Drawing.Point(263, 67)
        Me.txtAttention_symbols_x_size.MaxLength = 5
        Me.txtAttention_symbols_x_size.Name = "txtAttention_symbols_x_size"
        Me.txtAttention_symbols_x_size.Size = New System.Drawing.Size(382, 21)
        Me.txtAttention_symbols_x_size.TabIndex = 3
        '
        'lblAttention_symbols_x_size
        '
        Me.lblAttention_symbols_x_size.Font = New System.Drawing.Font("Microsoft Sans Serif", 10!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblAttention_symbols_x_size.Location = New System.Drawing.Point(8, 67)
        Me.lblAttention_symbols_x_size.Name = "lblAttention_symbols_x_size"
        Me.lblAttention_symbols_x_size.Size = New System.Drawing.Size(209, 19)
        Me.lblAttention_symbols_x_size.TabIndex = 125
        Me.lblAttention_symbols_x_size.Text = "X size *"
        '
        'lblAttention_symbols_description
        '
        Me.lblAttention_symbols_description.Font = New System.Drawing.Font("Microsoft Sans Serif", 10!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblAttention_symbols_description.Location = New System.Drawing.Point(7, 41)
        Me.lblAttention_symbols_description.Name = "lblAttention_symbols_description"
        Me.lblAttention_symbols_description.Size = New System.Drawing.Size(198, 19)
        Me.lblAttention_symbols_description.TabIndex = 126
        Me.lblAttention_symbols_description.Text = "Description"
        '
        'dgvAttention_symbols
        '
        Me.dgvAttention_symbols.AllowUserToAddRows = false
        Me.dgvAttention_symbols.AllowUserToDeleteRows = false
        Me.dgvAttention_symbols.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.dgvAttention_symbols.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvAttention_symbols.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.dgvAttention_symbols.Location = New System.Drawing.Point(9, 344)
        Me.dgvAttention_symbols.MultiSelect = false
        Me.dgvAttention_symbols.Name = "dgvAttention_symbols"
        Me.dgvAttention_symbols.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvAttention_symbols.Size = New System.Drawing.Size(985, 215)
        Me.dgvAttention_symbols.TabIndex = 77
        Me.dgvAttention_symbols.TabStop = False
        '
        'gpbAttention_symbols_head
        '
        Me.gpbAttention_symbols_head.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.gpbAttention_symbols_head.BackColor = System.Drawing.Color.Transparent
        Me.gpbAttention_symbols_head.Controls.Add(Me.picAttention_symbols)
        Me.gpbAttention_symbols_head.Controls.Add(Me.lblAttention_symbols_head)
        Me.gpbAttention_symbols_head.Location = New System.Drawing.Point(1, 1)
        Me.gpbAttention_symbols_head.Name = "gpbAttention_symbols_head"
        Me.gpbAttention_symbols_head.Size = New System.Drawing.Size(998, 35)
        Me.gpbAttention_symbols_head.TabIndex = 136
        Me.gpbAttention_symbols_head.TabStop = False
        '
        'picAttention_symbols
        '
        Me.picAttention_symbols.Image = CType(resources.GetObject("picAttention_symbols.Image"),System.Drawing.Image)
        Me.picAttention_symbols.Location = New System.Drawing.Point(8, 8)
        Me.picAttention_symbols.Name = "picAttention_symbols"
        Me.picAttention_symbols.Size = New System.Drawing.Size(24, 25)
        Me.picAttention_symbols.TabIndex = 1
        Me.picAttention_symbols.TabStop = False
        '
        'lblAttention_symbols_head
        '
        Me.lblAttention_symbols_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblAttention_symbols_head.Location = New System.Drawing.Point(34, 10)
        Me.lblAttention_symbols_head.Name = "lblAttention_symbols_head"
        Me.lblAttention_symbols_head.Size = New System.Drawing.Size(460, 20)
        Me.lblAttention_symbols_head.TabIndex = 0
        Me.lblAttention_symbols_head.Text = "Define Symbols"
        '
        'btnAttention_symbols_cancel
        '
        Me.btnAttention_symbols_cancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.btnAttention_symbols_cancel.Location = New System.Drawing.Point(907, 607)
        Me.btnAttention_symbols_cancel.Name = "btnAttention_symbols_cancel"
        Me.btnAttention_symbols_cancel.Size = New System.Drawing.Size(90, 25)
        Me.btnAttention_symbols_cancel.TabIndex = 11
        Me.btnAttention_symbols_cancel.Text = "Cancel"
        Me.btnAttention_symbols_cancel.UseVisualStyleBackColor = true
        '
        'btnAttention_symbols_save
        '
        Me.btnAttention_symbols_save.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.btnAttention_symbols_save.Location = New System.Drawing.Point(811, 607)
        Me.btnAttention_symbols_save.Name = "btnAttention_symbols_save"
        Me.btnAttention_symbols_save.Size = New System.Drawing.Size(90, 25)
        Me.btnAttention_symbols_save.TabIndex = 10
        Me.btnAttention_symbols_save.Text = "Save new"
        Me.btnAttention_symbols_save.UseVisualStyleBackColor = true
        '
        'btnAttention_symbols_delete
        '
        Me.btnAttention_symbols_delete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.btnAttention_symbols_delete.Location = New System.Drawing.Point(715, 607)
        Me.btnAttention_symbols_delete.Name = "btnAttention_symbols_delete"
        Me.btnAttention_symbols_delete.Size = New System.Drawing.Size(90, 25)
        Me.btnAttention_symbols_delete.TabIndex = 9
        Me.btnAttention_symbols_delete.Text = "Delete"
        Me.btnAttention_symbols_delete.UseVisualStyleBackColor = true
        '
        'btnAttention_symbols_edit
        '
        Me.btnAttention_symbols_edit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.btnAttention_symbols_edit.Location = New System.Drawing.Point(619, 607)
        Me.btnAttention_symbols_edit.Name = "btnAttention_symbols_edit"
        Me.btnAttention_symbols_edit.Size = New System.Drawing.Size(90, 25)
        Me.btnAttention_symbols_edit.TabIndex = 8
        Me.btnAttention_symbols_edit.Text = "Edit"
        Me.btnAttention_symbols_edit.UseVisualStyleBackColor = true
        '
        'btnAttention_symbols_update
        '
        Me.btnAttention_symbols_update.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.btnAttention_symbols_update.Location = New System.Drawing.Point(523, 607)
        Me.btnAttention_symbols_update.Name = "btnAttention_symbols_update"
        Me.btnAttention_symbols_update.Size = New System.Drawing.Size(90, 25)
        Me.btnAttention_symbols_update.TabIndex = 7
        Me.btnAttention_symbols_update.Text = "Update"
        Me.btnAttention_symbols_update.UseVisualStyleBackColor = true
        '
        'tabpAttention_graphics_view
        '
        Me.tabpAttention_graphics_view.Controls.Add(Me.gpbAttention_graphics_view_head)
        Me.tabpAttention_graphics_view.Controls.Add(Me.gpbAttention_graphics_view)
        Me.tabpAttention_graphics_view.Controls.Add(Me.btnAttention_graphics_view_cancel)
        Me.tabpAttention_graphics_view.Controls.Add(Me.btnAttention_graphics_view_save)
        Me.tabpAttention_graphics_view.Controls.Add(Me.btnAttention_graphics_view_delete)
        Me.tabpAttention_graphics_view.Controls.Add(Me.btnAttention_graphics_view_edit)
        Me.tabpAttention_graphics_view.Controls.Add(Me.btnAttention_graphics_view_update)
        Me.tabpAttention_graphics_view.Location = New System.Drawing.Point(4, 22)
        Me.tabpAttention_graphics_view.Name = "tabpAttention_graphics_view"
        Me.tabpAttention_graphics_view.Size = New System.Drawing.Size(999, 637)
        Me.tabpAttention_graphics_view.TabIndex = 70
        Me.tabpAttention_graphics_view.Text = "Attention graphics view"
        Me.tabpAttention_graphics_view.UseVisualStyleBackColor = true
        '
        'gpbAttention_graphics_view_head
        '
        Me.gpbAttention_graphics_view_head.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.gpbAttention_graphics_view_head.BackColor = System.Drawing.Color.Transparent
        Me.gpbAttention_graphics_view_head.Controls.Add(Me.picAttention_graphics_view)
        Me.gpbAttention_graphics_view_head.Controls.Add(Me.lblAttention_graphics_view_head)
        Me.gpbAttention_graphics_view_head.Location = New System.Drawing.Point(1, 1)
        Me.gpbAttention_graphics_view_head.Name = "gpbAttention_graphics_view_head"
        Me.gpbAttention_graphics_view_head.Size = New System.Drawing.Size(1002, 35)
        Me.gpbAttention_graphics_view_head.TabIndex = 140
        Me.gpbAttention_graphics_view_head.TabStop = False
        '
        'picAttention_graphics_view
        '
        Me.picAttention_graphics_view.Image = CType(resources.GetObject("picAttention_graphics_view.Image"),System.Drawing.Image)
        Me.picAttention_graphics_view.Location = New System.Drawing.Point(8, 8)
        Me.picAttention_graphics_view.Name = "picAttention_graphics_view"
        Me.picAttention_graphics_view.Size = New System.Drawing.Size(24, 25)
        Me.picAttention_graphics_view.TabIndex = 1
        Me.picAttention_graphics_view.TabStop = False
        '
        'lblAttention_graphics_view_head
        '
        Me.lblAttention_graphics_view_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblAttention_graphics_view_head.Location = New System.Drawing.Point(34, 10)
        Me.lblAttention_graphics_view_head.Name = "lblAttention_graphics_view_head"
        Me.lblAttention_graphics_view_head.Size = New System.Drawing.Size(460, 20)
        Me.lblAttention_graphics_view_head.TabIndex = 0
        Me.lblAttention_graphics_view_head.Text = "Define slide layout"
        '
        'gpbAttention_graphics_view
        '
        Me.gpbAttention_graphics_view.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right,System.Windows.Forms.AnchorStyles)
        Me.gpbAttention_graphics_view.Controls.Add(Me.cmbAttention_graphics_view_machine_id)
        Me.gpbAttention_graphics_view.Controls.Add(Me.cmbAttention_graphics_view_slide_id)
        Me.gpbAttention_graphics_view.Controls.Add(Me.lblAttention_graphics_view_slide_id)
        Me.gpbAttention_graphics_view.Controls.Add(Me.cmbAttention_graphics_view_symbol_id)
        Me.gpbAttention_graphics_view.Controls.Add(Me.lblAttention_graphics_view_tool_tip)
        Me.gpbAttention_graphics_view.Controls.Add(Me.txtAttention_graphics_view_tool_tip)
        Me.gpbAttention_graphics_view.Controls.Add(Me.lblAttention_graphics_view_y_pos)
        Me.gpbAttention_graphics_view.Controls.Add(Me.lblAttention_graphics_view_symbol_id)
        Me.gpbAttention_graphics_view.Controls.Add(Me.txtAttention_graphics_view_x_pos)
        Me.gpbAttention_graphics_view.Controls.Add(Me.txtAttention_graphics_view_y_pos)
        Me.gpbAttention_graphics_view.Controls.Add(Me.lblAttention_graphics_view_x_pos)
        Me.gpbAttention_graphics_view.Controls.Add(Me.lblAttention_graphics_view_machine_id)
        Me.gpbAttention_graphics_view.Controls.Add(Me.dgvAttention_graphics_view)
        Me.gpbAttention_graphics_view.Location = New System.Drawing.Point(2, 36)
        Me.gpbAttention_graphics_view.Name = "gpbAttention_graphics_view"
        Me.gpbAttention_graphics_view.Size = New System.Drawing.Size(1001, 565)
        Me.gpbAttention_graphics_view.TabIndex = 139
        Me.gpbAttention_graphics_view.TabStop = False
        '
        'cmbAttention_graphics_view_machine_id
        '
        Me.cmbAttention_graphics_view_machine_id.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbAttention_graphics_view_machine_id.FormattingEnabled = true
        Me.cmbAttention_graphics_view_machine_id.Location = New System.Drawing.Point(263, 70)
    End Sub

End Class
