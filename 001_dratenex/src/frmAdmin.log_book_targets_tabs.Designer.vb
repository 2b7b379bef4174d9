Partial Class frmAdmin
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart21()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAdmin))
        Me.btnLog_book_category_save.Text = "Save new"
        Me.btnLog_book_category_save.UseVisualStyleBackColor = True
        '
        'gpbLog_book_category
        '
        Me.gpbLog_book_category.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.gpbLog_book_category.Controls.Add(Me.cbxLog_book_category_location_mandatory)
        Me.gpbLog_book_category.Controls.Add(Me.lblLog_book_category_location_mandatory)
        Me.gpbLog_book_category.Controls.Add(Me.txtLog_book_category_note)
        Me.gpbLog_book_category.Controls.Add(Me.dgvLog_book_category)
        Me.gpbLog_book_category.Controls.Add(Me.txtLog_book_category_category)
        Me.gpbLog_book_category.Controls.Add(Me.lblLog_book_category_note)
        Me.gpbLog_book_category.Controls.Add(Me.lblLog_book_category_description)
        Me.gpbLog_book_category.Controls.Add(Me.txtLog_book_category_description)
        Me.gpbLog_book_category.Controls.Add(Me.lblLog_book_category_category)
        Me.gpbLog_book_category.Location = New System.Drawing.Point(2, 44)
        Me.gpbLog_book_category.Name = "gpbLog_book_category"
        Me.gpbLog_book_category.Size = New System.Drawing.Size(1003, 560)
        Me.gpbLog_book_category.TabIndex = 145
        Me.gpbLog_book_category.TabStop = False
        '
        'cbxLog_book_category_location_mandatory
        '
        Me.cbxLog_book_category_location_mandatory.AutoSize = True
        Me.cbxLog_book_category_location_mandatory.Location = New System.Drawing.Point(250, 93)
        Me.cbxLog_book_category_location_mandatory.Name = "cbxLog_book_category_location_mandatory"
        Me.cbxLog_book_category_location_mandatory.Size = New System.Drawing.Size(15, 14)
        Me.cbxLog_book_category_location_mandatory.TabIndex = 145
        Me.cbxLog_book_category_location_mandatory.UseVisualStyleBackColor = True
        '
        'lblLog_book_category_location_mandatory
        '
        Me.lblLog_book_category_location_mandatory.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLog_book_category_location_mandatory.Location = New System.Drawing.Point(6, 91)
        Me.lblLog_book_category_location_mandatory.Name = "lblLog_book_category_location_mandatory"
        Me.lblLog_book_category_location_mandatory.Size = New System.Drawing.Size(209, 19)
        Me.lblLog_book_category_location_mandatory.TabIndex = 146
        Me.lblLog_book_category_location_mandatory.Text = "Location mandatory"
        '
        'txtLog_book_category_note
        '
        Me.txtLog_book_category_note.Location = New System.Drawing.Point(250, 67)
        Me.txtLog_book_category_note.MaxLength = 50
        Me.txtLog_book_category_note.Name = "txtLog_book_category_note"
        Me.txtLog_book_category_note.Size = New System.Drawing.Size(230, 21)
        Me.txtLog_book_category_note.TabIndex = 3
        '
        'dgvLog_book_category
        '
        Me.dgvLog_book_category.AllowUserToAddRows = False
        Me.dgvLog_book_category.AllowUserToDeleteRows = False
        Me.dgvLog_book_category.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.dgvLog_book_category.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvLog_book_category.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.dgvLog_book_category.Location = New System.Drawing.Point(3, 113)
        Me.dgvLog_book_category.MultiSelect = False
        Me.dgvLog_book_category.Name = "dgvLog_book_category"
        Me.dgvLog_book_category.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvLog_book_category.Size = New System.Drawing.Size(997, 444)
        Me.dgvLog_book_category.TabIndex = 23
        Me.dgvLog_book_category.TabStop = False
        '
        'txtLog_book_category_category
        '
        Me.txtLog_book_category_category.Location = New System.Drawing.Point(250, 15)
        Me.txtLog_book_category_category.MaxLength = 10
        Me.txtLog_book_category_category.Name = "txtLog_book_category_category"
        Me.txtLog_book_category_category.Size = New System.Drawing.Size(230, 21)
        Me.txtLog_book_category_category.TabIndex = 1
        '
        'lblLog_book_category_note
        '
        Me.lblLog_book_category_note.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLog_book_category_note.Location = New System.Drawing.Point(7, 68)
        Me.lblLog_book_category_note.Name = "lblLog_book_category_note"
        Me.lblLog_book_category_note.Size = New System.Drawing.Size(209, 19)
        Me.lblLog_book_category_note.TabIndex = 132
        Me.lblLog_book_category_note.Text = "Note"
        '
        'lblLog_book_category_description
        '
        Me.lblLog_book_category_description.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLog_book_category_description.Location = New System.Drawing.Point(6, 42)
        Me.lblLog_book_category_description.Name = "lblLog_book_category_description"
        Me.lblLog_book_category_description.Size = New System.Drawing.Size(210, 23)
        Me.lblLog_book_category_description.TabIndex = 116
        Me.lblLog_book_category_description.Text = "Description *"
        '
        'txtLog_book_category_description
        '
        Me.txtLog_book_category_description.Location = New System.Drawing.Point(250, 41)
        Me.txtLog_book_category_description.MaxLength = 50
        Me.txtLog_book_category_description.Name = "txtLog_book_category_description"
        Me.txtLog_book_category_description.Size = New System.Drawing.Size(230, 21)
        Me.txtLog_book_category_description.TabIndex = 2
        '
        'lblLog_book_category_category
        '
        Me.lblLog_book_category_category.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLog_book_category_category.Location = New System.Drawing.Point(6, 16)
        Me.lblLog_book_category_category.Name = "lblLog_book_category_category"
        Me.lblLog_book_category_category.Size = New System.Drawing.Size(105, 19)
        Me.lblLog_book_category_category.TabIndex = 86
        Me.lblLog_book_category_category.Text = "Category *"
        '
        'gpbLog_book_category_head
        '
        Me.gpbLog_book_category_head.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbLog_book_category_head.BackColor = System.Drawing.Color.Transparent
        Me.gpbLog_book_category_head.Controls.Add(Me.picLog_book_category)
        Me.gpbLog_book_category_head.Controls.Add(Me.lblLog_book_category)
        Me.gpbLog_book_category_head.Location = New System.Drawing.Point(1, 1)
        Me.gpbLog_book_category_head.Name = "gpbLog_book_category_head"
        Me.gpbLog_book_category_head.Size = New System.Drawing.Size(1002, 35)
        Me.gpbLog_book_category_head.TabIndex = 144
        Me.gpbLog_book_category_head.TabStop = False
        '
        'picLog_book_category
        '
        Me.picLog_book_category.Image = CType(resources.GetObject("picLog_book_category.Image"), System.Drawing.Image)
        Me.picLog_book_category.Location = New System.Drawing.Point(8, 8)
        Me.picLog_book_category.Name = "picLog_book_category"
        Me.picLog_book_category.Size = New System.Drawing.Size(24, 25)
        Me.picLog_book_category.TabIndex = 1
        Me.picLog_book_category.TabStop = False
        '
        'lblLog_book_category
        '
        Me.lblLog_book_category.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLog_book_category.Location = New System.Drawing.Point(34, 10)
        Me.lblLog_book_category.Name = "lblLog_book_category"
        Me.lblLog_book_category.Size = New System.Drawing.Size(460, 20)
        Me.lblLog_book_category.TabIndex = 0
        Me.lblLog_book_category.Text = "Define category"
        '
        'tabpLog_book_location
        '
        Me.tabpLog_book_location.Controls.Add(Me.TableLayoutPanel8)
        Me.tabpLog_book_location.Controls.Add(Me.gpbLog_book_location)
        Me.tabpLog_book_location.Location = New System.Drawing.Point(4, 22)
        Me.tabpLog_book_location.Name = "tabpLog_book_location"
        Me.tabpLog_book_location.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpLog_book_location.Size = New System.Drawing.Size(999, 637)
        Me.tabpLog_book_location.TabIndex = 27
        Me.tabpLog_book_location.Text = "Log book location"
        Me.tabpLog_book_location.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel8
        '
        Me.TableLayoutPanel8.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel8.ColumnCount = 2
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel8.Controls.Add(Me.gpbLog_book_location_location, 0, 0)
        Me.TableLayoutPanel8.Controls.Add(Me.gpbLog_book_location_detail, 1, 0)
        Me.TableLayoutPanel8.Location = New System.Drawing.Point(1, 40)
        Me.TableLayoutPanel8.Name = "TableLayoutPanel8"
        Me.TableLayoutPanel8.RowCount = 1
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel8.Size = New System.Drawing.Size(1006, 602)
        Me.TableLayoutPanel8.TabIndex = 146
        '
        'gpbLog_book_location_location
        '
        Me.gpbLog_book_location_location.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.gpbLog_book_location_location.Controls.Add(Me.cmbLog_book_location_category)
        Me.gpbLog_book_location_location.Controls.Add(Me.lblLog_book_location_category)
        Me.gpbLog_book_location_location.Controls.Add(Me.btnLog_book_location_update)
        Me.gpbLog_book_location_location.Controls.Add(Me.btnLog_book_location_edit)
        Me.gpbLog_book_location_location.Controls.Add(Me.btnLog_book_location_delete)
        Me.gpbLog_book_location_location.Controls.Add(Me.btnLog_book_location_save)
        Me.gpbLog_book_location_location.Controls.Add(Me.btnLog_book_location_cancel)
        Me.gpbLog_book_location_location.Controls.Add(Me.lblLog_book_location_location)
        Me.gpbLog_book_location_location.Controls.Add(Me.txtLog_book_location_location)
        Me.gpbLog_book_location_location.Controls.Add(Me.txtLog_book_location_note)
        Me.gpbLog_book_location_location.Controls.Add(Me.txtLog_book_location_description)
        Me.gpbLog_book_location_location.Controls.Add(Me.lblLog_book_location_description)
        Me.gpbLog_book_location_location.Controls.Add(Me.lblLog_book_location_note)
        Me.gpbLog_book_location_location.Controls.Add(Me.dgvLog_book_location)
        Me.gpbLog_book_location_location.Location = New System.Drawing.Point(3, 3)
        Me.gpbLog_book_location_location.Name = "gpbLog_book_location_location"
        Me.gpbLog_book_location_location.Size = New System.Drawing.Size(497, 596)
        Me.gpbLog_book_location_location.TabIndex = 129
        Me.gpbLog_book_location_location.TabStop = False
        Me.gpbLog_book_location_location.Text = "Location"
        '
        'cmbLog_book_location_category
        '
        Me.cmbLog_book_location_category.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbLog_book_location_category.FormattingEnabled = True
        Me.cmbLog_book_location_category.Location = New System.Drawing.Point(245, 97)
        Me.cmbLog_book_location_category.Name = "cmbLog_book_location_category"
        Me.cmbLog_book_location_category.Size = New System.Drawing.Size(230, 21)
        Me.cmbLog_book_location_category.TabIndex = 127
        '
        'lblLog_book_location_category
        '
        Me.lblLog_book_location_category.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLog_book_location_category.Location = New System.Drawing.Point(6, 98)
        Me.lblLog_book_location_category.Name = "lblLog_book_location_category"
        Me.lblLog_book_location_category.Size = New System.Drawing.Size(210, 23)
        Me.lblLog_book_location_category.TabIndex = 128
        Me.lblLog_book_location_category.Text = "Category"
        '
        'btnLog_book_location_update
        '
        Me.btnLog_book_location_update.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnLog_book_location_update.Location = New System.Drawing.Point(13, 568)
        Me.btnLog_book_location_update.Name = "btnLog_book_location_update"
        Me.btnLog_book_location_update.Size = New System.Drawing.Size(90, 25)
        Me.btnLog_book_location_update.TabIndex = 4
        Me.btnLog_book_location_update.Text = "Update"
        Me.btnLog_book_location_update.UseVisualStyleBackColor = True
        '
        'btnLog_book_location_edit
        '
        Me.btnLog_book_location_edit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnLog_book_location_edit.Location = New System.Drawing.Point(109, 568)
        Me.btnLog_book_location_edit.Name = "btnLog_book_location_edit"
        Me.btnLog_book_location_edit.Size = New System.Drawing.Size(90, 25)
        Me.btnLog_book_location_edit.TabIndex = 5
        Me.btnLog_book_location_edit.Text = "Edit"
        Me.btnLog_book_location_edit.UseVisualStyleBackColor = True
        '
        'btnLog_book_location_delete
        '
        Me.btnLog_book_location_delete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnLog_book_location_delete.Location = New System.Drawing.Point(205, 568)
        Me.btnLog_book_location_delete.Name = "btnLog_book_location_delete"
        Me.btnLog_book_location_delete.Size = New System.Drawing.Size(90, 25)
        Me.btnLog_book_location_delete.TabIndex = 6
        Me.btnLog_book_location_delete.Text = "Delete"
        Me.btnLog_book_location_delete.UseVisualStyleBackColor = True
        '
        'btnLog_book_location_save
        '
        Me.btnLog_book_location_save.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnLog_book_location_save.Location = New System.Drawing.Point(301, 568)
        Me.btnLog_book_location_save.Name = "btnLog_book_location_save"
        Me.btnLog_book_location_save.Size = New System.Drawing.Size(90, 25)
        Me.btnLog_book_location_save.TabIndex = 7
        Me.btnLog_book_location_save.Text = "Save new"
        Me.btnLog_book_location_save.UseVisualStyleBackColor = True
        '
        'btnLog_book_location_cancel
        '
        Me.btnLog_book_location_cancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnLog_book_location_cancel.Location = New System.Drawing.Point(397, 568)
        Me.btnLog_book_location_cancel.Name = "btnLog_book_location_cancel"
        Me.btnLog_book_location_cancel.Size = New System.Drawing.Size(90, 25)
        Me.btnLog_book_location_cancel.TabIndex = 8
        Me.btnLog_book_location_cancel.Text = "Cancel"
        Me.btnLog_book_location_cancel.UseVisualStyleBackColor = True
        '
        'lblLog_book_location_location
        '
        Me.lblLog_book_location_location.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLog_book_location_location.Location = New System.Drawing.Point(6, 20)
        Me.lblLog_book_location_location.Name = "lblLog_book_location_location"
        Me.lblLog_book_location_location.Size = New System.Drawing.Size(210, 23)
        Me.lblLog_book_location_location.TabIndex = 124
        Me.lblLog_book_location_location.Text = "Location"
        '
        'txtLog_book_location_location
        '
        Me.txtLog_book_location_location.Location = New System.Drawing.Point(245, 19)
        Me.txtLog_book_location_location.MaxLength = 10
        Me.txtLog_book_location_location.Name = "txtLog_book_location_location"
        Me.txtLog_book_location_location.Size = New System.Drawing.Size(230, 21)
        Me.txtLog_book_location_location.TabIndex = 1
        '
        'txtLog_book_location_note
        '
        Me.txtLog_book_location_note.Location = New System.Drawing.Point(245, 71)
        Me.txtLog_book_location_note.MaxLength = 50
        Me.txtLog_book_location_note.Name = "txtLog_book_location_note"
        Me.txtLog_book_location_note.Size = New System.Drawing.Size(230, 21)
        Me.txtLog_book_location_note.TabIndex = 3
        '
        'txtLog_book_location_description
        '
        Me.txtLog_book_location_description.Location = New System.Drawing.Point(245, 45)
        Me.txtLog_book_location_description.MaxLength = 50
        Me.txtLog_book_location_description.Name = "txtLog_book_location_description"
        Me.txtLog_book_location_description.Size = New System.Drawing.Size(230, 21)
        Me.txtLog_book_location_description.TabIndex = 2
        '
        'lblLog_book_location_description
        '
        Me.lblLog_book_location_description.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLog_book_location_description.Location = New System.Drawing.Point(6, 47)
        Me.lblLog_book_location_description.Name = "lblLog_book_location_description"
        Me.lblLog_book_location_description.Size = New System.Drawing.Size(209, 19)
        Me.lblLog_book_location_description.TabIndex = 125
        Me.lblLog_book_location_description.Text = "Description"
        '
        'lblLog_book_location_note
        '
        Me.lblLog_book_location_note.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLog_book_location_note.Location = New System.Drawing.Point(6, 72)
        Me.lblLog_book_location_note.Name = "lblLog_book_location_note"
        Me.lblLog_book_location_note.Size = New System.Drawing.Size(198, 19)
        Me.lblLog_book_location_note.TabIndex = 126
        Me.lblLog_book_location_note.Text = "Notes"
        '
        'dgvLog_book_location
        '
        Me.dgvLog_book_location.AllowUserToAddRows = False
        Me.dgvLog_book_location.AllowUserToDeleteRows = False
        Me.dgvLog_book_location.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.dgvLog_book_location.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvLog_book_location.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.dgvLog_book_location.Location = New System.Drawing.Point(9, 137)
        Me.dgvLog_book_location.MultiSelect = False
        Me.dgvLog_book_location.Name = "dgvLog_book_location"
        Me.dgvLog_book_location.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvLog_book_location.Size = New System.Drawing.Size(478, 410)
        Me.dgvLog_book_location.TabIndex = 77
        Me.dgvLog_book_location.TabStop = False
        '
        'gpbLog_book_location_detail
        '
        Me.gpbLog_book_location_detail.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.gpbLog_book_location_detail.Controls.Add(Me.lblLog_book_location_detail)
        Me.gpbLog_book_location_detail.Controls.Add(Me.txtLog_book_location_detail_description)
        Me.gpbLog_book_location_detail.Controls.Add(Me.txtLog_book_location_detail_notes)
        Me.gpbLog_book_location_detail.Controls.Add(Me.txtLog_book_location_detail)
        Me.gpbLog_book_location_detail.Controls.Add(Me.lblLog_book_location_detail_description)
        Me.gpbLog_book_location_detail.Controls.Add(Me.lblLog_book_location_detail_notes)
        Me.gpbLog_book_location_detail.Controls.Add(Me.btnLog_book_location_detail_update)
        Me.gpbLog_book_location_detail.Controls.Add(Me.btnLog_book_location_detail_edit)
        Me.gpbLog_book_location_detail.Controls.Add(Me.btnLog_book_location_detail_delete)
        Me.gpbLog_book_location_detail.Controls.Add(Me.btnLog_book_location_detail_save)
        Me.gpbLog_book_location_detail.Controls.Add(Me.btnLog_book_location_detail_cancel)
        Me.gpbLog_book_location_detail.Controls.Add(Me.cmbLog_book_location_detail_location)
        Me.gpbLog_book_location_detail.Controls.Add(Me.lblLog_book_location_detail_location)
        Me.gpbLog_book_location_detail.Controls.Add(Me.dgvLog_book_location_detail)
        Me.gpbLog_book_location_detail.Location = New System.Drawing.Point(506, 3)
        Me.gpbLog_book_location_detail.Name = "gpbLog_book_location_detail"
        Me.gpbLog_book_location_detail.Size = New System.Drawing.Size(497, 596)
        Me.gpbLog_book_location_detail.TabIndex = 145
        Me.gpbLog_book_location_detail.TabStop = False
        Me.gpbLog_book_location_detail.Text = "Location detail"
        '
        'lblLog_book_location_detail
        '
        Me.lblLog_book_location_detail.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLog_book_location_detail.Location = New System.Drawing.Point(6, 48)
        Me.lblLog_book_location_detail.Name = "lblLog_book_location_detail"
        Me.lblLog_book_location_detail.Size = New System.Drawing.Size(210, 23)
        Me.lblLog_book_location_detail.TabIndex = 130
        Me.lblLog_book_location_detail.Text = "Location detail"
        '
        'txtLog_book_location_detail_description
        '
        Me.txtLog_book_location_detail_description.Location = New System.Drawing.Point(257, 72)
        Me.txtLog_book_location_detail_description.MaxLength = 50
        Me.txtLog_book_location_detail_description.Name = "txtLog_book_location_detail_description"
        Me.txtLog_book_location_detail_description.Size = New System.Drawing.Size(230, 21)
        Me.txtLog_book_location_detail_description.TabIndex = 11
        '
        'txtLog_book_location_detail_notes
        '
        Me.txtLog_book_location_detail_notes.Location = New System.Drawing.Point(257, 98)
        Me.txtLog_book_location_detail_notes.MaxLength = 50
        Me.txtLog_book_location_detail_notes.Name = "txtLog_book_location_detail_notes"
        Me.txtLog_book_location_detail_notes.Size = New System.Drawing.Size(230, 21)
        Me.txtLog_book_location_detail_notes.TabIndex = 12
        '
        'txtLog_book_location_detail
        '
        Me.txtLog_book_location_detail.Location = New System.Drawing.Point(257, 46)
        Me.txtLog_book_location_detail.MaxLength = 10
        Me.txtLog_book_location_detail.Name = "txtLog_book_location_detail"
        Me.txtLog_book_location_detail.Size = New System.Drawing.Size(230, 21)
        Me.txtLog_book_location_detail.TabIndex = 10
        '
        'lblLog_book_location_detail_description
        '
        Me.lblLog_book_location_detail_description.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLog_book_location_detail_description.Location = New System.Drawing.Point(6, 73)
        Me.lblLog_book_location_detail_description.Name = "lblLog_book_location_detail_description"
        Me.lblLog_book_location_detail_description.Size = New System.Drawing.Size(209, 19)
        Me.lblLog_book_location_detail_description.TabIndex = 131
        Me.lblLog_book_location_detail_description.Text = "Description"
        '
        'lblLog_book_location_detail_notes
        '
        Me.lblLog_book_location_detail_notes.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLog_book_location_detail_notes.Location = New System.Drawing.Point(6, 99)
        Me.lblLog_book_location_detail_notes.Name = "lblLog_book_location_detail_notes"
        Me.lblLog_book_location_detail_notes.Size = New System.Drawing.Size(198, 19)
        Me.lblLog_book_location_detail_notes.TabIndex = 132
        Me.lblLog_book_location_detail_notes.Text = "Notes"
        '
        'btnLog_book_location_detail_update
        '
        Me.btnLog_book_location_detail_update.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnLog_book_location_detail_update.Location = New System.Drawing.Point(13, 570)
        Me.btnLog_book_location_detail_update.Name = "btnLog_book_location_detail_update"
        Me.btnLog_book_location_detail_update.Size = New System.Drawing.Size(90, 25)
        Me.btnLog_book_location_detail_update.TabIndex = 13
        Me.btnLog_book_location_detail_update.Text = "Update"
        Me.btnLog_book_location_detail_update.UseVisualStyleBackColor = True
        '
        'btnLog_book_location_detail_edit
        '
        Me.btnLog_book_location_detail_edit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnLog_book_location_detail_edit.Location = New System.Drawing.Point(109, 570)
        Me.btnLog_book_location_detail_edit.Name = "btnLog_book_location_detail_edit"
        Me.btnLog_book_location_detail_edit.Size = New System.Drawing.Size(90, 25)
        Me.btnLog_book_location_detail_edit.TabIndex = 14
        Me.btnLog_book_location_detail_edit.Text = "Edit"
        Me.btnLog_book_location_detail_edit.UseVisualStyleBackColor = True
        '
        'btnLog_book_location_detail_delete
        '
        Me.btnLog_book_location_detail_delete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnLog_book_location_detail_delete.Location = New System.Drawing.Point(205, 570)
        Me.btnLog_book_location_detail_delete.Name = "btnLog_book_location_detail_delete"
        Me.btnLog_book_location_detail_delete.Size = New System.Drawing.Size(90, 25)
        Me.btnLog_book_location_detail_delete.TabIndex = 15
        Me.btnLog_book_location_detail_delete.Text = "Delete"
        Me.btnLog_book_location_detail_delete.UseVisualStyleBackColor = True
        '
        'btnLog_book_location_detail_save
        '
        Me.btnLog_book_location_detail_save.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnLog_book_location_detail_save.Location = New System.Drawing.Point(301, 570)
        Me.btnLog_book_location_detail_save.Name = "btnLog_book_location_detail_save"
        Me.btnLog_book_location_detail_save.Size = New System.Drawing.Size(90, 25)
        Me.btnLog_book_location_detail_save.TabIndex = 16
        Me.btnLog_book_location_detail_save.Text = "Save new"
        Me.btnLog_book_location_detail_save.UseVisualStyleBackColor = True
        '
        'btnLog_book_location_detail_cancel
        '
        Me.btnLog_book_location_detail_cancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnLog_book_location_detail_cancel.Location = New System.Drawing.Point(397, 570)
        Me.btnLog_book_location_detail_cancel.Name = "btnLog_book_location_detail_cancel"
        Me.btnLog_book_location_detail_cancel.Size = New System.Drawing.Size(90, 25)
        Me.btnLog_book_location_detail_cancel.TabIndex = 17
        Me.btnLog_book_location_detail_cancel.Text = "Cancel"
        Me.btnLog_book_location_detail_cancel.UseVisualStyleBackColor = True
        '
        'cmbLog_book_location_detail_location
        '
        Me.cmbLog_book_location_detail_location.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbLog_book_location_detail_location.FormattingEnabled = True
        Me.cmbLog_book_location_detail_location.Location = New System.Drawing.Point(257, 20)
        Me.cmbLog_book_location_detail_location.Name = "cmbLog_book_location_detail_location"
        Me.cmbLog_book_location_detail_location.Size = New System.Drawing.Size(230, 21)
        Me.cmbLog_book_location_detail_location.TabIndex = 9
        '
        'lblLog_book_location_detail_location
        '
        Me.lblLog_book_location_detail_location.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLog_book_location_detail_location.Location = New System.Drawing.Point(6, 21)
        Me.lblLog_book_location_detail_location.Name = "lblLog_book_location_detail_location"
        Me.lblLog_book_location_detail_location.Size = New System.Drawing.Size(210, 23)
        Me.lblLog_book_location_detail_location.TabIndex = 124
        Me.lblLog_book_location_detail_location.Text = "Location"
        '
        'dgvLog_book_location_detail
        '
        Me.dgvLog_book_location_detail.AllowUserToAddRows = False
        Me.dgvLog_book_location_detail.AllowUserToDeleteRows = False
        Me.dgvLog_book_location_detail.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.dgvLog_book_location_detail.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvLog_book_location_detail.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.dgvLog_book_location_detail.Location = New System.Drawing.Point(9, 138)
        Me.dgvLog_book_location_detail.MultiSelect = False
        Me.dgvLog_book_location_detail.Name = "dgvLog_book_location_detail"
        Me.dgvLog_book_location_detail.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvLog_book_location_detail.Size = New System.Drawing.Size(478, 410)
        Me.dgvLog_book_location_detail.TabIndex = 77
        Me.dgvLog_book_location_detail.TabStop = False
        '
        'gpbLog_book_location
        '
        Me.gpbLog_book_location.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbLog_book_location.BackColor = System.Drawing.Color.Transparent
        Me.gpbLog_book_location.Controls.Add(Me.picLog_book_locations)
        Me.gpbLog_book_location.Controls.Add(Me.lblLog_book_locations)
        Me.gpbLog_book_location.Location = New System.Drawing.Point(1, 1)
        Me.gpbLog_book_location.Name = "gpbLog_book_location"
        Me.gpbLog_book_location.Size = New System.Drawing.Size(1002, 35)
        Me.gpbLog_book_location.TabIndex = 144
        Me.gpbLog_book_location.TabStop = False
        '
        'picLog_book_locations
        '
        Me.picLog_book_locations.Image = CType(resources.GetObject("picLog_book_locations.Image"), System.Drawing.Image)
        Me.picLog_book_locations.Location = New System.Drawing.Point(8, 8)
        Me.picLog_book_locations.Name = "picLog_book_locations"
        Me.picLog_book_locations.Size = New System.Drawing.Size(24, 25)
        Me.picLog_book_locations.TabIndex = 1
        Me.picLog_book_locations.TabStop = False
        '
        'lblLog_book_locations
        '
        Me.lblLog_book_locations.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLog_book_locations.Location = New System.Drawing.Point(34, 10)
        Me.lblLog_book_locations.Name = "lblLog_book_locations"
        Me.lblLog_book_locations.Size = New System.Drawing.Size(460, 20)
        Me.lblLog_book_locations.TabIndex = 0
        Me.lblLog_book_locations.Text = "Define locations"
        '
        'tabpTarget_overview
        '
        Me.tabpTarget_overview.Controls.Add(Me.btnTarget_overview_update)
        Me.tabpTarget_overview.Controls.Add(Me.btnTarget_overview_edit)
        Me.tabpTarget_overview.Controls.Add(Me.btnTarget_overview_cancel)
        Me.tabpTarget_overview.Controls.Add(Me.btnTarget_overview_delete)
        Me.tabpTarget_overview.Controls.Add(Me.btnTarget_overview_save)
        Me.tabpTarget_overview.Controls.Add(Me.gpbTarget_overview)
        Me.tabpTarget_overview.Controls.Add(Me.gpbTarget_overview_head)
        Me.tabpTarget_overview.Location = New System.Drawing.Point(4, 22)
        Me.tabpTarget_overview.Name = "tabpTarget_overview"
        Me.tabpTarget_overview.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpTarget_overview.Size = New System.Drawing.Size(999, 637)
        Me.tabpTarget_overview.TabIndex = 28
        Me.tabpTarget_overview.Text = "Target overview"
        Me.tabpTarget_overview.UseVisualStyleBackColor = True
        '
        'btnTarget_overview_update
        '
        Me.btnTarget_overview_update.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnTarget_overview_update.Location = New System.Drawing.Point(529, 610)
        Me.btnTarget_overview_update.Name = "btnTarget_overview_update"
        Me.btnTarget_overview_update.Size = New System.Drawing.Size(90, 25)
        Me.btnTarget_overview_update.TabIndex = 8
        Me.btnTarget_overview_update.Text = "Update"
        Me.btnTarget_overview_update.UseVisualStyleBackColor = True
        '
        'btnTarget_overview_edit
        '
        Me.btnTarget_overview_edit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnTarget_overview_edit.Location = New System.Drawing.Point(625, 610)
        Me.btnTarget_overview_edit.Name = "btnTarget_overview_edit"
        Me.btnTarget_overview_edit.Size = New System.Drawing.Size(90, 25)
        Me.btnTarget_overview_edit.TabIndex = 9
        Me.btnTarget_overview_edit.Text = "Edit"
        Me.btnTarget_overview_edit.UseVisualStyleBackColor = True
        '
        'btnTarget_overview_cancel
        '
        Me.btnTarget_overview_cancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnTarget_overview_cancel.Location = New System.Drawing.Point(913, 610)
        Me.btnTarget_overview_cancel.Name = "btnTarget_overview_cancel"
        Me.btnTarget_overview_cancel.Size = New System.Drawing.Size(90, 25)
        Me.btnTarget_overview_cancel.TabIndex = 12
        Me.btnTarget_overview_cancel.Text = "Cancel"
        Me.btnTarget_overview_cancel.UseVisualStyleBackColor = True
        '
        'btnTarget_overview_delete
        '
        Me.btnTarget_overview_delete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnTarget_overview_delete.Location = New System.Drawing.Point(721, 610)
        Me.btnTarget_overview_delete.Name = "btnTarget_overview_delete"
        Me.btnTarget_overview_delete.Size = New System.Drawing.Size(90, 25)
        Me.btnTarget_overview_delete.TabIndex = 10
        Me.btnTarget_overview_delete.Text = "Delete"
        Me.btnTarget_overview_delete.UseVisualStyleBackColor = True
        '
        'btnTarget_overview_save
        '
        Me.btnTarget_overview_save.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnTarget_overview_save.Location = New System.Drawing.Point(817, 610)
        Me.btnTarget_overview_save.Name = "btnTarget_overview_save"
        Me.btnTarget_overview_save.Size = New System.Drawing.Size(90, 25)
        Me.btnTarget_overview_save.TabIndex = 11
        Me.btnTarget_overview_save.Text = "Save new"
        Me.btnTarget_overview_save.UseVisualStyleBackColor = True
        '
        'gpbTarget_overview
        '
        Me.gpbTarget_overview.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.gpbTarget_overview.Controls.Add(Me.cmbTarget_overview_department2)
        Me.gpbTarget_overview.Controls.Add(Me.lblTarget_overview_department2)
        Me.gpbTarget_overview.Controls.Add(Me.cmbTarget_overview_department3)
        Me.gpbTarget_overview.Controls.Add(Me.lblTarget_overview_department3)
        Me.gpbTarget_overview.Controls.Add(Me.cmbTarget_overview_department4)
        Me.gpbTarget_overview.Controls.Add(Me.lblTarget_overview_department4)
        Me.gpbTarget_overview.Controls.Add(Me.cmbTarget_overview_department5)
        Me.gpbTarget_overview.Controls.Add(Me.lblTarget_overview_department5)
        Me.gpbTarget_overview.Controls.Add(Me.cmbTarget_overview_department1)
        Me.gpbTarget_overview.Controls.Add(Me.lblTarget_overview_description)
        Me.gpbTarget_overview.Controls.Add(Me.lblTarget_overview_department1)
        Me.gpbTarget_overview.Controls.Add(Me.txtTarget_overview_description)
        Me.gpbTarget_overview.Controls.Add(Me.txtTarget_overview_id)
        Me.gpbTarget_overview.Controls.Add(Me.lblTarget_overview_id)
        Me.gpbTarget_overview.Controls.Add(Me.dgvTarget_overview)
        Me.gpbTarget_overview.Location = New System.Drawing.Point(2, 39)
        Me.gpbTarget_overview.Name = "gpbTarget_overview"
        Me.gpbTarget_overview.Size = New System.Drawing.Size(1002, 565)
        Me.gpbTarget_overview.TabIndex = 146
        Me.gpbTarget_overview.TabStop = False
        '
        'cmbTarget_overview_department2
        '
        Me.cmbTarget_overview_department2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTarget_overview_department2.FormattingEnabled = True
        Me.cmbTarget_overview_department2.Location = New System.Drawing.Point(258, 98)
        Me.cmbTarget_overview_department2.Name = "cmbTarget_overview_department2"
        Me.cmbTarget_overview_department2.Size = New System.Drawing.Size(230, 21)
        Me.cmbTarget_overview_department2.TabIndex = 4
        '
        'lblTarget_overview_department2
        '
        Me.lblTarget_overview_department2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTarget_overview_department2.Location = New System.Drawing.Point(6, 99)
        Me.lblTarget_overview_department2.Name = "lblTarget_overview_department2"
        Me.lblTarget_overview_department2.Size = New System.Drawing.Size(210, 23)
        Me.lblTarget_overview_department2.TabIndex = 159
        Me.lblTarget_overview_department2.Text = "Department 2"
        '
        'cmbTarget_overview_department3
        '
        Me.cmbTarget_overview_department3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTarget_overview_department3.FormattingEnabled = True
        Me.cmbTarget_overview_department3.Location = New System.Drawing.Point(258, 125)
        Me.cmbTarget_overview_department3.Name = "cmbTarget_overview_department3"
        Me.cmbTarget_overview_department3.Size = New System.Drawing.Size(230, 21)
        Me.cmbTarget_overview_department3.TabIndex = 5
        '
        'lblTarget_overview_department3
        '
        Me.lblTarget_overview_department3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTarget_overview_department3.Location = New System.Drawing.Point(6, 126)
        Me.lblTarget_overview_department3.Name = "lblTarget_overview_department3"
        Me.lblTarget_overview_department3.Size = New System.Drawing.Size(210, 23)
        Me.lblTarget_overview_department3.TabIndex = 157
        Me.lblTarget_overview_department3.Text = "Department3"
        '
        'cmbTarget_overview_department4
        '
        Me.cmbTarget_overview_department4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTarget_overview_department4.FormattingEnabled = True
        Me.cmbTarget_overview_department4.Location = New System.Drawing.Point(258, 152)
        Me.cmbTarget_overview_department4.Name = "cmbTarget_overview_department4"
        Me.cmbTarget_overview_department4.Size = New System.Drawing.Size(230, 21)
        Me.cmbTarget_overview_department4.TabIndex = 6
        '
        'lblTarget_overview_department4
        '
        Me.lblTarget_overview_department4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTarget_overview_department4.Location = New System.Drawing.Point(4, 153)
        Me.lblTarget_overview_department4.Name = "lblTarget_overview_department4"
        Me.lblTarget_overview_department4.Size = New System.Drawing.Size(210, 23)
        Me.lblTarget_overview_department4.TabIndex = 155
        Me.lblTarget_overview_department4.Text = "Department 4"
        '
        'cmbTarget_overview_department5
        '
        Me.cmbTarget_overview_department5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTarget_overview_department5.FormattingEnabled = True
        Me.cmbTarget_overview_department5.Location = New System.Drawing.Point(258, 179)
        Me.cmbTarget_overview_department5.Name = "cmbTarget_overview_department5"
        Me.cmbTarget_overview_department5.Size = New System.Drawing.Size(230, 21)
        Me.cmbTarget_overview_department5.TabIndex = 7
        '
        'lblTarget_overview_department5
        '
        Me.lblTarget_overview_department5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTarget_overview_department5.Location = New System.Drawing.Point(4, 180)
        Me.lblTarget_overview_department5.Name = "lblTarget_overview_department5"
        Me.lblTarget_overview_department5.Size = New System.Drawing.Size(210, 23)
        Me.lblTarget_overview_department5.TabIndex = 153
        Me.lblTarget_overview_department5.Text = "Department 5"
        '
        'cmbTarget_overview_department1
        '
        Me.cmbTarget_overview_department1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTarget_overview_department1.FormattingEnabled = True
        Me.cmbTarget_overview_department1.Location = New System.Drawing.Point(258, 71)
        Me.cmbTarget_overview_department1.Name = "cmbTarget_overview_department1"
        Me.cmbTarget_overview_department1.Size = New System.Drawing.Size(230, 21)
        Me.cmbTarget_overview_department1.TabIndex = 3
        '
        'lblTarget_overview_description
        '
        Me.lblTarget_overview_description.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTarget_overview_description.Location = New System.Drawing.Point(6, 46)
        Me.lblTarget_overview_description.Name = "lblTarget_overview_description"
        Me.lblTarget_overview_description.Size = New System.Drawing.Size(209, 19)
        Me.lblTarget_overview_description.TabIndex = 132
        Me.lblTarget_overview_description.Text = "Description *"
        '
        'lblTarget_overview_department1
        '
        Me.lblTarget_overview_department1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTarget_overview_department1.Location = New System.Drawing.Point(6, 72)
        Me.lblTarget_overview_department1.Name = "lblTarget_overview_department1"
        Me.lblTarget_overview_department1.Size = New System.Drawing.Size(210, 23)
        Me.lblTarget_overview_department1.TabIndex = 124
        Me.lblTarget_overview_department1.Text = "Department 1 *"
        '
        'txtTarget_overview_description
        '
        Me.txtTarget_overview_description.Location = New System.Drawing.Point(258, 45)
        Me.txtTarget_overview_description.MaxLength = 50
        Me.txtTarget_overview_description.Name = "txtTarget_overview_description"
        Me.txtTarget_overview_description.Size = New System.Drawing.Size(230, 21)
        Me.txtTarget_overview_description.TabIndex = 2
        '
        'txtTarget_overview_id
        '
        Me.txtTarget_overview_id.Location = New System.Drawing.Point(258, 19)
        Me.txtTarget_overview_id.MaxLength = 5
        Me.txtTarget_overview_id.Name = "txtTarget_overview_id"
        Me.txtTarget_overview_id.Size = New System.Drawing.Size(230, 21)
        Me.txtTarget_overview_id.TabIndex = 1
        '
        'lblTarget_overview_id
        '
        Me.lblTarget_overview_id.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTarget_overview_id.Location = New System.Drawing.Point(6, 20)
        Me.lblTarget_overview_id.Name = "lblTarget_overview_id"
        Me.lblTarget_overview_id.Size = New System.Drawing.Size(209, 19)
        Me.lblTarget_overview_id.TabIndex = 125
        Me.lblTarget_overview_id.Text = "ID *"
        '
        'dgvTarget_overview
        '
        Me.dgvTarget_overview.AllowUserToAddRows = False
        Me.dgvTarget_overview.AllowUserToDeleteRows = False
        Me.dgvTarget_overview.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.dgvTarget_overview.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvTarget_overview.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.dgvTarget_overview.Location = New System.Drawing.Point(7, 233)
        Me.dgvTarget_overview.MultiSelect = False
        Me.dgvTarget_overview.Name = "dgvTarget_overview"
        Me.dgvTarget_overview.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvTarget_overview.Size = New System.Drawing.Size(989, 326)
        Me.dgvTarget_overview.TabIndex = 77
        Me.dgvTarget_overview.TabStop = False
        '
        'gpbTarget_overview_head
        '
        Me.gpbTarget_overview_head.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbTarget_overview_head.BackColor = System.Drawing.Color.Transparent
        Me.gpbTarget_overview_head.Controls.Add(Me.picTarget_overview)
        Me.gpbTarget_overview_head.Controls.Add(Me.lblTarget_overview)
        Me.gpbTarget_overview_head.Location = New System.Drawing.Point(1, 1)
        Me.gpbTarget_overview_head.Name = "gpbTarget_overview_head"
        Me.gpbTarget_overview_head.Size = New System.Drawing.Size(1002, 35)
        Me.gpbTarget_overview_head.TabIndex = 145
        Me.gpbTarget_overview_head.TabStop = False
        '
        'picTarget_overview
        '
        Me.picTarget_overview.Image = CType(resources.GetObject("picTarget_overview.Image"), System.Drawing.Image)
        Me.picTarget_overview.Location = New System.Drawing.Point(8, 8)
        Me.picTarget_overview.Name = "picTarget_overview"
        Me.picTarget_overview.Size = New System.Drawing.Size(24, 25)
        Me.picTarget_overview.TabIndex = 1
        Me.picTarget_overview.TabStop = False
        '
        'lblTarget_overview
        '
        Me.lblTarget_overview.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTarget_overview.Location = New System.Drawing.Point(34, 10)
        Me.lblTarget_overview.Name = "lblTarget_overview"
        Me.lblTarget_overview.Size = New System.Drawing.Size(460, 20)
        Me.lblTarget_overview.TabIndex = 0
        Me.lblTarget_overview.Text = "Target overview"
        '
        'tabpTarget_details
        '
        Me.tabpTarget_details.Controls.Add(Me.btnTarget_detail_update)
        Me.tabpTarget_details.Controls.Add(Me.btnTarget_detail_edit)
        Me.tabpTarget_details.Controls.Add(Me.btnTarget_detail_cancel)
        Me.tabpTarget_details.Controls.Add(Me.btnTarget_detail_delete)
        Me.tabpTarget_details.Controls.Add(Me.btnTarget_detail_save)
        Me.tabpTarget_details.Controls.Add(Me.gpbTarget_detail)
        Me.tabpTarget_details.Controls.Add(Me.gpbTarget_detail_head)
        Me.tabpTarget_details.Location = New System.Drawing.Point(4, 22)
        Me.tabpTarget_details.Name = "tabpTarget_details"
        Me.tabpTarget_details.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpTarget_details.Size = New System.Drawing.Size(999, 637)
        Me.tabpTarget_details.TabIndex = 29
        Me.tabpTarget_details.Text = "Target detail"
        Me.tabpTarget_details.UseVisualStyleBackColor = True
        '
        'btnTarget_detail_update
        '
        Me.btnTarget_detail_update.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnTarget_detail_update.Location = New System.Drawing.Point(530, 610)
        Me.btnTarget_detail_update.Name = "btnTarget_detail_update"
        Me.btnTarget_detail_update.Size = New System.Drawing.Size(90, 25)
        Me.btnTarget_detail_update.TabIndex = 7
        Me.btnTarget_detail_update.Text = "Update"
        Me.btnTarget_detail_update.UseVisualStyleBackColor = True
        '
        'btnTarget_detail_edit
        '
        Me.btnTarget_detail_edit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnTarget_detail_edit.Location = New System.Drawing.Point(626, 610)
        Me.btnTarget_detail_edit.Name = "btnTarget_detail_edit"
        Me.btnTarget_detail_edit.Size = New System.Drawing.Size(90, 25)
        Me.btnTarget_detail_edit.TabIndex = 8
        Me.btnTarget_detail_edit.Text = "Edit"
        Me.btnTarget_detail_edit.UseVisualStyleBackColor = True
        '
        'btnTarget_detail_cancel
        '
        Me.btnTarget_detail_cancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnTarget_detail_cancel.Location = New System.Drawing.Point(914, 610)
        Me.btnTarget_detail_cancel.Name = "btnTarget_detail_cancel"
        Me.btnTarget_detail_cancel.Size = New System.Drawing.Size(90, 25)
        Me.btnTarget_detail_cancel.TabIndex = 11
        Me.btnTarget_detail_cancel.Text = "Cancel"
        Me.btnTarget_detail_cancel.UseVisualStyleBackColor = True
        '
        'btnTarget_detail_delete
        '
        Me.btnTarget_detail_delete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnTarget_detail_delete.Location = New System.Drawing.Point(722, 610)
        Me.btnTarget_detail_delete.Name = "btnTarget_detail_delete"
        Me.btnTarget_detail_delete.Size = New System.Drawing.Size(90, 25)
        Me.btnTarget_detail_delete.TabIndex = 9
        Me.btnTarget_detail_delete.Text = "Delete"
        Me.btnTarget_detail_delete.UseVisualStyleBackColor = True
        '
        'btnTarget_detail_save
        '
        Me.btnTarget_detail_save.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnTarget_detail_save.Location = New System.Drawing.Point(818, 610)
        Me.btnTarget_detail_save.Name = "btnTarget_detail_save"
        Me.btnTarget_detail_save.Size = New System.Drawing.Size(90, 25)
        Me.btnTarget_detail_save.TabIndex = 10
        Me.btnTarget_detail_save.Text = "Save new"
        Me.btnTarget_detail_save.UseVisualStyleBackColor = True
        '
        'gpbTarget_detail
        '
        Me.gpbTarget_detail.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.gpbTarget_detail.Controls.Add(Me.txtTarget_detail_target_shift_length)
        Me.gpbTarget_detail.Controls.Add(Me.lblTarget_detail_target_shift_length)
        Me.gpbTarget_detail.Controls.Add(Me.dtpTarget_detail_time)
        Me.gpbTarget_detail.Controls.Add(Me.lblTarget_detail_time)
        Me.gpbTarget_detail.Controls.Add(Me.dtpTarget_detail_date)
        Me.gpbTarget_detail.Controls.Add(Me.cmbTarget_detail_shift_code)
        Me.gpbTarget_detail.Controls.Add(Me.lblTarget_detail_target_hour_scrap)
        Me.gpbTarget_detail.Controls.Add(Me.cmbTarget_detail_id)
        Me.gpbTarget_detail.Controls.Add(Me.txtTarget_detail_target_hour)
        Me.gpbTarget_detail.Controls.Add(Me.lblTarget_detail_target_hours)
        Me.gpbTarget_detail.Controls.Add(Me.txtTarget_detail_target_scrap_hour)
        Me.gpbTarget_detail.Controls.Add(Me.lblTarget_detail_shift_code)
        Me.gpbTarget_detail.Controls.Add(Me.lblTarget_detail_id)
        Me.gpbTarget_detail.Controls.Add(Me.lblTarget_detail_date)
        Me.gpbTarget_detail.Controls.Add(Me.dgvTarget_detail)
        Me.gpbTarget_detail.Location = New System.Drawing.Point(2, 39)
        Me.gpbTarget_detail.Name = "gpbTarget_detail"
        Me.gpbTarget_detail.Size = New System.Drawing.Size(1002, 565)
        Me.gpbTarget_detail.TabIndex = 147
        Me.gpbTarget_detail.TabStop = False
        '
        'txtTarget_detail_target_shift_length
        '
        Me.txtTarget_detail_target_shift_length.Location = New System.Drawing.Point(258, 172)
        Me.txtTarget_detail_target_shift_length.MaxLength = 5
        Me.txtTarget_detail_target_shift_length.Name = "txtTarget_detail_target_shift_length"
        Me.txtTarget_detail_target_shift_length.Size = New System.Drawing.Size(230, 21)
        Me.txtTarget_detail_target_shift_length.TabIndex = 160
        '
        'lblTarget_detail_target_shift_length
        '
        Me.lblTarget_detail_target_shift_length.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTarget_detail_target_shift_length.Location = New System.Drawing.Point(4, 173)
        Me.lblTarget_detail_target_shift_length.Name = "lblTarget_detail_target_shift_length"
        Me.lblTarget_detail_target_shift_length.Size = New System.Drawing.Size(210, 23)
        Me.lblTarget_detail_target_shift_length.TabIndex = 159
        Me.lblTarget_detail_target_shift_length.Text = "Shift length"
        '
        'dtpTarget_detail_time
        '
        Me.dtpTarget_detail_time.Format = System.Windows.Forms.DateTimePickerFormat.Time
        Me.dtpTarget_detail_time.Location = New System.Drawing.Point(258, 67)
        Me.dtpTarget_detail_time.Name = "dtpTarget_detail_time"
        Me.dtpTarget_detail_time.ShowUpDown = True
        Me.dtpTarget_detail_time.Size = New System.Drawing.Size(230, 21)
        Me.dtpTarget_detail_time.TabIndex = 3
        Me.dtpTarget_detail_time.Value = New Date(2008, 2, 12, 0, 0, 0, 0)
        '
        'lblTarget_detail_time
        '
        Me.lblTarget_detail_time.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTarget_detail_time.Location = New System.Drawing.Point(4, 69)
        Me.lblTarget_detail_time.Name = "lblTarget_detail_time"
        Me.lblTarget_detail_time.Size = New System.Drawing.Size(198, 19)
        Me.lblTarget_detail_time.TabIndex = 158
        Me.lblTarget_detail_time.Text = "Date"
        '
        'dtpTarget_detail_date
        '
        Me.dtpTarget_detail_date.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpTarget_detail_date.Location = New System.Drawing.Point(258, 41)
        Me.dtpTarget_detail_date.Name = "dtpTarget_detail_date"
        Me.dtpTarget_detail_date.Size = New System.Drawing.Size(230, 21)
        Me.dtpTarget_detail_date.TabIndex = 2
        Me.dtpTarget_detail_date.Value = New Date(2008, 2, 12, 0, 0, 0, 0)
        '
        'cmbTarget_detail_shift_code
        '
        Me.cmbTarget_detail_shift_code.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTarget_detail_shift_code.FormattingEnabled = True
        Me.cmbTarget_detail_shift_code.Location = New System.Drawing.Point(258, 93)
        Me.cmbTarget_detail_shift_code.Name = "cmbTarget_detail_shift_code"
        Me.cmbTarget_detail_shift_code.Size = New System.Drawing.Size(230, 21)
        Me.cmbTarget_detail_shift_code.TabIndex = 4
        '
        'lblTarget_detail_target_hour_scrap
        '
        Me.lblTarget_detail_target_hour_scrap.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTarget_detail_target_hour_scrap.Location = New System.Drawing.Point(4, 147)
        Me.lblTarget_detail_target_hour_scrap.Name = "lblTarget_detail_target_hour_scrap"
        Me.lblTarget_detail_target_hour_scrap.Size = New System.Drawing.Size(210, 23)
        Me.lblTarget_detail_target_hour_scrap.TabIndex = 155
        Me.lblTarget_detail_target_hour_scrap.Text = "Target scrap hours"
        '
        'cmbTarget_detail_id
        '
        Me.cmbTarget_detail_id.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTarget_detail_id.FormattingEnabled = True
        Me.cmbTarget_detail_id.Location = New System.Drawing.Point(258, 14)
        Me.cmbTarget_detail_id.Name = "cmbTarget_detail_id"
        Me.cmbTarget_detail_id.Size = New System.Drawing.Size(230, 21)
        Me.cmbTarget_detail_id.TabIndex = 1
        '
        'txtTarget_detail_target_hour
        '
        Me.txtTarget_detail_target_hour.Location = New System.Drawing.Point(258, 120)
        Me.txtTarget_detail_target_hour.MaxLength = 5
        Me.txtTarget_detail_target_hour.Name = "txtTarget_detail_target_hour"
        Me.txtTarget_detail_target_hour.Size = New System.Drawing.Size(230, 21)
        Me.txtTarget_detail_target_hour.TabIndex = 5
        '
        'lblTarget_detail_target_hours
        '
        Me.lblTarget_detail_target_hours.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTarget_detail_target_hours.Location = New System.Drawing.Point(4, 121)
        Me.lblTarget_detail_target_hours.Name = "lblTarget_detail_target_hours"
        Me.lblTarget_detail_target_hours.Size = New System.Drawing.Size(209, 19)
        Me.lblTarget_detail_target_hours.TabIndex = 132
        Me.lblTarget_detail_target_hours.Text = "Target hours"
        '
        'txtTarget_detail_target_scrap_hour
        '
        Me.txtTarget_detail_target_scrap_hour.Location = New System.Drawing.Point(258, 146)
        Me.txtTarget_detail_target_scrap_hour.MaxLength = 5
        Me.txtTarget_detail_target_scrap_hour.Name = "txtTarget_detail_target_scrap_hour"
        Me.txtTarget_detail_target_scrap_hour.Size = New System.Drawing.Size(230, 21)
        Me.txtTarget_detail_target_scrap_hour.TabIndex = 6
        '
        'lblTarget_detail_shift_code
        '
        Me.lblTarget_detail_shift_code.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTarget_detail_shift_code.Location = New System.Drawing.Point(4, 94)
        Me.lblTarget_detail_shift_code.Name = "lblTarget_detail_shift_code"
        Me.lblTarget_detail_shift_code.Size = New System.Drawing.Size(209, 19)
        Me.lblTarget_detail_shift_code.TabIndex = 128
        Me.lblTarget_detail_shift_code.Text = "Shift"
        '
        'lblTarget_detail_id
        '
        Me.lblTarget_detail_id.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTarget_detail_id.Location = New System.Drawing.Point(6, 16)
        Me.lblTarget_detail_id.Name = "lblTarget_detail_id"
        Me.lblTarget_detail_id.Size = New System.Drawing.Size(210, 23)
        Me.lblTarget_detail_id.TabIndex = 124
        Me.lblTarget_detail_id.Text = "ID *"
        '
        'lblTarget_detail_date
        '
        Me.lblTarget_detail_date.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTarget_detail_date.Location = New System.Drawing.Point(4, 43)
        Me.lblTarget_detail_date.Name = "lblTarget_detail_date"
        Me.lblTarget_detail_date.Size = New System.Drawing.Size(198, 19)
        Me.lblTarget_detail_date.TabIndex = 126
        Me.lblTarget_detail_date.Text = "Date"
        '
        'dgvTarget_detail
        '
        Me.dgvTarget_detail.AllowUserToAddRows = False
        Me.dgvTarget_detail.AllowUserToDeleteRows = False
        Me.dgvTarget_detail.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.dgvTarget_detail.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvTarget_detail.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.dgvTarget_detail.Location = New System.Drawing.Point(7, 199)
        Me.dgvTarget_detail.MultiSelect = False
        Me.dgvTarget_detail.Name = "dgvTarget_detail"
        Me.dgvTarget_detail.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvTarget_detail.Size = New System.Drawing.Size(989, 360)
        Me.dgvTarget_detail.TabIndex = 77
        Me.dgvTarget_detail.TabStop = False
        '
        'gpbTarget_detail_head
        '
        Me.gpbTarget_detail_head.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbTarget_detail_head.BackColor = System.Drawing.Color.Transparent
        Me.gpbTarget_detail_head.Controls.Add(Me.picTarget_detail)
        Me.gpbTarget_detail_head.Controls.Add(Me.lblTarget_detail)
        Me.gpbTarget_detail_head.Location = New System.Drawing.Point(1, 1)
        Me.gpbTarget_detail_head.Name = "gpbTarget_detail_head"
        Me.gpbTarget_detail_head.Size = New System.Drawing.Size(1002, 35)
        Me.gpbTarget_detail_head.TabIndex = 146
        Me.gpbTarget_detail_head.TabStop = False
        '
        'picTarget_detail
        '
        Me.picTarget_detail.Image = CType(resources.GetObject("picTarget_detail.Image"), System.Drawing.Image)
        Me.picTarget_detail.Location = New System.Drawing.Point(8, 8)
        Me.picTarget_detail.Name = "picTarget_detail"
        Me.picTarget_detail.Size = New System.Drawing.Size(24, 25)
        Me.picTarget_detail.TabIndex = 1
        Me.picTarget_detail.TabStop = False
        '
        'lblTarget_detail
        '
        Me.lblTarget_detail.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTarget_detail.Location = New System.Drawing.Point(34, 10)
        Me.lblTarget_detail.Name = "lblTarget_detail"
        Me.lblTarget_detail.Size = New System.Drawing.Size(460, 20)
        Me.lblTarget_detail.TabIndex = 0
        Me.lblTarget_detail.Text = "Target detail"
        '
        'tabpMachine_priority
        '
        Me.tabpMachine_priority.Controls.Add(Me.btnMachine_priority_update)
        Me.tabpMachine_priority.Controls.Add(Me.btnMachine_priority_edit)
        Me.tabpMachine_priority.Controls.Add(Me.btnMachine_priority_delete)
        Me.tabpMachine_priority.Controls.Add(Me.btnMachine_priority_save)
        Me.tabpMachine_priority.Controls.Add(Me.btnMachine_priority_cancel)
        Me.tabpMachine_priority.Controls.Add(Me.gpbMachine_priority_head)
        Me.tabpMachine_priority.Controls.Add(Me.gpbMachine_priority)
    End Sub

End Class
