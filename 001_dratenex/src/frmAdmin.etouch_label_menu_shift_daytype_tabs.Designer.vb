Partial Class frmAdmin
    Inherits DevExpress.XtraEditors.XtraForm

    'LƯU Ý: Thủ tục sau là bắt buộc đối với Trình thiết kế Windows Forms
    'Có thể sửa đổi nó bằng cách sử dụng Trình thiết kế Windows Form.  
    'Không thay đổi nó bằng cách sử dụng trình soạn thảo mã.

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart9()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAdmin))
        '
        'cmbeTouch_printer_choice
        '
        Me.cmbeTouch_printer_choice.Location = New System.Drawing.Point(250, 93)
        Me.cmbeTouch_printer_choice.Name = "cmbeTouch_printer_choice"
        Me.cmbeTouch_printer_choice.Size = New System.Drawing.Size(230, 21)
        Me.cmbeTouch_printer_choice.TabIndex = 123
        '
        'lbleTouch_printer_choice
        '
        Me.lbleTouch_printer_choice.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbleTouch_printer_choice.Location = New System.Drawing.Point(6, 94)
        Me.lbleTouch_printer_choice.Name = "lbleTouch_printer_choice"
        Me.lbleTouch_printer_choice.Size = New System.Drawing.Size(198, 19)
        Me.lbleTouch_printer_choice.TabIndex = 122
        Me.lbleTouch_printer_choice.Text = "Choice"
        '
        'dgveTouch_printers
        '
        Me.dgveTouch_printers.AllowUserToAddRows = False
        Me.dgveTouch_printers.AllowUserToDeleteRows = False
        Me.dgveTouch_printers.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgveTouch_printers.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgveTouch_printers.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.dgveTouch_printers.Location = New System.Drawing.Point(2, 120)
        Me.dgveTouch_printers.MultiSelect = False
        Me.dgveTouch_printers.Name = "dgveTouch_printers"
        Me.dgveTouch_printers.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgveTouch_printers.Size = New System.Drawing.Size(997, 437)
        Me.dgveTouch_printers.TabIndex = 43
        Me.dgveTouch_printers.TabStop = False
        '
        'lbleTouch_printer_description
        '
        Me.lbleTouch_printer_description.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbleTouch_printer_description.Location = New System.Drawing.Point(6, 68)
        Me.lbleTouch_printer_description.Name = "lbleTouch_printer_description"
        Me.lbleTouch_printer_description.Size = New System.Drawing.Size(198, 19)
        Me.lbleTouch_printer_description.TabIndex = 120
        Me.lbleTouch_printer_description.Text = "Description"
        '
        'lbleTouch_printer_name
        '
        Me.lbleTouch_printer_name.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbleTouch_printer_name.Location = New System.Drawing.Point(6, 43)
        Me.lbleTouch_printer_name.Name = "lbleTouch_printer_name"
        Me.lbleTouch_printer_name.Size = New System.Drawing.Size(209, 19)
        Me.lbleTouch_printer_name.TabIndex = 118
        Me.lbleTouch_printer_name.Text = "Name *"
        '
        'txteTouch_printer_name
        '
        Me.txteTouch_printer_name.Location = New System.Drawing.Point(250, 41)
        Me.txteTouch_printer_name.MaxLength = 100
        Me.txteTouch_printer_name.Name = "txteTouch_printer_name"
        Me.txteTouch_printer_name.Size = New System.Drawing.Size(230, 21)
        Me.txteTouch_printer_name.TabIndex = 41
        '
        'lbleTouch_printer_no
        '
        Me.lbleTouch_printer_no.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbleTouch_printer_no.Location = New System.Drawing.Point(6, 16)
        Me.lbleTouch_printer_no.Name = "lbleTouch_printer_no"
        Me.lbleTouch_printer_no.Size = New System.Drawing.Size(210, 23)
        Me.lbleTouch_printer_no.TabIndex = 116
        Me.lbleTouch_printer_no.Text = "Printer no *"
        '
        'txteTouch_printer_description
        '
        Me.txteTouch_printer_description.Location = New System.Drawing.Point(250, 67)
        Me.txteTouch_printer_description.MaxLength = 50
        Me.txteTouch_printer_description.Name = "txteTouch_printer_description"
        Me.txteTouch_printer_description.Size = New System.Drawing.Size(230, 21)
        Me.txteTouch_printer_description.TabIndex = 42
        '
        'txteTouch_printer_no
        '
        Me.txteTouch_printer_no.Location = New System.Drawing.Point(250, 15)
        Me.txteTouch_printer_no.Name = "txteTouch_printer_no"
        Me.txteTouch_printer_no.Size = New System.Drawing.Size(230, 21)
        Me.txteTouch_printer_no.TabIndex = 40
        '
        'gpbeTouch_printers_head
        '
        Me.gpbeTouch_printers_head.BackColor = System.Drawing.Color.Transparent
        Me.gpbeTouch_printers_head.Controls.Add(Me.piceTouch_printers)
        Me.gpbeTouch_printers_head.Controls.Add(Me.lbleTouch_printers_head)
        Me.gpbeTouch_printers_head.Location = New System.Drawing.Point(1, 1)
        Me.gpbeTouch_printers_head.Name = "gpbeTouch_printers_head"
        Me.gpbeTouch_printers_head.Size = New System.Drawing.Size(1002, 35)
        Me.gpbeTouch_printers_head.TabIndex = 75
        Me.gpbeTouch_printers_head.TabStop = False
        '
        'piceTouch_printers
        '
        Me.piceTouch_printers.Image = CType(resources.GetObject("piceTouch_printers.Image"), System.Drawing.Image)
        Me.piceTouch_printers.Location = New System.Drawing.Point(8, 8)
        Me.piceTouch_printers.Name = "piceTouch_printers"
        Me.piceTouch_printers.Size = New System.Drawing.Size(24, 25)
        Me.piceTouch_printers.TabIndex = 1
        Me.piceTouch_printers.TabStop = False
        '
        'lbleTouch_printers_head
        '
        Me.lbleTouch_printers_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbleTouch_printers_head.Location = New System.Drawing.Point(34, 10)
        Me.lbleTouch_printers_head.Name = "lbleTouch_printers_head"
        Me.lbleTouch_printers_head.Size = New System.Drawing.Size(460, 20)
        Me.lbleTouch_printers_head.TabIndex = 0
        Me.lbleTouch_printers_head.Text = "Define eTouch printers"
        '
        'tabpeTouch_label_types
        '
        Me.tabpeTouch_label_types.Controls.Add(Me.btneTouch_label_types_update)
        Me.tabpeTouch_label_types.Controls.Add(Me.btneTouch_label_types_edit)
        Me.tabpeTouch_label_types.Controls.Add(Me.btneTouch_label_types_delete)
        Me.tabpeTouch_label_types.Controls.Add(Me.btneTouch_label_types_save)
        Me.tabpeTouch_label_types.Controls.Add(Me.btneTouch_label_types_cancel)
        Me.tabpeTouch_label_types.Controls.Add(Me.gpbeTouch_label_types)
        Me.tabpeTouch_label_types.Controls.Add(Me.gpbeTouch_label_types_head)
        Me.tabpeTouch_label_types.Location = New System.Drawing.Point(4, 22)
        Me.tabpeTouch_label_types.Name = "tabpeTouch_label_types"
        Me.tabpeTouch_label_types.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpeTouch_label_types.Size = New System.Drawing.Size(999, 637)
        Me.tabpeTouch_label_types.TabIndex = 60
        Me.tabpeTouch_label_types.Text = "eTouch label types"
        Me.tabpeTouch_label_types.UseVisualStyleBackColor = True
        '
        'btneTouch_label_types_update
        '
        Me.btneTouch_label_types_update.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btneTouch_label_types_update.Location = New System.Drawing.Point(529, 606)
        Me.btneTouch_label_types_update.Name = "btneTouch_label_types_update"
        Me.btneTouch_label_types_update.Size = New System.Drawing.Size(90, 25)
        Me.btneTouch_label_types_update.TabIndex = 89
        Me.btneTouch_label_types_update.Text = "Update"
        Me.btneTouch_label_types_update.UseVisualStyleBackColor = True
        '
        'btneTouch_label_types_edit
        '
        Me.btneTouch_label_types_edit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btneTouch_label_types_edit.Location = New System.Drawing.Point(625, 606)
        Me.btneTouch_label_types_edit.Name = "btneTouch_label_types_edit"
        Me.btneTouch_label_types_edit.Size = New System.Drawing.Size(90, 25)
        Me.btneTouch_label_types_edit.TabIndex = 90
        Me.btneTouch_label_types_edit.Text = "Edit"
        Me.btneTouch_label_types_edit.UseVisualStyleBackColor = True
        '
        'btneTouch_label_types_delete
        '
        Me.btneTouch_label_types_delete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btneTouch_label_types_delete.Location = New System.Drawing.Point(721, 606)
        Me.btneTouch_label_types_delete.Name = "btneTouch_label_types_delete"
        Me.btneTouch_label_types_delete.Size = New System.Drawing.Size(90, 25)
        Me.btneTouch_label_types_delete.TabIndex = 91
        Me.btneTouch_label_types_delete.Text = "Delete"
        Me.btneTouch_label_types_delete.UseVisualStyleBackColor = True
        '
        'btneTouch_label_types_save
        '
        Me.btneTouch_label_types_save.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btneTouch_label_types_save.Location = New System.Drawing.Point(817, 606)
        Me.btneTouch_label_types_save.Name = "btneTouch_label_types_save"
        Me.btneTouch_label_types_save.Size = New System.Drawing.Size(90, 25)
        Me.btneTouch_label_types_save.TabIndex = 92
        Me.btneTouch_label_types_save.Text = "Save new"
        Me.btneTouch_label_types_save.UseVisualStyleBackColor = True
        '
        'btneTouch_label_types_cancel
        '
        Me.btneTouch_label_types_cancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btneTouch_label_types_cancel.Location = New System.Drawing.Point(913, 606)
        Me.btneTouch_label_types_cancel.Name = "btneTouch_label_types_cancel"
        Me.btneTouch_label_types_cancel.Size = New System.Drawing.Size(90, 25)
        Me.btneTouch_label_types_cancel.TabIndex = 93
        Me.btneTouch_label_types_cancel.Text = "Cancel"
        Me.btneTouch_label_types_cancel.UseVisualStyleBackColor = True
        '
        'gpbeTouch_label_types
        '
        Me.gpbeTouch_label_types.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbeTouch_label_types.Controls.Add(Me.txteTouch_label_types_path)
        Me.gpbeTouch_label_types.Controls.Add(Me.btneTouch_label_types_path)
        Me.gpbeTouch_label_types.Controls.Add(Me.cmbeTouch_label_types_selection_types)
        Me.gpbeTouch_label_types.Controls.Add(Me.lbleTouch_label_types_path)
        Me.gpbeTouch_label_types.Controls.Add(Me.dgveTouch_label_types)
        Me.gpbeTouch_label_types.Controls.Add(Me.lbleTouch_label_types_selection_types)
        Me.gpbeTouch_label_types.Controls.Add(Me.lbleTouch_label_types_description)
        Me.gpbeTouch_label_types.Controls.Add(Me.txteTouch_label_types_description)
        Me.gpbeTouch_label_types.Controls.Add(Me.lbleTouch_label_types_code)
        Me.gpbeTouch_label_types.Controls.Add(Me.txteTouch_label_types_code)
        Me.gpbeTouch_label_types.Location = New System.Drawing.Point(2, 37)
        Me.gpbeTouch_label_types.Name = "gpbeTouch_label_types"
        Me.gpbeTouch_label_types.Size = New System.Drawing.Size(1003, 563)
        Me.gpbeTouch_label_types.TabIndex = 88
        Me.gpbeTouch_label_types.TabStop = False
        '
        'txteTouch_label_types_path
        '
        Me.txteTouch_label_types_path.Location = New System.Drawing.Point(250, 96)
        Me.txteTouch_label_types_path.MaxLength = 100
        Me.txteTouch_label_types_path.Name = "txteTouch_label_types_path"
        Me.txteTouch_label_types_path.Size = New System.Drawing.Size(230, 21)
        Me.txteTouch_label_types_path.TabIndex = 125
        '
        'btneTouch_label_types_path
        '
        Me.btneTouch_label_types_path.Location = New System.Drawing.Point(486, 93)
        Me.btneTouch_label_types_path.Name = "btneTouch_label_types_path"
        Me.btneTouch_label_types_path.Size = New System.Drawing.Size(90, 25)
        Me.btneTouch_label_types_path.TabIndex = 124
        Me.btneTouch_label_types_path.Text = "Path"
        Me.btneTouch_label_types_path.UseVisualStyleBackColor = True
        '
        'cmbeTouch_label_types_selection_types
        '
        Me.cmbeTouch_label_types_selection_types.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbeTouch_label_types_selection_types.FormattingEnabled = True
        Me.cmbeTouch_label_types_selection_types.Location = New System.Drawing.Point(250, 67)
        Me.cmbeTouch_label_types_selection_types.Name = "cmbeTouch_label_types_selection_types"
        Me.cmbeTouch_label_types_selection_types.Size = New System.Drawing.Size(230, 21)
        Me.cmbeTouch_label_types_selection_types.TabIndex = 123
        '
        'lbleTouch_label_types_path
        '
        Me.lbleTouch_label_types_path.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbleTouch_label_types_path.Location = New System.Drawing.Point(6, 97)
        Me.lbleTouch_label_types_path.Name = "lbleTouch_label_types_path"
        Me.lbleTouch_label_types_path.Size = New System.Drawing.Size(198, 19)
        Me.lbleTouch_label_types_path.TabIndex = 122
        Me.lbleTouch_label_types_path.Text = "Path"
        '
        'dgveTouch_label_types
        '
        Me.dgveTouch_label_types.AllowUserToAddRows = False
        Me.dgveTouch_label_types.AllowUserToDeleteRows = False
        Me.dgveTouch_label_types.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgveTouch_label_types.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgveTouch_label_types.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.dgveTouch_label_types.Location = New System.Drawing.Point(2, 124)
        Me.dgveTouch_label_types.MultiSelect = False
        Me.dgveTouch_label_types.Name = "dgveTouch_label_types"
        Me.dgveTouch_label_types.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgveTouch_label_types.Size = New System.Drawing.Size(997, 433)
        Me.dgveTouch_label_types.TabIndex = 43
        Me.dgveTouch_label_types.TabStop = False
        '
        'lbleTouch_label_types_selection_types
        '
        Me.lbleTouch_label_types_selection_types.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbleTouch_label_types_selection_types.Location = New System.Drawing.Point(6, 68)
        Me.lbleTouch_label_types_selection_types.Name = "lbleTouch_label_types_selection_types"
        Me.lbleTouch_label_types_selection_types.Size = New System.Drawing.Size(198, 19)
        Me.lbleTouch_label_types_selection_types.TabIndex = 120
        Me.lbleTouch_label_types_selection_types.Text = "Selection type"
        '
        'lbleTouch_label_types_description
        '
        Me.lbleTouch_label_types_description.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbleTouch_label_types_description.Location = New System.Drawing.Point(6, 43)
        Me.lbleTouch_label_types_description.Name = "lbleTouch_label_types_description"
        Me.lbleTouch_label_types_description.Size = New System.Drawing.Size(209, 19)
        Me.lbleTouch_label_types_description.TabIndex = 118
        Me.lbleTouch_label_types_description.Text = "Description *"
        '
        'txteTouch_label_types_description
        '
        Me.txteTouch_label_types_description.Location = New System.Drawing.Point(250, 41)
        Me.txteTouch_label_types_description.MaxLength = 100
        Me.txteTouch_label_types_description.Name = "txteTouch_label_types_description"
        Me.txteTouch_label_types_description.Size = New System.Drawing.Size(230, 21)
        Me.txteTouch_label_types_description.TabIndex = 41
        '
        'lbleTouch_label_types_code
        '
        Me.lbleTouch_label_types_code.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbleTouch_label_types_code.Location = New System.Drawing.Point(6, 16)
        Me.lbleTouch_label_types_code.Name = "lbleTouch_label_types_code"
        Me.lbleTouch_label_types_code.Size = New System.Drawing.Size(210, 23)
        Me.lbleTouch_label_types_code.TabIndex = 116
        Me.lbleTouch_label_types_code.Text = "Code *"
        '
        'txteTouch_label_types_code
        '
        Me.txteTouch_label_types_code.Location = New System.Drawing.Point(250, 15)
        Me.txteTouch_label_types_code.Name = "txteTouch_label_types_code"
        Me.txteTouch_label_types_code.Size = New System.Drawing.Size(230, 21)
        Me.txteTouch_label_types_code.TabIndex = 40
        '
        'gpbeTouch_label_types_head
        '
        Me.gpbeTouch_label_types_head.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbeTouch_label_types_head.BackColor = System.Drawing.Color.Transparent
        Me.gpbeTouch_label_types_head.Controls.Add(Me.piceTouch_label_types)
        Me.gpbeTouch_label_types_head.Controls.Add(Me.lbleTouch_label_types_head)
        Me.gpbeTouch_label_types_head.Location = New System.Drawing.Point(1, 1)
        Me.gpbeTouch_label_types_head.Name = "gpbeTouch_label_types_head"
        Me.gpbeTouch_label_types_head.Size = New System.Drawing.Size(1002, 35)
        Me.gpbeTouch_label_types_head.TabIndex = 76
        Me.gpbeTouch_label_types_head.TabStop = False
        '
        'piceTouch_label_types
        '
        Me.piceTouch_label_types.Image = CType(resources.GetObject("piceTouch_label_types.Image"), System.Drawing.Image)
        Me.piceTouch_label_types.Location = New System.Drawing.Point(8, 8)
        Me.piceTouch_label_types.Name = "piceTouch_label_types"
        Me.piceTouch_label_types.Size = New System.Drawing.Size(24, 25)
        Me.piceTouch_label_types.TabIndex = 1
        Me.piceTouch_label_types.TabStop = False
        '
        'lbleTouch_label_types_head
        '
        Me.lbleTouch_label_types_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbleTouch_label_types_head.Location = New System.Drawing.Point(34, 10)
        Me.lbleTouch_label_types_head.Name = "lbleTouch_label_types_head"
        Me.lbleTouch_label_types_head.Size = New System.Drawing.Size(460, 20)
        Me.lbleTouch_label_types_head.TabIndex = 0
        Me.lbleTouch_label_types_head.Text = "Define eTouch label types"
        '
        'tabpeTouch_menu
        '
        Me.tabpeTouch_menu.Controls.Add(Me.gpbeTouch_menu)
        Me.tabpeTouch_menu.Controls.Add(Me.btneTouch_menu_update)
        Me.tabpeTouch_menu.Controls.Add(Me.btneTouch_menu_edit)
        Me.tabpeTouch_menu.Controls.Add(Me.btneTouch_menu_cancel)
        Me.tabpeTouch_menu.Controls.Add(Me.gpbeTouch_menu_head)
        Me.tabpeTouch_menu.Controls.Add(Me.cbxeTouch_menu_consumption_tool)
        Me.tabpeTouch_menu.Controls.Add(Me.lbleTouch_menu_consumption_tool)
        Me.tabpeTouch_menu.Location = New System.Drawing.Point(4, 22)
        Me.tabpeTouch_menu.Name = "tabpeTouch_menu"
        Me.tabpeTouch_menu.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpeTouch_menu.Size = New System.Drawing.Size(999, 637)
        Me.tabpeTouch_menu.TabIndex = 41
        Me.tabpeTouch_menu.Text = "eTouch menu"
        Me.tabpeTouch_menu.UseVisualStyleBackColor = True
        '
        'gpbeTouch_menu
        '
        Me.gpbeTouch_menu.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbeTouch_menu.Controls.Add(Me.TableLayoutPanel31)
        Me.gpbeTouch_menu.Controls.Add(Me.cbxeTouch_menu_show_order)
        Me.gpbeTouch_menu.Controls.Add(Me.lbleTouch_menu_show_order)
        Me.gpbeTouch_menu.Controls.Add(Me.cmbeTouch_menu_machine)
        Me.gpbeTouch_menu.Controls.Add(Me.lbleTouch_menu_machine)
        Me.gpbeTouch_menu.Controls.Add(Me.dgveTouch_menu)
        Me.gpbeTouch_menu.Location = New System.Drawing.Point(2, 40)
        Me.gpbeTouch_menu.Name = "gpbeTouch_menu"
        Me.gpbeTouch_menu.Size = New System.Drawing.Size(1003, 563)
        Me.gpbeTouch_menu.TabIndex = 152
        Me.gpbeTouch_menu.TabStop = False
        '
        'TableLayoutPanel31
        '
        Me.TableLayoutPanel31.ColumnCount = 4
        Me.TableLayoutPanel31.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel31.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.TableLayoutPanel31.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel31.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.TableLayoutPanel31.Controls.Add(Me.lbleTouch_menu_stop_reason, 0, 0)
        Me.TableLayoutPanel31.Controls.Add(Me.cbxeTouch_menu_part_question, 3, 4)
        Me.TableLayoutPanel31.Controls.Add(Me.cbxeTouch_menu_stop_reason, 1, 0)
        Me.TableLayoutPanel31.Controls.Add(Me.lbleTouch_menu_part_question, 2, 4)
        Me.TableLayoutPanel31.Controls.Add(Me.lbleTouch_menu_scrap, 0, 1)
        Me.TableLayoutPanel31.Controls.Add(Me.cbxeTouch_menu_scrap, 1, 1)
        Me.TableLayoutPanel31.Controls.Add(Me.lbleTouch_menu_print, 0, 2)
        Me.TableLayoutPanel31.Controls.Add(Me.cbxeTouch_menu_friend, 3, 3)
        Me.TableLayoutPanel31.Controls.Add(Me.cbxeTouch_menu_print, 1, 2)
        Me.TableLayoutPanel31.Controls.Add(Me.lbleTouch_menu_friend, 2, 3)
        Me.TableLayoutPanel31.Controls.Add(Me.lbleTouch_menu_machine_list, 0, 3)
        Me.TableLayoutPanel31.Controls.Add(Me.cbxeTouch_menu_label, 3, 2)
        Me.TableLayoutPanel31.Controls.Add(Me.cbxeTouch_menu_machine_list, 1, 3)
        Me.TableLayoutPanel31.Controls.Add(Me.lbleTouch_menu_statistics, 0, 4)
        Me.TableLayoutPanel31.Controls.Add(Me.cbxeTouch_menu_traceability, 3, 1)
        Me.TableLayoutPanel31.Controls.Add(Me.cbxeTouch_menu_statistics, 1, 4)
        Me.TableLayoutPanel31.Controls.Add(Me.lbleTouch_menu_traceability, 2, 1)
        Me.TableLayoutPanel31.Controls.Add(Me.lbleTouch_menu_overview, 0, 5)
        Me.TableLayoutPanel31.Controls.Add(Me.cbxeTouch_menu_document, 3, 0)
        Me.TableLayoutPanel31.Controls.Add(Me.cbxeTouch_menu_overview, 1, 5)
        Me.TableLayoutPanel31.Controls.Add(Me.lbleTouch_menu_document, 2, 0)
        Me.TableLayoutPanel31.Controls.Add(Me.lbleTouch_menu_notes, 0, 6)
        Me.TableLayoutPanel31.Controls.Add(Me.cbxeTouch_menu_good_qty, 1, 9)
        Me.TableLayoutPanel31.Controls.Add(Me.cbxeTouch_menu_notes, 1, 6)
        Me.TableLayoutPanel31.Controls.Add(Me.lbleTouch_menu_good_qty, 0, 9)
        Me.TableLayoutPanel31.Controls.Add(Me.lbleTouch_menu_other, 0, 7)
        Me.TableLayoutPanel31.Controls.Add(Me.cbxeTouch_menu_material, 1, 8)
        Me.TableLayoutPanel31.Controls.Add(Me.cbxeTouch_menu_other, 1, 7)
        Me.TableLayoutPanel31.Controls.Add(Me.lbleTouch_menu_material, 0, 8)
        Me.TableLayoutPanel31.Controls.Add(Me.lbleTouch_menu_label, 2, 2)
        Me.TableLayoutPanel31.Location = New System.Drawing.Point(9, 58)
        Me.TableLayoutPanel31.Name = "TableLayoutPanel31"
        Me.TableLayoutPanel31.RowCount = 10
        Me.TableLayoutPanel31.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel31.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel31.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel31.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel31.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel31.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel31.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel31.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel31.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel31.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel31.Size = New System.Drawing.Size(602, 174)
        Me.TableLayoutPanel31.TabIndex = 189
        '
        'lbleTouch_menu_stop_reason
        '
        Me.lbleTouch_menu_stop_reason.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbleTouch_menu_stop_reason.Location = New System.Drawing.Point(3, 0)
        Me.lbleTouch_menu_stop_reason.Name = "lbleTouch_menu_stop_reason"
        Me.lbleTouch_menu_stop_reason.Size = New System.Drawing.Size(209, 17)
        Me.lbleTouch_menu_stop_reason.TabIndex = 149
        Me.lbleTouch_menu_stop_reason.Text = "Stopreason menu"
        '
        'cbxeTouch_menu_part_question
        '
        Me.cbxeTouch_menu_part_question.AutoSize = True
        Me.cbxeTouch_menu_part_question.Location = New System.Drawing.Point(573, 71)
        Me.cbxeTouch_menu_part_question.Name = "cbxeTouch_menu_part_question"
        Me.cbxeTouch_menu_part_question.Size = New System.Drawing.Size(15, 11)
        Me.cbxeTouch_menu_part_question.TabIndex = 187
        Me.cbxeTouch_menu_part_question.UseVisualStyleBackColor = True
        '
        'cbxeTouch_menu_stop_reason
        '
        Me.cbxeTouch_menu_stop_reason.AutoSize = True
        Me.cbxeTouch_menu_stop_reason.Location = New System.Drawing.Point(272, 3)
        Me.cbxeTouch_menu_stop_reason.Name = "cbxeTouch_menu_stop_reason"
        Me.cbxeTouch_menu_stop_reason.Size = New System.Drawing.Size(15, 11)
        Me.cbxeTouch_menu_stop_reason.TabIndex = 10
        Me.cbxeTouch_menu_stop_reason.UseVisualStyleBackColor = True
        '
        'lbleTouch_menu_part_question
        '
        Me.lbleTouch_menu_part_question.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbleTouch_menu_part_question.Location = New System.Drawing.Point(304, 68)
        Me.lbleTouch_menu_part_question.Name = "lbleTouch_menu_part_question"
        Me.lbleTouch_menu_part_question.Size = New System.Drawing.Size(209, 17)
        Me.lbleTouch_menu_part_question.TabIndex = 188
        Me.lbleTouch_menu_part_question.Text = "Part question menu"
        '
        'lbleTouch_menu_scrap
        '
        Me.lbleTouch_menu_scrap.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbleTouch_menu_scrap.Location = New System.Drawing.Point(3, 17)
        Me.lbleTouch_menu_scrap.Name = "lbleTouch_menu_scrap"
        Me.lbleTouch_menu_scrap.Size = New System.Drawing.Size(209, 17)
        Me.lbleTouch_menu_scrap.TabIndex = 168
        Me.lbleTouch_menu_scrap.Text = "Scrap menu"
        '
        'cbxeTouch_menu_scrap
        '
        Me.cbxeTouch_menu_scrap.AutoSize = True
        Me.cbxeTouch_menu_scrap.Location = New System.Drawing.Point(272, 20)
        Me.cbxeTouch_menu_scrap.Name = "cbxeTouch_menu_scrap"
        Me.cbxeTouch_menu_scrap.Size = New System.Drawing.Size(15, 11)
        Me.cbxeTouch_menu_scrap.TabIndex = 167
        Me.cbxeTouch_menu_scrap.UseVisualStyleBackColor = True
        '
        'lbleTouch_menu_print
        '
        Me.lbleTouch_menu_print.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbleTouch_menu_print.Location = New System.Drawing.Point(3, 34)
        Me.lbleTouch_menu_print.Name = "lbleTouch_menu_print"
        Me.lbleTouch_menu_print.Size = New System.Drawing.Size(209, 17)
        Me.lbleTouch_menu_print.TabIndex = 164
        Me.lbleTouch_menu_print.Text = "Print menu"
        '
        'cbxeTouch_menu_friend
        '
        Me.cbxeTouch_menu_friend.AutoSize = True
        Me.cbxeTouch_menu_friend.Location = New System.Drawing.Point(573, 54)
        Me.cbxeTouch_menu_friend.Name = "cbxeTouch_menu_friend"
        Me.cbxeTouch_menu_friend.Size = New System.Drawing.Size(15, 11)
        Me.cbxeTouch_menu_friend.TabIndex = 183
        Me.cbxeTouch_menu_friend.UseVisualStyleBackColor = True
        '
        'cbxeTouch_menu_print
        '
        Me.cbxeTouch_menu_print.AutoSize = True
        Me.cbxeTouch_menu_print.Location = New System.Drawing.Point(272, 37)
        Me.cbxeTouch_menu_print.Name = "cbxeTouch_menu_print"
        Me.cbxeTouch_menu_print.Size = New System.Drawing.Size(15, 11)
        Me.cbxeTouch_menu_print.TabIndex = 163
        Me.cbxeTouch_menu_print.UseVisualStyleBackColor = True
        '
        'lbleTouch_menu_friend
        '
        Me.lbleTouch_menu_friend.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbleTouch_menu_friend.Location = New System.Drawing.Point(304, 51)
        Me.lbleTouch_menu_friend.Name = "lbleTouch_menu_friend"
        Me.lbleTouch_menu_friend.Size = New System.Drawing.Size(209, 17)
        Me.lbleTouch_menu_friend.TabIndex = 184
        Me.lbleTouch_menu_friend.Text = "Friend menu"
        '
        'lbleTouch_menu_machine_list
        '
        Me.lbleTouch_menu_machine_list.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbleTouch_menu_machine_list.Location = New System.Drawing.Point(3, 51)
        Me.lbleTouch_menu_machine_list.Name = "lbleTouch_menu_machine_list"
        Me.lbleTouch_menu_machine_list.Size = New System.Drawing.Size(209, 17)
        Me.lbleTouch_menu_machine_list.TabIndex = 162
        Me.lbleTouch_menu_machine_list.Text = "Machine list menu"
        '
        'cbxeTouch_menu_label
        '
        Me.cbxeTouch_menu_label.AutoSize = True
        Me.cbxeTouch_menu_label.Location = New System.Drawing.Point(573, 37)
        Me.cbxeTouch_menu_label.Name = "cbxeTouch_menu_label"
        Me.cbxeTouch_menu_label.Size = New System.Drawing.Size(15, 11)
        Me.cbxeTouch_menu_label.TabIndex = 181
        Me.cbxeTouch_menu_label.UseVisualStyleBackColor = True
        '
        'cbxeTouch_menu_machine_list
        '
        Me.cbxeTouch_menu_machine_list.AutoSize = True
        Me.cbxeTouch_menu_machine_list.Location = New System.Drawing.Point(272, 54)
        Me.cbxeTouch_menu_machine_list.Name = "cbxeTouch_menu_machine_list"
        Me.cbxeTouch_menu_machine_list.Size = New System.Drawing.Size(15, 11)
        Me.cbxeTouch_menu_machine_list.TabIndex = 161
        Me.cbxeTouch_menu_machine_list.UseVisualStyleBackColor = True
        '
        'lbleTouch_menu_statistics
        '
        Me.lbleTouch_menu_statistics.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbleTouch_menu_statistics.Location = New System.Drawing.Point(3, 68)
        Me.lbleTouch_menu_statistics.Name = "lbleTouch_menu_statistics"
        Me.lbleTouch_menu_statistics.Size = New System.Drawing.Size(209, 17)
        Me.lbleTouch_menu_statistics.TabIndex = 160
        Me.lbleTouch_menu_statistics.Text = "Statistics menu"
        '
        'cbxeTouch_menu_traceability
        '
        Me.cbxeTouch_menu_traceability.AutoSize = True
        Me.cbxeTouch_menu_traceability.Location = New System.Drawing.Point(573, 20)
        Me.cbxeTouch_menu_traceability.Name = "cbxeTouch_menu_traceability"
        Me.cbxeTouch_menu_traceability.Size = New System.Drawing.Size(15, 11)
        Me.cbxeTouch_menu_traceability.TabIndex = 175
        Me.cbxeTouch_menu_traceability.UseVisualStyleBackColor = True
        '
        'cbxeTouch_menu_statistics
        '
        Me.cbxeTouch_menu_statistics.AutoSize = True
        Me.cbxeTouch_menu_statistics.Location = New System.Drawing.Point(272, 71)
        Me.cbxeTouch_menu_statistics.Name = "cbxeTouch_menu_statistics"
        Me.cbxeTouch_menu_statistics.Size = New System.Drawing.Size(15, 11)
        Me.cbxeTouch_menu_statistics.TabIndex = 159
        Me.cbxeTouch_menu_statistics.UseVisualStyleBackColor = True
        '
        'lbleTouch_menu_traceability
        '
        Me.lbleTouch_menu_traceability.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbleTouch_menu_traceability.Location = New System.Drawing.Point(304, 17)
        Me.lbleTouch_menu_traceability.Name = "lbleTouch_menu_traceability"
        Me.lbleTouch_menu_traceability.Size = New System.Drawing.Size(209, 17)
        Me.lbleTouch_menu_traceability.TabIndex = 176
        Me.lbleTouch_menu_traceability.Text = "Traceability menu"
        '
        'lbleTouch_menu_overview
        '
        Me.lbleTouch_menu_overview.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbleTouch_menu_overview.Location = New System.Drawing.Point(3, 85)
        Me.lbleTouch_menu_overview.Name = "lbleTouch_menu_overview"
        Me.lbleTouch_menu_overview.Size = New System.Drawing.Size(209, 17)
        Me.lbleTouch_menu_overview.TabIndex = 158
        Me.lbleTouch_menu_overview.Text = "Overview menu"
        '
        'cbxeTouch_menu_document
        '
        Me.cbxeTouch_menu_document.AutoSize = True
        Me.cbxeTouch_menu_document.Location = New System.Drawing.Point(573, 3)
        Me.cbxeTouch_menu_document.Name = "cbxeTouch_menu_document"
        Me.cbxeTouch_menu_document.Size = New System.Drawing.Size(15, 11)
        Me.cbxeTouch_menu_document.TabIndex = 173
        Me.cbxeTouch_menu_document.UseVisualStyleBackColor = True
        '
        'cbxeTouch_menu_overview
        '
        Me.cbxeTouch_menu_overview.AutoSize = True
        Me.cbxeTouch_menu_overview.Location = New System.Drawing.Point(272, 88)
        Me.cbxeTouch_menu_overview.Name = "cbxeTouch_menu_overview"
        Me.cbxeTouch_menu_overview.Size = New System.Drawing.Size(15, 11)
        Me.cbxeTouch_menu_overview.TabIndex = 157
        Me.cbxeTouch_menu_overview.UseVisualStyleBackColor = True
        '
        'lbleTouch_menu_document
        '
        Me.lbleTouch_menu_document.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbleTouch_menu_document.Location = New System.Drawing.Point(304, 0)
        Me.lbleTouch_menu_document.Name = "lbleTouch_menu_document"
        Me.lbleTouch_menu_document.Size = New System.Drawing.Size(209, 17)
        Me.lbleTouch_menu_document.TabIndex = 174
        Me.lbleTouch_menu_document.Text = "Document menu"
        '
        'lbleTouch_menu_notes
        '
        Me.lbleTouch_menu_notes.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbleTouch_menu_notes.Location = New System.Drawing.Point(3, 102)
        Me.lbleTouch_menu_notes.Name = "lbleTouch_menu_notes"
        Me.lbleTouch_menu_notes.Size = New System.Drawing.Size(209, 17)
        Me.lbleTouch_menu_notes.TabIndex = 154
        Me.lbleTouch_menu_notes.Text = "Notes menu"
        '
        'cbxeTouch_menu_good_qty
        '
        Me.cbxeTouch_menu_good_qty.AutoSize = True
        Me.cbxeTouch_menu_good_qty.Location = New System.Drawing.Point(272, 156)
        Me.cbxeTouch_menu_good_qty.Name = "cbxeTouch_menu_good_qty"
        Me.cbxeTouch_menu_good_qty.Size = New System.Drawing.Size(15, 14)
        Me.cbxeTouch_menu_good_qty.TabIndex = 171
        Me.cbxeTouch_menu_good_qty.UseVisualStyleBackColor = True
        '
        'cbxeTouch_menu_notes
        '
        Me.cbxeTouch_menu_notes.AutoSize = True
        Me.cbxeTouch_menu_notes.Location = New System.Drawing.Point(272, 105)
        Me.cbxeTouch_menu_notes.Name = "cbxeTouch_menu_notes"
        Me.cbxeTouch_menu_notes.Size = New System.Drawing.Size(15, 11)
        Me.cbxeTouch_menu_notes.TabIndex = 153
        Me.cbxeTouch_menu_notes.UseVisualStyleBackColor = True
        '
        'lbleTouch_menu_good_qty
        '
        Me.lbleTouch_menu_good_qty.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbleTouch_menu_good_qty.Location = New System.Drawing.Point(3, 153)
        Me.lbleTouch_menu_good_qty.Name = "lbleTouch_menu_good_qty"
        Me.lbleTouch_menu_good_qty.Size = New System.Drawing.Size(209, 19)
        Me.lbleTouch_menu_good_qty.TabIndex = 172
        Me.lbleTouch_menu_good_qty.Text = "Produced qty menu"
        '
        'lbleTouch_menu_other
        '
        Me.lbleTouch_menu_other.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbleTouch_menu_other.Location = New System.Drawing.Point(3, 119)
        Me.lbleTouch_menu_other.Name = "lbleTouch_menu_other"
        Me.lbleTouch_menu_other.Size = New System.Drawing.Size(209, 17)
        Me.lbleTouch_menu_other.TabIndex = 152
        Me.lbleTouch_menu_other.Text = "Other menu"
        '
        'cbxeTouch_menu_material
        '
        Me.cbxeTouch_menu_material.AutoSize = True
        Me.cbxeTouch_menu_material.Location = New System.Drawing.Point(272, 139)
        Me.cbxeTouch_menu_material.Name = "cbxeTouch_menu_material"
        Me.cbxeTouch_menu_material.Size = New System.Drawing.Size(15, 11)
        Me.cbxeTouch_menu_material.TabIndex = 169
        Me.cbxeTouch_menu_material.UseVisualStyleBackColor = True
        '
        'cbxeTouch_menu_other
        '
        Me.cbxeTouch_menu_other.AutoSize = True
        Me.cbxeTouch_menu_other.Location = New System.Drawing.Point(272, 122)
        Me.cbxeTouch_menu_other.Name = "cbxeTouch_menu_other"
        Me.cbxeTouch_menu_other.Size = New System.Drawing.Size(15, 11)
        Me.cbxeTouch_menu_other.TabIndex = 151
        Me.cbxeTouch_menu_other.UseVisualStyleBackColor = True
        '
        'lbleTouch_menu_material
        '
        Me.lbleTouch_menu_material.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbleTouch_menu_material.Location = New System.Drawing.Point(3, 136)
        Me.lbleTouch_menu_material.Name = "lbleTouch_menu_material"
        Me.lbleTouch_menu_material.Size = New System.Drawing.Size(209, 17)
        Me.lbleTouch_menu_material.TabIndex = 170
        Me.lbleTouch_menu_material.Text = "Material menu"
        '
        'lbleTouch_menu_label
        '
        Me.lbleTouch_menu_label.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbleTouch_menu_label.Location = New System.Drawing.Point(304, 34)
        Me.lbleTouch_menu_label.Name = "lbleTouch_menu_label"
        Me.lbleTouch_menu_label.Size = New System.Drawing.Size(209, 17)
        Me.lbleTouch_menu_label.TabIndex = 182
        Me.lbleTouch_menu_label.Text = "Label types menu"
        '
        'cbxeTouch_menu_show_order
        '
        Me.cbxeTouch_menu_show_order.AutoSize = True
        Me.cbxeTouch_menu_show_order.Location = New System.Drawing.Point(964, 36)
        Me.cbxeTouch_menu_show_order.Name = "cbxeTouch_menu_show_order"
        Me.cbxeTouch_menu_show_order.Size = New System.Drawing.Size(15, 14)
        Me.cbxeTouch_menu_show_order.TabIndex = 185
        Me.cbxeTouch_menu_show_order.UseVisualStyleBackColor = True
        Me.cbxeTouch_menu_show_order.Visible = False
        '
        'lbleTouch_menu_show_order
        '
        Me.lbleTouch_menu_show_order.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbleTouch_menu_show_order.Location = New System.Drawing.Point(749, 36)
        Me.lbleTouch_menu_show_order.Name = "lbleTouch_menu_show_order"
        Me.lbleTouch_menu_show_order.Size = New System.Drawing.Size(209, 19)
        Me.lbleTouch_menu_show_order.TabIndex = 186
        Me.lbleTouch_menu_show_order.Text = "(old, invis) Show order menu"
        Me.lbleTouch_menu_show_order.Visible = False
        '
        'cmbeTouch_menu_machine
        '
        Me.cmbeTouch_menu_machine.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbeTouch_menu_machine.Enabled = False
        Me.cmbeTouch_menu_machine.FormattingEnabled = True
        Me.cmbeTouch_menu_machine.Location = New System.Drawing.Point(221, 15)
        Me.cmbeTouch_menu_machine.Name = "cmbeTouch_menu_machine"
        Me.cmbeTouch_menu_machine.Size = New System.Drawing.Size(230, 21)
        Me.cmbeTouch_menu_machine.TabIndex = 150
        '
        'lbleTouch_menu_machine
        '
        Me.lbleTouch_menu_machine.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbleTouch_menu_machine.Location = New System.Drawing.Point(6, 16)
        Me.lbleTouch_menu_machine.Name = "lbleTouch_menu_machine"
        Me.lbleTouch_menu_machine.Size = New System.Drawing.Size(209, 19)
        Me.lbleTouch_menu_machine.TabIndex = 139
        Me.lbleTouch_menu_machine.Text = "Machine"
        '
        'dgveTouch_menu
        '
        Me.dgveTouch_menu.AllowUserToAddRows = False
        Me.dgveTouch_menu.AllowUserToDeleteRows = False
        Me.dgveTouch_menu.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgveTouch_menu.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgveTouch_menu.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.dgveTouch_menu.Location = New System.Drawing.Point(3, 247)
        Me.dgveTouch_menu.MultiSelect = False
        Me.dgveTouch_menu.Name = "dgveTouch_menu"
        Me.dgveTouch_menu.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgveTouch_menu.Size = New System.Drawing.Size(997, 310)
        Me.dgveTouch_menu.TabIndex = 23
        Me.dgveTouch_menu.TabStop = False
        '
        'btneTouch_menu_update
        '
        Me.btneTouch_menu_update.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btneTouch_menu_update.Location = New System.Drawing.Point(719, 611)
        Me.btneTouch_menu_update.Name = "btneTouch_menu_update"
        Me.btneTouch_menu_update.Size = New System.Drawing.Size(90, 25)
        Me.btneTouch_menu_update.TabIndex = 74
        Me.btneTouch_menu_update.Text = "Update"
        Me.btneTouch_menu_update.UseVisualStyleBackColor = True
        '
        'btneTouch_menu_edit
        '
        Me.btneTouch_menu_edit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btneTouch_menu_edit.Location = New System.Drawing.Point(815, 611)
        Me.btneTouch_menu_edit.Name = "btneTouch_menu_edit"
        Me.btneTouch_menu_edit.Size = New System.Drawing.Size(90, 25)
        Me.btneTouch_menu_edit.TabIndex = 75
        Me.btneTouch_menu_edit.Text = "Edit"
        Me.btneTouch_menu_edit.UseVisualStyleBackColor = True
        '
        'btneTouch_menu_cancel
        '
        Me.btneTouch_menu_cancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btneTouch_menu_cancel.Location = New System.Drawing.Point(911, 611)
        Me.btneTouch_menu_cancel.Name = "btneTouch_menu_cancel"
        Me.btneTouch_menu_cancel.Size = New System.Drawing.Size(90, 25)
        Me.btneTouch_menu_cancel.TabIndex = 78
        Me.btneTouch_menu_cancel.Text = "Cancel"
        Me.btneTouch_menu_cancel.UseVisualStyleBackColor = True
        '
        'gpbeTouch_menu_head
        '
        Me.gpbeTouch_menu_head.BackColor = System.Drawing.Color.Transparent
        Me.gpbeTouch_menu_head.Controls.Add(Me.piceTouch_menu)
        Me.gpbeTouch_menu_head.Controls.Add(Me.lbleTouch_menu_head)
        Me.gpbeTouch_menu_head.Location = New System.Drawing.Point(1, 1)
        Me.gpbeTouch_menu_head.Name = "gpbeTouch_menu_head"
        Me.gpbeTouch_menu_head.Size = New System.Drawing.Size(1002, 35)
        Me.gpbeTouch_menu_head.TabIndex = 73
        Me.gpbeTouch_menu_head.TabStop = False
        '
        'piceTouch_menu
        '
        Me.piceTouch_menu.Image = CType(resources.GetObject("piceTouch_menu.Image"), System.Drawing.Image)
        Me.piceTouch_menu.Location = New System.Drawing.Point(8, 8)
        Me.piceTouch_menu.Name = "piceTouch_menu"
        Me.piceTouch_menu.Size = New System.Drawing.Size(24, 25)
        Me.piceTouch_menu.TabIndex = 1
        Me.piceTouch_menu.TabStop = False
        '
        'lbleTouch_menu_head
        '
        Me.lbleTouch_menu_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbleTouch_menu_head.Location = New System.Drawing.Point(34, 10)
        Me.lbleTouch_menu_head.Name = "lbleTouch_menu_head"
        Me.lbleTouch_menu_head.Size = New System.Drawing.Size(460, 20)
        Me.lbleTouch_menu_head.TabIndex = 0
        Me.lbleTouch_menu_head.Text = "Define eTouch menu"
        '
        'cbxeTouch_menu_consumption_tool
        '
        Me.cbxeTouch_menu_consumption_tool.AutoSize = True
        Me.cbxeTouch_menu_consumption_tool.Location = New System.Drawing.Point(18, 617)
        Me.cbxeTouch_menu_consumption_tool.Name = "cbxeTouch_menu_consumption_tool"
        Me.cbxeTouch_menu_consumption_tool.Size = New System.Drawing.Size(15, 14)
        Me.cbxeTouch_menu_consumption_tool.TabIndex = 165
        Me.cbxeTouch_menu_consumption_tool.UseVisualStyleBackColor = True
        Me.cbxeTouch_menu_consumption_tool.Visible = False
        '
        'lbleTouch_menu_consumption_tool
        '
        Me.lbleTouch_menu_consumption_tool.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbleTouch_menu_consumption_tool.Location = New System.Drawing.Point(0, 615)
        Me.lbleTouch_menu_consumption_tool.Name = "lbleTouch_menu_consumption_tool"
        Me.lbleTouch_menu_consumption_tool.Size = New System.Drawing.Size(10, 19)
        Me.lbleTouch_menu_consumption_tool.TabIndex = 166
        Me.lbleTouch_menu_consumption_tool.Text = "Consumption tool menu (removed in v21.6.0, visible = false, kept for safekeeping ." &
    "..)"
        Me.lbleTouch_menu_consumption_tool.Visible = False
        '
        'tabpShift
        '
        Me.tabpShift.Controls.Add(Me.gpbShifts)
        Me.tabpShift.Controls.Add(Me.btnShift_update)
        Me.tabpShift.Controls.Add(Me.btnShift_edit)
        Me.tabpShift.Controls.Add(Me.btnShift_delete)
        Me.tabpShift.Controls.Add(Me.btnShift_save)
        Me.tabpShift.Controls.Add(Me.btnShift_cancel)
        Me.tabpShift.Controls.Add(Me.gpbShifts_head)
        Me.tabpShift.Location = New System.Drawing.Point(4, 22)
        Me.tabpShift.Name = "tabpShift"
        Me.tabpShift.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpShift.Size = New System.Drawing.Size(999, 637)
        Me.tabpShift.TabIndex = 5
        Me.tabpShift.Text = "Shift"
        Me.tabpShift.UseVisualStyleBackColor = True
        '
        'gpbShifts
        '
        Me.gpbShifts.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbShifts.Controls.Add(Me.lblShift_code_reference)
        Me.gpbShifts.Controls.Add(Me.txtShift_code_reference)
        Me.gpbShifts.Controls.Add(Me.lblShift_code)
        Me.gpbShifts.Controls.Add(Me.txtShift_code)
        Me.gpbShifts.Controls.Add(Me.txtShift_notes)
        Me.gpbShifts.Controls.Add(Me.txtShift_description)
        Me.gpbShifts.Controls.Add(Me.lblShift_description)
        Me.gpbShifts.Controls.Add(Me.lblShift_notes)
        Me.gpbShifts.Controls.Add(Me.dgvShifts)
        Me.gpbShifts.Location = New System.Drawing.Point(1, 37)
        Me.gpbShifts.Name = "gpbShifts"
        Me.gpbShifts.Size = New System.Drawing.Size(1003, 571)
        Me.gpbShifts.TabIndex = 127
        Me.gpbShifts.TabStop = False
        '
        'lblShift_code_reference
        '
        Me.lblShift_code_reference.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblShift_code_reference.Location = New System.Drawing.Point(494, 16)
        Me.lblShift_code_reference.Name = "lblShift_code_reference"
        Me.lblShift_code_reference.Size = New System.Drawing.Size(114, 23)
        Me.lblShift_code_reference.TabIndex = 128
        Me.lblShift_code_reference.Text = "Code reference"
        '
        'txtShift_code_reference
        '
        Me.txtShift_code_reference.Location = New System.Drawing.Point(745, 15)
        Me.txtShift_code_reference.MaxLength = 20
        Me.txtShift_code_reference.Name = "txtShift_code_reference"
        Me.txtShift_code_reference.Size = New System.Drawing.Size(230, 21)
        Me.txtShift_code_reference.TabIndex = 127
        '
        'lblShift_code
        '
        Me.lblShift_code.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblShift_code.Location = New System.Drawing.Point(6, 16)
        Me.lblShift_code.Name = "lblShift_code"
        Me.lblShift_code.Size = New System.Drawing.Size(210, 23)
        Me.lblShift_code.TabIndex = 124
        Me.lblShift_code.Text = "Shift code"
        '
        'txtShift_code
        '
        Me.txtShift_code.Location = New System.Drawing.Point(245, 15)
        Me.txtShift_code.MaxLength = 10
        Me.txtShift_code.Name = "txtShift_code"
        Me.txtShift_code.Size = New System.Drawing.Size(230, 21)
        Me.txtShift_code.TabIndex = 50
        '
        'txtShift_notes
        '
        Me.txtShift_notes.Location = New System.Drawing.Point(245, 67)
        Me.txtShift_notes.MaxLength = 50
        Me.txtShift_notes.Name = "txtShift_notes"
        Me.txtShift_notes.Size = New System.Drawing.Size(230, 21)
        Me.txtShift_notes.TabIndex = 52
        '
        'txtShift_description
        '
        Me.txtShift_description.Location = New System.Drawing.Point(245, 41)
        Me.txtShift_description.MaxLength = 30
        Me.txtShift_description.Name = "txtShift_description"
        Me.txtShift_description.Size = New System.Drawing.Size(230, 21)
        Me.txtShift_description.TabIndex = 51
        '
        'lblShift_description
        '
        Me.lblShift_description.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblShift_description.Location = New System.Drawing.Point(6, 43)
        Me.lblShift_description.Name = "lblShift_description"
        Me.lblShift_description.Size = New System.Drawing.Size(209, 19)
        Me.lblShift_description.TabIndex = 125
        Me.lblShift_description.Text = "Description"
        '
        'lblShift_notes
        '
        Me.lblShift_notes.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblShift_notes.Location = New System.Drawing.Point(6, 68)
        Me.lblShift_notes.Name = "lblShift_notes"
        Me.lblShift_notes.Size = New System.Drawing.Size(198, 19)
        Me.lblShift_notes.TabIndex = 126
        Me.lblShift_notes.Text = "Notes"
        '
        'dgvShifts
        '
        Me.dgvShifts.AllowUserToAddRows = False
        Me.dgvShifts.AllowUserToDeleteRows = False
        Me.dgvShifts.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgvShifts.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvShifts.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.dgvShifts.Location = New System.Drawing.Point(2, 93)
        Me.dgvShifts.MultiSelect = False
        Me.dgvShifts.Name = "dgvShifts"
        Me.dgvShifts.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvShifts.Size = New System.Drawing.Size(997, 472)
        Me.dgvShifts.TabIndex = 77
        Me.dgvShifts.TabStop = False
        '
        'btnShift_update
        '
        Me.btnShift_update.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnShift_update.Location = New System.Drawing.Point(529, 611)
        Me.btnShift_update.Name = "btnShift_update"
        Me.btnShift_update.Size = New System.Drawing.Size(90, 25)
        Me.btnShift_update.TabIndex = 53
        Me.btnShift_update.Text = "Update"
        Me.btnShift_update.UseVisualStyleBackColor = True
        '
        'btnShift_edit
        '
        Me.btnShift_edit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnShift_edit.Location = New System.Drawing.Point(625, 611)
        Me.btnShift_edit.Name = "btnShift_edit"
        Me.btnShift_edit.Size = New System.Drawing.Size(90, 25)
        Me.btnShift_edit.TabIndex = 54
        Me.btnShift_edit.Text = "Edit"
        Me.btnShift_edit.UseVisualStyleBackColor = True
        '
        'btnShift_delete
        '
        Me.btnShift_delete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnShift_delete.Location = New System.Drawing.Point(721, 611)
        Me.btnShift_delete.Name = "btnShift_delete"
        Me.btnShift_delete.Size = New System.Drawing.Size(90, 25)
        Me.btnShift_delete.TabIndex = 55
        Me.btnShift_delete.Text = "Delete"
        Me.btnShift_delete.UseVisualStyleBackColor = True
        '
        'btnShift_save
        '
        Me.btnShift_save.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnShift_save.Location = New System.Drawing.Point(817, 611)
        Me.btnShift_save.Name = "btnShift_save"
        Me.btnShift_save.Size = New System.Drawing.Size(90, 25)
        Me.btnShift_save.TabIndex = 56
        Me.btnShift_save.Text = "Save new"
        Me.btnShift_save.UseVisualStyleBackColor = True
        '
        'btnShift_cancel
        '
        Me.btnShift_cancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnShift_cancel.Location = New System.Drawing.Point(913, 611)
        Me.btnShift_cancel.Name = "btnShift_cancel"
        Me.btnShift_cancel.Size = New System.Drawing.Size(90, 25)
        Me.btnShift_cancel.TabIndex = 57
        Me.btnShift_cancel.Text = "Cancel"
        Me.btnShift_cancel.UseVisualStyleBackColor = True
        '
        'gpbShifts_head
        '
        Me.gpbShifts_head.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbShifts_head.BackColor = System.Drawing.Color.Transparent
        Me.gpbShifts_head.Controls.Add(Me.picShifts)
        Me.gpbShifts_head.Controls.Add(Me.lblShift_head)
        Me.gpbShifts_head.Location = New System.Drawing.Point(1, 1)
        Me.gpbShifts_head.Name = "gpbShifts_head"
        Me.gpbShifts_head.Size = New System.Drawing.Size(1002, 35)
        Me.gpbShifts_head.TabIndex = 76
        Me.gpbShifts_head.TabStop = False
        '
        'picShifts
        '
        Me.picShifts.Image = CType(resources.GetObject("picShifts.Image"), System.Drawing.Image)
        Me.picShifts.Location = New System.Drawing.Point(8, 8)
        Me.picShifts.Name = "picShifts"
        Me.picShifts.Size = New System.Drawing.Size(24, 25)
        Me.picShifts.TabIndex = 1
        Me.picShifts.TabStop = False
        '
        'lblShift_head
        '
        Me.lblShift_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblShift_head.Location = New System.Drawing.Point(34, 11)
        Me.lblShift_head.Name = "lblShift_head"
        Me.lblShift_head.Size = New System.Drawing.Size(460, 20)
        Me.lblShift_head.TabIndex = 0
        Me.lblShift_head.Text = "Define shift"
        '
        'tabpDaytype
        '
        Me.tabpDaytype.Controls.Add(Me.TableLayoutPanel1)
        Me.tabpDaytype.Controls.Add(Me.gpbDaytype_head)
        Me.tabpDaytype.Location = New System.Drawing.Point(4, 22)
        Me.tabpDaytype.Name = "tabpDaytype"
        Me.tabpDaytype.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpDaytype.Size = New System.Drawing.Size(999, 637)
        Me.tabpDaytype.TabIndex = 6
        Me.tabpDaytype.Text = "Daytype"
        Me.tabpDaytype.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.gpbDaytype, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.gpbDaytype_schedule, 1, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(1, 40)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(1003, 599)
        Me.TableLayoutPanel1.TabIndex = 130
        '
        'gpbDaytype
        '
        Me.gpbDaytype.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbDaytype.Controls.Add(Me.gcDaytypes)
        Me.gpbDaytype.Controls.Add(Me.btnDaytype_update)
        Me.gpbDaytype.Controls.Add(Me.btnDaytype_edit)
        Me.gpbDaytype.Controls.Add(Me.btnDaytype_delete)
        Me.gpbDaytype.Controls.Add(Me.btnDaytype_save)
        Me.gpbDaytype.Controls.Add(Me.btnDaytype_cancel)
        Me.gpbDaytype.Controls.Add(Me.lblDaytype_daytype)
        Me.gpbDaytype.Controls.Add(Me.txtDaytype_daytype)
        Me.gpbDaytype.Controls.Add(Me.txtDaytype_notes)
        Me.gpbDaytype.Controls.Add(Me.txtDaytype_description)
        Me.gpbDaytype.Controls.Add(Me.lblDaytype_description)
        Me.gpbDaytype.Controls.Add(Me.lblDaytype_notes)
        Me.gpbDaytype.Location = New System.Drawing.Point(3, 3)
        Me.gpbDaytype.Name = "gpbDaytype"
        Me.gpbDaytype.Size = New System.Drawing.Size(495, 593)
        Me.gpbDaytype.TabIndex = 128
        Me.gpbDaytype.TabStop = False
        Me.gpbDaytype.Text = "Create Daytypes"
        '
        'gcDaytypes
        '
        Me.gcDaytypes.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gcDaytypes.Location = New System.Drawing.Point(9, 137)
        Me.gcDaytypes.MainView = Me.gvDaytypes
        Me.gcDaytypes.Name = "gcDaytypes"
        Me.gcDaytypes.Size = New System.Drawing.Size(480, 403)
        Me.gcDaytypes.TabIndex = 132
        Me.gcDaytypes.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvDaytypes})
        '
        'gvDaytypes
        '
        Me.gvDaytypes.GridControl = Me.gcDaytypes
        Me.gvDaytypes.Name = "gvDaytypes"
        Me.gvDaytypes.OptionsBehavior.Editable = False
        Me.gvDaytypes.OptionsView.ShowGroupPanel = False
        '
        'btnDaytype_update
        '
        Me.btnDaytype_update.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDaytype_update.Location = New System.Drawing.Point(8, 562)
        Me.btnDaytype_update.Name = "btnDaytype_update"
        Me.btnDaytype_update.Size = New System.Drawing.Size(90, 25)
        Me.btnDaytype_update.TabIndex = 63
        Me.btnDaytype_update.Text = "Update"
        Me.btnDaytype_update.UseVisualStyleBackColor = True
        '
        'btnDaytype_edit
        '
        Me.btnDaytype_edit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDaytype_edit.Location = New System.Drawing.Point(104, 562)
        Me.btnDaytype_edit.Name = "btnDaytype_edit"
        Me.btnDaytype_edit.Size = New System.Drawing.Size(90, 25)
        Me.btnDaytype_edit.TabIndex = 64
        Me.btnDaytype_edit.Text = "Edit"
        Me.btnDaytype_edit.UseVisualStyleBackColor = True
        '
        'btnDaytype_delete
        '
        Me.btnDaytype_delete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDaytype_delete.Location = New System.Drawing.Point(200, 562)
        Me.btnDaytype_delete.Name = "btnDaytype_delete"
        Me.btnDaytype_delete.Size = New System.Drawing.Size(90, 25)
        Me.btnDaytype_delete.TabIndex = 65
        Me.btnDaytype_delete.Text = "Delete"
        Me.btnDaytype_delete.UseVisualStyleBackColor = True
        '
        'btnDaytype_save
        '
        Me.btnDaytype_save.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDaytype_save.Location = New System.Drawing.Point(296, 562)
        Me.btnDaytype_save.Name = "btnDaytype_save"
        Me.btnDaytype_save.Size = New System.Drawing.Size(90, 25)
        Me.btnDaytype_save.TabIndex = 66
        Me.btnDaytype_save.Text = "Save new"
        Me.btnDaytype_save.UseVisualStyleBackColor = True
        '
        'btnDaytype_cancel
        '
        Me.btnDaytype_cancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDaytype_cancel.Location = New System.Drawing.Point(392, 562)
        Me.btnDaytype_cancel.Name = "btnDaytype_cancel"
        Me.btnDaytype_cancel.Size = New System.Drawing.Size(90, 25)
        Me.btnDaytype_cancel.TabIndex = 67
        Me.btnDaytype_cancel.Text = "Cancel"
        Me.btnDaytype_cancel.UseVisualStyleBackColor = True
    End Sub

End Class
