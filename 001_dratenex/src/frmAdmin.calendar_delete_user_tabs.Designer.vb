Partial Class frmAdmin
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart11()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAdmin))
        Me.lblShow_calendar_daytype.Location = New System.Drawing.Point(4, 426)
        Me.lblShow_calendar_daytype.Name = "lblShow_calendar_daytype"
        Me.lblShow_calendar_daytype.Size = New System.Drawing.Size(147, 23)
        Me.lblShow_calendar_daytype.TabIndex = 124
        Me.lblShow_calendar_daytype.Text = "Daytype"
        '
        'dgvShow_calendar
        '
        Me.dgvShow_calendar.AllowUserToAddRows = False
        Me.dgvShow_calendar.AllowUserToDeleteRows = False
        Me.dgvShow_calendar.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgvShow_calendar.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvShow_calendar.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.dgvShow_calendar.Location = New System.Drawing.Point(4, 10)
        Me.dgvShow_calendar.MultiSelect = False
        Me.dgvShow_calendar.Name = "dgvShow_calendar"
        Me.dgvShow_calendar.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvShow_calendar.Size = New System.Drawing.Size(987, 366)
        Me.dgvShow_calendar.TabIndex = 77
        Me.dgvShow_calendar.TabStop = False
        '
        'gpbShow_calendar_head
        '
        Me.gpbShow_calendar_head.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbShow_calendar_head.BackColor = System.Drawing.Color.Transparent
        Me.gpbShow_calendar_head.Controls.Add(Me.picShow_calendar)
        Me.gpbShow_calendar_head.Controls.Add(Me.lblShow_calendar_head)
        Me.gpbShow_calendar_head.Location = New System.Drawing.Point(1, 1)
        Me.gpbShow_calendar_head.Name = "gpbShow_calendar_head"
        Me.gpbShow_calendar_head.Size = New System.Drawing.Size(1002, 35)
        Me.gpbShow_calendar_head.TabIndex = 79
        Me.gpbShow_calendar_head.TabStop = False
        '
        'picShow_calendar
        '
        Me.picShow_calendar.Image = CType(resources.GetObject("picShow_calendar.Image"), System.Drawing.Image)
        Me.picShow_calendar.Location = New System.Drawing.Point(8, 8)
        Me.picShow_calendar.Name = "picShow_calendar"
        Me.picShow_calendar.Size = New System.Drawing.Size(24, 25)
        Me.picShow_calendar.TabIndex = 1
        Me.picShow_calendar.TabStop = False
        '
        'lblShow_calendar_head
        '
        Me.lblShow_calendar_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblShow_calendar_head.Location = New System.Drawing.Point(34, 10)
        Me.lblShow_calendar_head.Name = "lblShow_calendar_head"
        Me.lblShow_calendar_head.Size = New System.Drawing.Size(460, 20)
        Me.lblShow_calendar_head.TabIndex = 0
        Me.lblShow_calendar_head.Text = "Calendar"
        '
        'tabpCalendar_delete
        '
        Me.tabpCalendar_delete.Controls.Add(Me.TableLayoutPanel4)
        Me.tabpCalendar_delete.Controls.Add(Me.btnCalendar_delete_cancel)
        Me.tabpCalendar_delete.Controls.Add(Me.gpbCalendar_delete)
        Me.tabpCalendar_delete.Location = New System.Drawing.Point(4, 22)
        Me.tabpCalendar_delete.Name = "tabpCalendar_delete"
        Me.tabpCalendar_delete.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpCalendar_delete.Size = New System.Drawing.Size(999, 637)
        Me.tabpCalendar_delete.TabIndex = 19
        Me.tabpCalendar_delete.Text = "Delete Calendar"
        Me.tabpCalendar_delete.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel4
        '
        Me.TableLayoutPanel4.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel4.ColumnCount = 2
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel4.Controls.Add(Me.gpbCalendar_delete_all, 0, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.gpbCalendar_delete_part, 1, 0)
        Me.TableLayoutPanel4.Location = New System.Drawing.Point(3, 40)
        Me.TableLayoutPanel4.Name = "TableLayoutPanel4"
        Me.TableLayoutPanel4.RowCount = 1
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel4.Size = New System.Drawing.Size(996, 563)
        Me.TableLayoutPanel4.TabIndex = 151
        '
        'gpbCalendar_delete_all
        '
        Me.gpbCalendar_delete_all.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbCalendar_delete_all.Controls.Add(Me.lblCalendar_delete_calendar_list)
        Me.gpbCalendar_delete_all.Controls.Add(Me.btnCalendar_delete_all)
        Me.gpbCalendar_delete_all.Controls.Add(Me.dgvCalendar_delete)
        Me.gpbCalendar_delete_all.Location = New System.Drawing.Point(3, 3)
        Me.gpbCalendar_delete_all.Name = "gpbCalendar_delete_all"
        Me.gpbCalendar_delete_all.Size = New System.Drawing.Size(492, 557)
        Me.gpbCalendar_delete_all.TabIndex = 149
        Me.gpbCalendar_delete_all.TabStop = False
        Me.gpbCalendar_delete_all.Text = "Delete Calendar All"
        '
        'lblCalendar_delete_calendar_list
        '
        Me.lblCalendar_delete_calendar_list.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCalendar_delete_calendar_list.Location = New System.Drawing.Point(4, 16)
        Me.lblCalendar_delete_calendar_list.Name = "lblCalendar_delete_calendar_list"
        Me.lblCalendar_delete_calendar_list.Size = New System.Drawing.Size(460, 20)
        Me.lblCalendar_delete_calendar_list.TabIndex = 132
        Me.lblCalendar_delete_calendar_list.Text = "Calendar"
        '
        'btnCalendar_delete_all
        '
        Me.btnCalendar_delete_all.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCalendar_delete_all.Location = New System.Drawing.Point(385, 525)
        Me.btnCalendar_delete_all.Name = "btnCalendar_delete_all"
        Me.btnCalendar_delete_all.Size = New System.Drawing.Size(90, 25)
        Me.btnCalendar_delete_all.TabIndex = 147
        Me.btnCalendar_delete_all.Text = "Delete All"
        Me.btnCalendar_delete_all.UseVisualStyleBackColor = True
        '
        'dgvCalendar_delete
        '
        Me.dgvCalendar_delete.AllowUserToAddRows = False
        Me.dgvCalendar_delete.AllowUserToDeleteRows = False
        Me.dgvCalendar_delete.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgvCalendar_delete.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvCalendar_delete.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.dgvCalendar_delete.Location = New System.Drawing.Point(5, 39)
        Me.dgvCalendar_delete.MultiSelect = False
        Me.dgvCalendar_delete.Name = "dgvCalendar_delete"
        Me.dgvCalendar_delete.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvCalendar_delete.Size = New System.Drawing.Size(470, 480)
        Me.dgvCalendar_delete.TabIndex = 77
        Me.dgvCalendar_delete.TabStop = False
        '
        'gpbCalendar_delete_part
        '
        Me.gpbCalendar_delete_part.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbCalendar_delete_part.Controls.Add(Me.dtpCalendar_delete_to_date)
        Me.gpbCalendar_delete_part.Controls.Add(Me.dtpCalendar_delete_from_date)
        Me.gpbCalendar_delete_part.Controls.Add(Me.lblCalendar_delete_to_date)
        Me.gpbCalendar_delete_part.Controls.Add(Me.cmbCalendar_delete_calendar_list)
        Me.gpbCalendar_delete_part.Controls.Add(Me.lblCalendar_delete_calendar)
        Me.gpbCalendar_delete_part.Controls.Add(Me.lblCalendar_delete_from_date)
        Me.gpbCalendar_delete_part.Controls.Add(Me.btnCalendar_delete_part)
        Me.gpbCalendar_delete_part.Location = New System.Drawing.Point(501, 3)
        Me.gpbCalendar_delete_part.Name = "gpbCalendar_delete_part"
        Me.gpbCalendar_delete_part.Size = New System.Drawing.Size(492, 557)
        Me.gpbCalendar_delete_part.TabIndex = 150
        Me.gpbCalendar_delete_part.TabStop = False
        Me.gpbCalendar_delete_part.Text = "Delete Calendar Part"
        '
        'dtpCalendar_delete_to_date
        '
        Me.dtpCalendar_delete_to_date.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpCalendar_delete_to_date.Location = New System.Drawing.Point(257, 71)
        Me.dtpCalendar_delete_to_date.Name = "dtpCalendar_delete_to_date"
        Me.dtpCalendar_delete_to_date.Size = New System.Drawing.Size(230, 21)
        Me.dtpCalendar_delete_to_date.TabIndex = 148
        Me.dtpCalendar_delete_to_date.Value = New Date(2008, 2, 12, 0, 0, 0, 0)
        '
        'dtpCalendar_delete_from_date
        '
        Me.dtpCalendar_delete_from_date.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpCalendar_delete_from_date.Location = New System.Drawing.Point(257, 45)
        Me.dtpCalendar_delete_from_date.Name = "dtpCalendar_delete_from_date"
        Me.dtpCalendar_delete_from_date.Size = New System.Drawing.Size(230, 21)
        Me.dtpCalendar_delete_from_date.TabIndex = 147
        Me.dtpCalendar_delete_from_date.Value = New Date(2008, 2, 12, 0, 0, 0, 0)
        '
        'lblCalendar_delete_to_date
        '
        Me.lblCalendar_delete_to_date.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCalendar_delete_to_date.Location = New System.Drawing.Point(6, 73)
        Me.lblCalendar_delete_to_date.Name = "lblCalendar_delete_to_date"
        Me.lblCalendar_delete_to_date.Size = New System.Drawing.Size(198, 19)
        Me.lblCalendar_delete_to_date.TabIndex = 151
        Me.lblCalendar_delete_to_date.Text = "To date"
        '
        'cmbCalendar_delete_calendar_list
        '
        Me.cmbCalendar_delete_calendar_list.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbCalendar_delete_calendar_list.FormattingEnabled = True
        Me.cmbCalendar_delete_calendar_list.Location = New System.Drawing.Point(257, 18)
        Me.cmbCalendar_delete_calendar_list.Name = "cmbCalendar_delete_calendar_list"
        Me.cmbCalendar_delete_calendar_list.Size = New System.Drawing.Size(230, 21)
        Me.cmbCalendar_delete_calendar_list.TabIndex = 146
        '
        'lblCalendar_delete_calendar
        '
        Me.lblCalendar_delete_calendar.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCalendar_delete_calendar.Location = New System.Drawing.Point(6, 19)
        Me.lblCalendar_delete_calendar.Name = "lblCalendar_delete_calendar"
        Me.lblCalendar_delete_calendar.Size = New System.Drawing.Size(210, 23)
        Me.lblCalendar_delete_calendar.TabIndex = 150
        Me.lblCalendar_delete_calendar.Text = "Calendar"
        '
        'lblCalendar_delete_from_date
        '
        Me.lblCalendar_delete_from_date.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCalendar_delete_from_date.Location = New System.Drawing.Point(6, 47)
        Me.lblCalendar_delete_from_date.Name = "lblCalendar_delete_from_date"
        Me.lblCalendar_delete_from_date.Size = New System.Drawing.Size(198, 19)
        Me.lblCalendar_delete_from_date.TabIndex = 149
        Me.lblCalendar_delete_from_date.Text = "From date"
        '
        'btnCalendar_delete_part
        '
        Me.btnCalendar_delete_part.Location = New System.Drawing.Point(369, 97)
        Me.btnCalendar_delete_part.Name = "btnCalendar_delete_part"
        Me.btnCalendar_delete_part.Size = New System.Drawing.Size(118, 25)
        Me.btnCalendar_delete_part.TabIndex = 105
        Me.btnCalendar_delete_part.Text = "Delete"
        Me.btnCalendar_delete_part.UseVisualStyleBackColor = True
        '
        'btnCalendar_delete_cancel
        '
        Me.btnCalendar_delete_cancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCalendar_delete_cancel.Location = New System.Drawing.Point(901, 609)
        Me.btnCalendar_delete_cancel.Name = "btnCalendar_delete_cancel"
        Me.btnCalendar_delete_cancel.Size = New System.Drawing.Size(90, 25)
        Me.btnCalendar_delete_cancel.TabIndex = 107
        Me.btnCalendar_delete_cancel.Text = "Cancel"
        Me.btnCalendar_delete_cancel.UseVisualStyleBackColor = True
        '
        'gpbCalendar_delete
        '
        Me.gpbCalendar_delete.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbCalendar_delete.BackColor = System.Drawing.Color.Transparent
        Me.gpbCalendar_delete.Controls.Add(Me.picCalendar_delete)
        Me.gpbCalendar_delete.Controls.Add(Me.lblCalendar_delete_head)
        Me.gpbCalendar_delete.Location = New System.Drawing.Point(1, 1)
        Me.gpbCalendar_delete.Name = "gpbCalendar_delete"
        Me.gpbCalendar_delete.Size = New System.Drawing.Size(1002, 35)
        Me.gpbCalendar_delete.TabIndex = 148
        Me.gpbCalendar_delete.TabStop = False
        '
        'picCalendar_delete
        '
        Me.picCalendar_delete.Image = CType(resources.GetObject("picCalendar_delete.Image"), System.Drawing.Image)
        Me.picCalendar_delete.Location = New System.Drawing.Point(8, 8)
        Me.picCalendar_delete.Name = "picCalendar_delete"
        Me.picCalendar_delete.Size = New System.Drawing.Size(24, 25)
        Me.picCalendar_delete.TabIndex = 1
        Me.picCalendar_delete.TabStop = False
        '
        'lblCalendar_delete_head
        '
        Me.lblCalendar_delete_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCalendar_delete_head.Location = New System.Drawing.Point(34, 10)
        Me.lblCalendar_delete_head.Name = "lblCalendar_delete_head"
        Me.lblCalendar_delete_head.Size = New System.Drawing.Size(460, 20)
        Me.lblCalendar_delete_head.TabIndex = 0
        Me.lblCalendar_delete_head.Text = "Delete calendar"
        '
        'tabpUser
        '
        Me.tabpUser.Controls.Add(Me.btnUser_update)
        Me.tabpUser.Controls.Add(Me.btnUser_edit)
        Me.tabpUser.Controls.Add(Me.btnUser_delete)
        Me.tabpUser.Controls.Add(Me.btnUser_save)
        Me.tabpUser.Controls.Add(Me.btnUser_cancel)
        Me.tabpUser.Controls.Add(Me.gpbUser)
        Me.tabpUser.Controls.Add(Me.gpbUser_head)
        Me.tabpUser.Location = New System.Drawing.Point(4, 22)
        Me.tabpUser.Name = "tabpUser"
        Me.tabpUser.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpUser.Size = New System.Drawing.Size(999, 637)
        Me.tabpUser.TabIndex = 11
        Me.tabpUser.Text = "User"
        Me.tabpUser.UseVisualStyleBackColor = True
        '
        'btnUser_update
        '
        Me.btnUser_update.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnUser_update.Location = New System.Drawing.Point(528, 611)
        Me.btnUser_update.Name = "btnUser_update"
        Me.btnUser_update.Size = New System.Drawing.Size(90, 25)
        Me.btnUser_update.TabIndex = 33
        Me.btnUser_update.Text = "Update"
        Me.btnUser_update.UseVisualStyleBackColor = True
        '
        'btnUser_edit
        '
        Me.btnUser_edit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnUser_edit.Location = New System.Drawing.Point(624, 611)
        Me.btnUser_edit.Name = "btnUser_edit"
        Me.btnUser_edit.Size = New System.Drawing.Size(90, 25)
        Me.btnUser_edit.TabIndex = 34
        Me.btnUser_edit.Text = "Edit"
        Me.btnUser_edit.UseVisualStyleBackColor = True
        '
        'btnUser_delete
        '
        Me.btnUser_delete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnUser_delete.Location = New System.Drawing.Point(720, 611)
        Me.btnUser_delete.Name = "btnUser_delete"
        Me.btnUser_delete.Size = New System.Drawing.Size(90, 25)
        Me.btnUser_delete.TabIndex = 35
        Me.btnUser_delete.Text = "Delete"
        Me.btnUser_delete.UseVisualStyleBackColor = True
        '
        'btnUser_save
        '
        Me.btnUser_save.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnUser_save.Location = New System.Drawing.Point(816, 611)
        Me.btnUser_save.Name = "btnUser_save"
        Me.btnUser_save.Size = New System.Drawing.Size(90, 25)
        Me.btnUser_save.TabIndex = 36
        Me.btnUser_save.Text = "Save new"
        Me.btnUser_save.UseVisualStyleBackColor = True
        '
        'btnUser_cancel
        '
        Me.btnUser_cancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnUser_cancel.Location = New System.Drawing.Point(912, 611)
        Me.btnUser_cancel.Name = "btnUser_cancel"
        Me.btnUser_cancel.Size = New System.Drawing.Size(90, 25)
        Me.btnUser_cancel.TabIndex = 37
        Me.btnUser_cancel.Text = "Cancel"
        Me.btnUser_cancel.UseVisualStyleBackColor = True
        '
        'gpbUser
        '
        Me.gpbUser.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbUser.Controls.Add(Me.tcAdmin_users)
        Me.gpbUser.Controls.Add(Me.gcUsers)
        Me.gpbUser.Location = New System.Drawing.Point(1, 34)
        Me.gpbUser.Name = "gpbUser"
        Me.gpbUser.Size = New System.Drawing.Size(1003, 571)
        Me.gpbUser.TabIndex = 86
        Me.gpbUser.TabStop = False
        '
        'tcAdmin_users
        '
        Me.tcAdmin_users.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tcAdmin_users.Controls.Add(Me.tpUser_settings_1)
        Me.tcAdmin_users.Controls.Add(Me.tpUser_settings_3)
        Me.tcAdmin_users.Controls.Add(Me.tpUser_settings_2)
        Me.tcAdmin_users.Location = New System.Drawing.Point(3, 8)
        Me.tcAdmin_users.Name = "tcAdmin_users"
        Me.tcAdmin_users.SelectedIndex = 0
        Me.tcAdmin_users.Size = New System.Drawing.Size(989, 383)
        Me.tcAdmin_users.TabIndex = 2
        '
        'tpUser_settings_1
        '
        Me.tpUser_settings_1.Controls.Add(Me.tlpAdmin_user_settings_1)
        Me.tpUser_settings_1.Location = New System.Drawing.Point(4, 22)
        Me.tpUser_settings_1.Name = "tpUser_settings_1"
        Me.tpUser_settings_1.Padding = New System.Windows.Forms.Padding(3)
        Me.tpUser_settings_1.Size = New System.Drawing.Size(981, 357)
        Me.tpUser_settings_1.TabIndex = 0
        Me.tpUser_settings_1.Text = "tpUser_settings_1"
        Me.tpUser_settings_1.UseVisualStyleBackColor = True
        '
        'tlpAdmin_user_settings_1
        '
        Me.tlpAdmin_user_settings_1.ColumnCount = 8
        Me.tlpAdmin_user_settings_1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 15.0!))
        Me.tlpAdmin_user_settings_1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.tlpAdmin_user_settings_1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 10.0!))
        Me.tlpAdmin_user_settings_1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.tlpAdmin_user_settings_1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.tlpAdmin_user_settings_1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 10.0!))
        Me.tlpAdmin_user_settings_1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.tlpAdmin_user_settings_1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 55.0!))
        Me.tlpAdmin_user_settings_1.Controls.Add(Me.lblTurn_off_notices, 6, 13)
        Me.tlpAdmin_user_settings_1.Controls.Add(Me.chkDeny_systemmessages, 7, 13)
        Me.tlpAdmin_user_settings_1.Controls.Add(Me.btnSet_user_password, 1, 1)
        Me.tlpAdmin_user_settings_1.Controls.Add(Me.lblUser_username, 0, 0)
        Me.tlpAdmin_user_settings_1.Controls.Add(Me.cbxActive_user, 7, 10)
        Me.tlpAdmin_user_settings_1.Controls.Add(Me.cbxUser_show_tool_menu_in_client, 7, 11)
        Me.tlpAdmin_user_settings_1.Controls.Add(Me.cbxTool_handling_client, 7, 9)
        Me.tlpAdmin_user_settings_1.Controls.Add(Me.lblUser_show_tool_menu_in_client, 6, 11)
        Me.tlpAdmin_user_settings_1.Controls.Add(Me.txtEmployee_pin_code, 1, 6)
        Me.tlpAdmin_user_settings_1.Controls.Add(Me.cbxShow_alarm_in_client, 7, 8)
        Me.tlpAdmin_user_settings_1.Controls.Add(Me.lblUser_password, 0, 1)
        Me.tlpAdmin_user_settings_1.Controls.Add(Me.cbxShow_warning_internal_activity, 7, 7)
        Me.tlpAdmin_user_settings_1.Controls.Add(Me.lblEmployee_pin_code, 0, 6)
        Me.tlpAdmin_user_settings_1.Controls.Add(Me.cbxUser_show_warning_uncoded_stops, 7, 6)
        Me.tlpAdmin_user_settings_1.Controls.Add(Me.lblUser_last_name, 0, 2)
        Me.tlpAdmin_user_settings_1.Controls.Add(Me.cbxUser_show_warning_order_ready, 7, 5)
        Me.tlpAdmin_user_settings_1.Controls.Add(Me.lblUser_first_name, 0, 3)
        Me.tlpAdmin_user_settings_1.Controls.Add(Me.cbxUser_consumption_mail, 7, 4)
        Me.tlpAdmin_user_settings_1.Controls.Add(Me.lblUser_signature, 0, 4)
        Me.tlpAdmin_user_settings_1.Controls.Add(Me.cbxUser_show_warning, 7, 3)
        Me.tlpAdmin_user_settings_1.Controls.Add(Me.lblUser_employee, 0, 5)
        Me.tlpAdmin_user_settings_1.Controls.Add(Me.cbxUser_show_ee, 7, 2)
        Me.tlpAdmin_user_settings_1.Controls.Add(Me.lblUser_direct_phone, 0, 7)
        Me.tlpAdmin_user_settings_1.Controls.Add(Me.cbxUser_show_quality, 7, 1)
        Me.tlpAdmin_user_settings_1.Controls.Add(Me.lblUser_mobile, 0, 8)
        Me.tlpAdmin_user_settings_1.Controls.Add(Me.cbxUser_show_cavity_reduction, 7, 0)
        Me.tlpAdmin_user_settings_1.Controls.Add(Me.lblUser_email, 0, 9)
        Me.tlpAdmin_user_settings_1.Controls.Add(Me.lblUser_security, 0, 10)
        Me.tlpAdmin_user_settings_1.Controls.Add(Me.lblUser_language, 0, 11)
        Me.tlpAdmin_user_settings_1.Controls.Add(Me.lblUser_site, 0, 12)
        Me.tlpAdmin_user_settings_1.Controls.Add(Me.txtUser_username, 1, 0)
        Me.tlpAdmin_user_settings_1.Controls.Add(Me.cbxUser_system_messages, 4, 13)
        Me.tlpAdmin_user_settings_1.Controls.Add(Me.cbxUser_my_machines_direct, 4, 12)
        Me.tlpAdmin_user_settings_1.Controls.Add(Me.txtUser_last_name, 1, 2)
        Me.tlpAdmin_user_settings_1.Controls.Add(Me.txtUser_first_name, 1, 3)
        Me.tlpAdmin_user_settings_1.Controls.Add(Me.txtUser_signature, 1, 4)
        Me.tlpAdmin_user_settings_1.Controls.Add(Me.txtUser_employee, 1, 5)
        Me.tlpAdmin_user_settings_1.Controls.Add(Me.txtUser_direct_phone, 1, 7)
        Me.tlpAdmin_user_settings_1.Controls.Add(Me.txtUser_mobile, 1, 8)
        Me.tlpAdmin_user_settings_1.Controls.Add(Me.txtUser_email, 1, 9)
        Me.tlpAdmin_user_settings_1.Controls.Add(Me.txtUser_security, 1, 10)
        Me.tlpAdmin_user_settings_1.Controls.Add(Me.cmbUser_language, 1, 11)
        Me.tlpAdmin_user_settings_1.Controls.Add(Me.cmbUser_site, 1, 12)
        Me.tlpAdmin_user_settings_1.Controls.Add(Me.lblUser_department, 0, 13)
        Me.tlpAdmin_user_settings_1.Controls.Add(Me.cmbUser_department, 1, 13)
        Me.tlpAdmin_user_settings_1.Controls.Add(Me.lblUser_zone, 3, 0)
        Me.tlpAdmin_user_settings_1.Controls.Add(Me.cmbUser_zone, 4, 0)
        Me.tlpAdmin_user_settings_1.Controls.Add(Me.cmbUser_category, 4, 1)
        Me.tlpAdmin_user_settings_1.Controls.Add(Me.cmbUser_machine_priority, 4, 2)
        Me.tlpAdmin_user_settings_1.Controls.Add(Me.cmbUser_show_overview_type, 4, 3)
        Me.tlpAdmin_user_settings_1.Controls.Add(Me.cmbUser_KPI_group, 4, 4)
        Me.tlpAdmin_user_settings_1.Controls.Add(Me.cmbUser_show_cavities, 4, 5)
        Me.tlpAdmin_user_settings_1.Controls.Add(Me.cmbUser_overview, 4, 6)
        Me.tlpAdmin_user_settings_1.Controls.Add(Me.txtUser_order_remaining_time, 4, 7)
        Me.tlpAdmin_user_settings_1.Controls.Add(Me.cmbUser_internal_activity_function, 4, 8)
        Me.tlpAdmin_user_settings_1.Controls.Add(Me.cmbUser_overview_info, 4, 9)
        Me.tlpAdmin_user_settings_1.Controls.Add(Me.cmbUser_view_order_overview, 4, 10)
        Me.tlpAdmin_user_settings_1.Controls.Add(Me.lblUser_category, 3, 1)
        Me.tlpAdmin_user_settings_1.Controls.Add(Me.lblUser_show_machine_priority, 3, 2)
        Me.tlpAdmin_user_settings_1.Controls.Add(Me.lblUser_show_overview_type, 3, 3)
        Me.tlpAdmin_user_settings_1.Controls.Add(Me.lblUser_KPI_group, 3, 4)
        Me.tlpAdmin_user_settings_1.Controls.Add(Me.lblUser_show_cavities, 3, 5)
        Me.tlpAdmin_user_settings_1.Controls.Add(Me.lblUser_overview, 3, 6)
        Me.tlpAdmin_user_settings_1.Controls.Add(Me.lblUser_order_remaining_time, 3, 7)
        Me.tlpAdmin_user_settings_1.Controls.Add(Me.lblUser_internal_activity_function, 3, 8)
        Me.tlpAdmin_user_settings_1.Controls.Add(Me.lblUser_overview_info, 3, 9)
        Me.tlpAdmin_user_settings_1.Controls.Add(Me.lblUser_view_order_overview, 3, 10)
        Me.tlpAdmin_user_settings_1.Controls.Add(Me.lblUser_domainuser, 3, 11)
        Me.tlpAdmin_user_settings_1.Controls.Add(Me.txtUser_domainuser, 4, 11)
        Me.tlpAdmin_user_settings_1.Controls.Add(Me.lblUser_my_machines_directly, 3, 12)
        Me.tlpAdmin_user_settings_1.Controls.Add(Me.lblUser_system_messages, 3, 13)
        Me.tlpAdmin_user_settings_1.Controls.Add(Me.lblUser_show_cavity_reduction, 6, 0)
        Me.tlpAdmin_user_settings_1.Controls.Add(Me.lblUser_show_quality, 6, 1)
        Me.tlpAdmin_user_settings_1.Controls.Add(Me.lblUser_show_ee, 6, 2)
        Me.tlpAdmin_user_settings_1.Controls.Add(Me.lblUser_show_warning, 6, 3)
        Me.tlpAdmin_user_settings_1.Controls.Add(Me.lblUser_consumption_mail, 6, 4)
        Me.tlpAdmin_user_settings_1.Controls.Add(Me.lblUser_show_warning_order_ready, 6, 5)
        Me.tlpAdmin_user_settings_1.Controls.Add(Me.lblUser_show_warning_uncoded_stops, 6, 6)
        Me.tlpAdmin_user_settings_1.Controls.Add(Me.lblShow_warning_internal_activities, 6, 7)
        Me.tlpAdmin_user_settings_1.Controls.Add(Me.lblShow_alarm_in_client, 6, 8)
        Me.tlpAdmin_user_settings_1.Controls.Add(Me.lblTool_handling_client, 6, 9)
        Me.tlpAdmin_user_settings_1.Controls.Add(Me.lblActive_user, 6, 10)
        Me.tlpAdmin_user_settings_1.Controls.Add(Me.lblUser_dashboard_only, 6, 12)
        Me.tlpAdmin_user_settings_1.Controls.Add(Me.cbxUser_dashboard_only, 7, 12)
        Me.tlpAdmin_user_settings_1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpAdmin_user_settings_1.Location = New System.Drawing.Point(3, 3)
        Me.tlpAdmin_user_settings_1.Name = "tlpAdmin_user_settings_1"
        Me.tlpAdmin_user_settings_1.RowCount = 14
        Me.tlpAdmin_user_settings_1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tlpAdmin_user_settings_1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tlpAdmin_user_settings_1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tlpAdmin_user_settings_1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tlpAdmin_user_settings_1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tlpAdmin_user_settings_1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tlpAdmin_user_settings_1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tlpAdmin_user_settings_1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tlpAdmin_user_settings_1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tlpAdmin_user_settings_1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tlpAdmin_user_settings_1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tlpAdmin_user_settings_1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tlpAdmin_user_settings_1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tlpAdmin_user_settings_1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tlpAdmin_user_settings_1.Size = New System.Drawing.Size(975, 351)
        Me.tlpAdmin_user_settings_1.TabIndex = 199
        '
        'lblTurn_off_notices
        '
        Me.lblTurn_off_notices.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblTurn_off_notices.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lblTurn_off_notices.Location = New System.Drawing.Point(698, 325)
        Me.lblTurn_off_notices.Name = "lblTurn_off_notices"
        Me.lblTurn_off_notices.Size = New System.Drawing.Size(219, 26)
        Me.lblTurn_off_notices.TabIndex = 210
        Me.lblTurn_off_notices.Text = "Turn off notices"
        '
        'chkDeny_systemmessages
        '
        Me.chkDeny_systemmessages.AutoSize = True
        Me.chkDeny_systemmessages.Location = New System.Drawing.Point(923, 328)
        Me.chkDeny_systemmessages.Name = "chkDeny_systemmessages"
        Me.chkDeny_systemmessages.Size = New System.Drawing.Size(15, 14)
        Me.chkDeny_systemmessages.TabIndex = 209
        Me.chkDeny_systemmessages.UseVisualStyleBackColor = True
        '
        'btnSet_user_password
        '
        Me.btnSet_user_password.Enabled = False
        Me.btnSet_user_password.Location = New System.Drawing.Point(138, 28)
        Me.btnSet_user_password.Name = "btnSet_user_password"
        Me.btnSet_user_password.Size = New System.Drawing.Size(75, 19)
        Me.btnSet_user_password.TabIndex = 2
        Me.btnSet_user_password.Text = "Password"
        '
        'lblUser_username
        '
        Me.lblUser_username.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblUser_username.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUser_username.Location = New System.Drawing.Point(3, 0)
        Me.lblUser_username.Name = "lblUser_username"
        Me.lblUser_username.Size = New System.Drawing.Size(129, 25)
        Me.lblUser_username.TabIndex = 86
        Me.lblUser_username.Text = "Username *"
        '
        'cbxActive_user
        '
        Me.cbxActive_user.AutoSize = True
        Me.cbxActive_user.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbxActive_user.Location = New System.Drawing.Point(923, 253)
        Me.cbxActive_user.Name = "cbxActive_user"
        Me.cbxActive_user.Size = New System.Drawing.Size(49, 19)
        Me.cbxActive_user.TabIndex = 39
        Me.cbxActive_user.UseVisualStyleBackColor = True
        '
        'cbxUser_show_tool_menu_in_client
        '
        Me.cbxUser_show_tool_menu_in_client.AutoSize = True
        Me.cbxUser_show_tool_menu_in_client.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbxUser_show_tool_menu_in_client.Location = New System.Drawing.Point(923, 278)
        Me.cbxUser_show_tool_menu_in_client.Name = "cbxUser_show_tool_menu_in_client"
        Me.cbxUser_show_tool_menu_in_client.Size = New System.Drawing.Size(49, 19)
        Me.cbxUser_show_tool_menu_in_client.TabIndex = 40
        Me.cbxUser_show_tool_menu_in_client.UseVisualStyleBackColor = True
        '
        'cbxTool_handling_client
        '
        Me.cbxTool_handling_client.AutoSize = True
        Me.cbxTool_handling_client.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbxTool_handling_client.Location = New System.Drawing.Point(923, 228)
        Me.cbxTool_handling_client.Name = "cbxTool_handling_client"
        Me.cbxTool_handling_client.Size = New System.Drawing.Size(49, 19)
        Me.cbxTool_handling_client.TabIndex = 38
        Me.cbxTool_handling_client.UseVisualStyleBackColor = True
        Me.cbxTool_handling_client.Visible = False
        '
        'lblUser_show_tool_menu_in_client
        '
        Me.lblUser_show_tool_menu_in_client.AutoSize = True
        Me.lblUser_show_tool_menu_in_client.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblUser_show_tool_menu_in_client.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lblUser_show_tool_menu_in_client.Location = New System.Drawing.Point(698, 275)
        Me.lblUser_show_tool_menu_in_client.Name = "lblUser_show_tool_menu_in_client"
        Me.lblUser_show_tool_menu_in_client.Size = New System.Drawing.Size(219, 25)
        Me.lblUser_show_tool_menu_in_client.TabIndex = 196
        Me.lblUser_show_tool_menu_in_client.Text = "Show tool in client"
        '
        'txtEmployee_pin_code
        '
        Me.txtEmployee_pin_code.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtEmployee_pin_code.Location = New System.Drawing.Point(138, 153)
        Me.txtEmployee_pin_code.MaxLength = 20
        Me.txtEmployee_pin_code.Name = "txtEmployee_pin_code"
        Me.txtEmployee_pin_code.Size = New System.Drawing.Size(174, 21)
        Me.txtEmployee_pin_code.TabIndex = 7
        '
        'cbxShow_alarm_in_client
        '
        Me.cbxShow_alarm_in_client.AutoSize = True
        Me.cbxShow_alarm_in_client.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbxShow_alarm_in_client.Location = New System.Drawing.Point(923, 203)
        Me.cbxShow_alarm_in_client.Name = "cbxShow_alarm_in_client"
        Me.cbxShow_alarm_in_client.Size = New System.Drawing.Size(49, 19)
        Me.cbxShow_alarm_in_client.TabIndex = 37
        Me.cbxShow_alarm_in_client.UseVisualStyleBackColor = True
        '
        'lblUser_password
        '
        Me.lblUser_password.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblUser_password.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUser_password.Location = New System.Drawing.Point(3, 25)
        Me.lblUser_password.Name = "lblUser_password"
        Me.lblUser_password.Size = New System.Drawing.Size(129, 25)
        Me.lblUser_password.TabIndex = 116
        Me.lblUser_password.Text = "Password *"
        '
        'cbxShow_warning_internal_activity
        '
        Me.cbxShow_warning_internal_activity.AutoSize = True
        Me.cbxShow_warning_internal_activity.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbxShow_warning_internal_activity.Location = New System.Drawing.Point(923, 178)
        Me.cbxShow_warning_internal_activity.Name = "cbxShow_warning_internal_activity"
        Me.cbxShow_warning_internal_activity.Size = New System.Drawing.Size(49, 19)
        Me.cbxShow_warning_internal_activity.TabIndex = 36
        Me.cbxShow_warning_internal_activity.UseVisualStyleBackColor = True
        '
        'lblEmployee_pin_code
        '
        Me.lblEmployee_pin_code.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblEmployee_pin_code.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEmployee_pin_code.Location = New System.Drawing.Point(3, 150)
        Me.lblEmployee_pin_code.Name = "lblEmployee_pin_code"
        Me.lblEmployee_pin_code.Size = New System.Drawing.Size(129, 25)
        Me.lblEmployee_pin_code.TabIndex = 197
        Me.lblEmployee_pin_code.Text = "Employee pin code"
        '
        'cbxUser_show_warning_uncoded_stops
        '
        Me.cbxUser_show_warning_uncoded_stops.AutoSize = True
        Me.cbxUser_show_warning_uncoded_stops.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbxUser_show_warning_uncoded_stops.Location = New System.Drawing.Point(923, 153)
        Me.cbxUser_show_warning_uncoded_stops.Name = "cbxUser_show_warning_uncoded_stops"
        Me.cbxUser_show_warning_uncoded_stops.Size = New System.Drawing.Size(49, 19)
        Me.cbxUser_show_warning_uncoded_stops.TabIndex = 35
        Me.cbxUser_show_warning_uncoded_stops.UseVisualStyleBackColor = True
        Me.cbxUser_show_warning_uncoded_stops.Visible = False
        '
        'lblUser_last_name
        '
        Me.lblUser_last_name.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblUser_last_name.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUser_last_name.Location = New System.Drawing.Point(3, 50)
        Me.lblUser_last_name.Name = "lblUser_last_name"
        Me.lblUser_last_name.Size = New System.Drawing.Size(129, 25)
        Me.lblUser_last_name.TabIndex = 118
        Me.lblUser_last_name.Text = "Last name *"
        '
        'cbxUser_show_warning_order_ready
        '
        Me.cbxUser_show_warning_order_ready.AutoSize = True
        Me.cbxUser_show_warning_order_ready.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbxUser_show_warning_order_ready.Location = New System.Drawing.Point(923, 128)
        Me.cbxUser_show_warning_order_ready.Name = "cbxUser_show_warning_order_ready"
        Me.cbxUser_show_warning_order_ready.Size = New System.Drawing.Size(49, 19)
        Me.cbxUser_show_warning_order_ready.TabIndex = 34
        Me.cbxUser_show_warning_order_ready.UseVisualStyleBackColor = True
        Me.cbxUser_show_warning_order_ready.Visible = False
        '
        'lblUser_first_name
        '
        Me.lblUser_first_name.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblUser_first_name.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUser_first_name.Location = New System.Drawing.Point(3, 75)
        Me.lblUser_first_name.Name = "lblUser_first_name"
        Me.lblUser_first_name.Size = New System.Drawing.Size(129, 25)
        Me.lblUser_first_name.TabIndex = 120
        Me.lblUser_first_name.Text = "First name *"
        '
        'cbxUser_consumption_mail
        '
        Me.cbxUser_consumption_mail.AutoSize = True
        Me.cbxUser_consumption_mail.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbxUser_consumption_mail.Location = New System.Drawing.Point(923, 103)
        Me.cbxUser_consumption_mail.Name = "cbxUser_consumption_mail"
        Me.cbxUser_consumption_mail.Size = New System.Drawing.Size(49, 19)
        Me.cbxUser_consumption_mail.TabIndex = 33
        Me.cbxUser_consumption_mail.UseVisualStyleBackColor = True
        '
        'lblUser_signature
        '
        Me.lblUser_signature.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblUser_signature.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUser_signature.Location = New System.Drawing.Point(3, 100)
        Me.lblUser_signature.Name = "lblUser_signature"
        Me.lblUser_signature.Size = New System.Drawing.Size(129, 25)
        Me.lblUser_signature.TabIndex = 124
        Me.lblUser_signature.Text = "Signature *"
        '
        'cbxUser_show_warning
        '
        Me.cbxUser_show_warning.AutoSize = True
        Me.cbxUser_show_warning.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbxUser_show_warning.Location = New System.Drawing.Point(923, 78)
        Me.cbxUser_show_warning.Name = "cbxUser_show_warning"
        Me.cbxUser_show_warning.Size = New System.Drawing.Size(49, 19)
        Me.cbxUser_show_warning.TabIndex = 32
        Me.cbxUser_show_warning.UseVisualStyleBackColor = True
        Me.cbxUser_show_warning.Visible = False
        '
        'lblUser_employee
        '
        Me.lblUser_employee.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblUser_employee.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUser_employee.Location = New System.Drawing.Point(3, 125)
        Me.lblUser_employee.Name = "lblUser_employee"
        Me.lblUser_employee.Size = New System.Drawing.Size(129, 25)
        Me.lblUser_employee.TabIndex = 147
        Me.lblUser_employee.Text = "Employee"
        '
        'cbxUser_show_ee
        '
        Me.cbxUser_show_ee.AutoSize = True
        Me.cbxUser_show_ee.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbxUser_show_ee.Location = New System.Drawing.Point(923, 53)
        Me.cbxUser_show_ee.Name = "cbxUser_show_ee"
        Me.cbxUser_show_ee.Size = New System.Drawing.Size(49, 19)
        Me.cbxUser_show_ee.TabIndex = 31
        Me.cbxUser_show_ee.UseVisualStyleBackColor = True
        '
        'lblUser_direct_phone
        '
        Me.lblUser_direct_phone.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblUser_direct_phone.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUser_direct_phone.Location = New System.Drawing.Point(3, 175)
        Me.lblUser_direct_phone.Name = "lblUser_direct_phone"
        Me.lblUser_direct_phone.Size = New System.Drawing.Size(129, 25)
        Me.lblUser_direct_phone.TabIndex = 133
        Me.lblUser_direct_phone.Text = "Direct phone"
        '
        'cbxUser_show_quality
        '
        Me.cbxUser_show_quality.AutoSize = True
        Me.cbxUser_show_quality.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbxUser_show_quality.Location = New System.Drawing.Point(923, 28)
        Me.cbxUser_show_quality.Name = "cbxUser_show_quality"
        Me.cbxUser_show_quality.Size = New System.Drawing.Size(49, 19)
        Me.cbxUser_show_quality.TabIndex = 30
        Me.cbxUser_show_quality.UseVisualStyleBackColor = True
        '
        'lblUser_mobile
        '
        Me.lblUser_mobile.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblUser_mobile.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUser_mobile.Location = New System.Drawing.Point(3, 200)
        Me.lblUser_mobile.Name = "lblUser_mobile"
        Me.lblUser_mobile.Size = New System.Drawing.Size(129, 25)
        Me.lblUser_mobile.TabIndex = 137
        Me.lblUser_mobile.Text = "Mobile"
        '
        'cbxUser_show_cavity_reduction
        '
        Me.cbxUser_show_cavity_reduction.AutoSize = True
        Me.cbxUser_show_cavity_reduction.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbxUser_show_cavity_reduction.Location = New System.Drawing.Point(923, 3)
        Me.cbxUser_show_cavity_reduction.Name = "cbxUser_show_cavity_reduction"
        Me.cbxUser_show_cavity_reduction.Size = New System.Drawing.Size(49, 19)
        Me.cbxUser_show_cavity_reduction.TabIndex = 29
        Me.cbxUser_show_cavity_reduction.UseVisualStyleBackColor = True
        '
        'lblUser_email
        '
        Me.lblUser_email.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblUser_email.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUser_email.Location = New System.Drawing.Point(3, 225)
        Me.lblUser_email.Name = "lblUser_email"
        Me.lblUser_email.Size = New System.Drawing.Size(129, 25)
        Me.lblUser_email.TabIndex = 131
        Me.lblUser_email.Text = "Email"
        '
        'lblUser_security
        '
        Me.lblUser_security.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblUser_security.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUser_security.Location = New System.Drawing.Point(3, 250)
        Me.lblUser_security.Name = "lblUser_security"
        Me.lblUser_security.Size = New System.Drawing.Size(129, 25)
        Me.lblUser_security.TabIndex = 126
        Me.lblUser_security.Text = "Security (1-9) *"
        '
        'lblUser_language
        '
        Me.lblUser_language.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblUser_language.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUser_language.Location = New System.Drawing.Point(3, 275)
        Me.lblUser_language.Name = "lblUser_language"
        Me.lblUser_language.Size = New System.Drawing.Size(129, 25)
        Me.lblUser_language.TabIndex = 136
        Me.lblUser_language.Text = "Language *"
        '
        'lblUser_site
        '
        Me.lblUser_site.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblUser_site.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUser_site.Location = New System.Drawing.Point(3, 300)
        Me.lblUser_site.Name = "lblUser_site"
        Me.lblUser_site.Size = New System.Drawing.Size(129, 25)
        Me.lblUser_site.TabIndex = 145
        Me.lblUser_site.Text = "Site"
        Me.lblUser_site.Visible = False
        '
        'txtUser_username
        '
        Me.txtUser_username.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtUser_username.Location = New System.Drawing.Point(138, 3)
        Me.txtUser_username.MaxLength = 50
        Me.txtUser_username.Name = "txtUser_username"
        Me.txtUser_username.Size = New System.Drawing.Size(174, 21)
        Me.txtUser_username.TabIndex = 1
        '
        'cbxUser_system_messages
        '
        Me.cbxUser_system_messages.AutoSize = True
        Me.cbxUser_system_messages.Location = New System.Drawing.Point(508, 328)
        Me.cbxUser_system_messages.Name = "cbxUser_system_messages"
        Me.cbxUser_system_messages.Size = New System.Drawing.Size(15, 14)
        Me.cbxUser_system_messages.TabIndex = 28
        Me.cbxUser_system_messages.UseVisualStyleBackColor = True
        '
        'cbxUser_my_machines_direct
        '
        Me.cbxUser_my_machines_direct.AutoSize = True
        Me.cbxUser_my_machines_direct.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbxUser_my_machines_direct.Location = New System.Drawing.Point(508, 303)
        Me.cbxUser_my_machines_direct.Name = "cbxUser_my_machines_direct"
        Me.cbxUser_my_machines_direct.Size = New System.Drawing.Size(174, 19)
        Me.cbxUser_my_machines_direct.TabIndex = 27
        Me.cbxUser_my_machines_direct.UseVisualStyleBackColor = True
        '
        'txtUser_last_name
        '
        Me.txtUser_last_name.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtUser_last_name.Location = New System.Drawing.Point(138, 53)
        Me.txtUser_last_name.MaxLength = 50
        Me.txtUser_last_name.Name = "txtUser_last_name"
        Me.txtUser_last_name.Size = New System.Drawing.Size(174, 21)
        Me.txtUser_last_name.TabIndex = 3
        '
        'txtUser_first_name
        '
        Me.txtUser_first_name.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtUser_first_name.Location = New System.Drawing.Point(138, 78)
        Me.txtUser_first_name.MaxLength = 50
        Me.txtUser_first_name.Name = "txtUser_first_name"
        Me.txtUser_first_name.Size = New System.Drawing.Size(174, 21)
        Me.txtUser_first_name.TabIndex = 4
        '
        'txtUser_signature
        '
        Me.txtUser_signature.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtUser_signature.Location = New System.Drawing.Point(138, 103)
        Me.txtUser_signature.MaxLength = 50
        Me.txtUser_signature.Name = "txtUser_signature"
        Me.txtUser_signature.Size = New System.Drawing.Size(174, 21)
        Me.txtUser_signature.TabIndex = 5
        '
        'txtUser_employee
        '
        Me.txtUser_employee.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtUser_employee.Location = New System.Drawing.Point(138, 128)
        Me.txtUser_employee.MaxLength = 10
        Me.txtUser_employee.Name = "txtUser_employee"
        Me.txtUser_employee.Size = New System.Drawing.Size(174, 21)
        Me.txtUser_employee.TabIndex = 6
        '
        'txtUser_direct_phone
        '
        Me.txtUser_direct_phone.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtUser_direct_phone.Location = New System.Drawing.Point(138, 178)
        Me.txtUser_direct_phone.MaxLength = 50
        Me.txtUser_direct_phone.Name = "txtUser_direct_phone"
        Me.txtUser_direct_phone.Size = New System.Drawing.Size(174, 21)
        Me.txtUser_direct_phone.TabIndex = 8
        '
        'txtUser_mobile
        '
        Me.txtUser_mobile.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtUser_mobile.Location = New System.Drawing.Point(138, 203)
        Me.txtUser_mobile.MaxLength = 50
        Me.txtUser_mobile.Name = "txtUser_mobile"
        Me.txtUser_mobile.Size = New System.Drawing.Size(174, 21)
        Me.txtUser_mobile.TabIndex = 9
        '
        'txtUser_email
        '
        Me.txtUser_email.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtUser_email.Location = New System.Drawing.Point(138, 228)
        Me.txtUser_email.MaxLength = 50
        Me.txtUser_email.Name = "txtUser_email"
        Me.txtUser_email.Size = New System.Drawing.Size(174, 21)
        Me.txtUser_email.TabIndex = 10
        '
        'txtUser_security
        '
        Me.txtUser_security.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtUser_security.Location = New System.Drawing.Point(138, 253)
        Me.txtUser_security.Name = "txtUser_security"
        Me.txtUser_security.Size = New System.Drawing.Size(174, 21)
        Me.txtUser_security.TabIndex = 11
        '
        'cmbUser_language
        '
        Me.cmbUser_language.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cmbUser_language.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbUser_language.FormattingEnabled = True
        Me.cmbUser_language.Location = New System.Drawing.Point(138, 278)
        Me.cmbUser_language.Name = "cmbUser_language"
        Me.cmbUser_language.Size = New System.Drawing.Size(174, 21)
        Me.cmbUser_language.TabIndex = 12
        '
        'cmbUser_site
        '
        Me.cmbUser_site.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cmbUser_site.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbUser_site.FormattingEnabled = True
        Me.cmbUser_site.Location = New System.Drawing.Point(138, 303)
        Me.cmbUser_site.Name = "cmbUser_site"
        Me.cmbUser_site.Size = New System.Drawing.Size(174, 21)
        Me.cmbUser_site.TabIndex = 13
        Me.cmbUser_site.Visible = False
        '
        'lblUser_department
        '
        Me.lblUser_department.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUser_department.Location = New System.Drawing.Point(3, 325)
        Me.lblUser_department.Name = "lblUser_department"
        Me.lblUser_department.Size = New System.Drawing.Size(129, 19)
        Me.lblUser_department.TabIndex = 132
        Me.lblUser_department.Text = "Department *"
        '
        'cmbUser_department
        '
        Me.cmbUser_department.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cmbUser_department.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbUser_department.FormattingEnabled = True
        Me.cmbUser_department.Location = New System.Drawing.Point(138, 328)
        Me.cmbUser_department.Name = "cmbUser_department"
        Me.cmbUser_department.Size = New System.Drawing.Size(174, 21)
        Me.cmbUser_department.TabIndex = 14
        '
        'lblUser_zone
        '
        Me.lblUser_zone.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblUser_zone.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUser_zone.Location = New System.Drawing.Point(328, 0)
        Me.lblUser_zone.Name = "lblUser_zone"
        Me.lblUser_zone.Size = New System.Drawing.Size(174, 25)
        Me.lblUser_zone.TabIndex = 143
        Me.lblUser_zone.Text = "Zone"
        '
        'cmbUser_zone
        '
        Me.cmbUser_zone.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cmbUser_zone.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbUser_zone.FormattingEnabled = True
        Me.cmbUser_zone.Location = New System.Drawing.Point(508, 3)
        Me.cmbUser_zone.Name = "cmbUser_zone"
        Me.cmbUser_zone.Size = New System.Drawing.Size(174, 21)
        Me.cmbUser_zone.TabIndex = 15
        '
        'cmbUser_category
        '
        Me.cmbUser_category.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cmbUser_category.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbUser_category.FormattingEnabled = True
        Me.cmbUser_category.Location = New System.Drawing.Point(508, 28)
        Me.cmbUser_category.Name = "cmbUser_category"
        Me.cmbUser_category.Size = New System.Drawing.Size(174, 21)
        Me.cmbUser_category.TabIndex = 16
        '
        'cmbUser_machine_priority
        '
        Me.cmbUser_machine_priority.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cmbUser_machine_priority.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbUser_machine_priority.FormattingEnabled = True
        Me.cmbUser_machine_priority.Location = New System.Drawing.Point(508, 53)
        Me.cmbUser_machine_priority.Name = "cmbUser_machine_priority"
        Me.cmbUser_machine_priority.Size = New System.Drawing.Size(174, 21)
        Me.cmbUser_machine_priority.TabIndex = 17
        '
        'cmbUser_show_overview_type
        '
        Me.cmbUser_show_overview_type.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cmbUser_show_overview_type.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbUser_show_overview_type.FormattingEnabled = True
        Me.cmbUser_show_overview_type.Location = New System.Drawing.Point(508, 78)
        Me.cmbUser_show_overview_type.Name = "cmbUser_show_overview_type"
        Me.cmbUser_show_overview_type.Size = New System.Drawing.Size(174, 21)
        Me.cmbUser_show_overview_type.TabIndex = 18
        '
        'cmbUser_KPI_group
        '
        Me.cmbUser_KPI_group.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cmbUser_KPI_group.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbUser_KPI_group.FormattingEnabled = True
        Me.cmbUser_KPI_group.Location = New System.Drawing.Point(508, 103)
        Me.cmbUser_KPI_group.Name = "cmbUser_KPI_group"
        Me.cmbUser_KPI_group.Size = New System.Drawing.Size(174, 21)
        Me.cmbUser_KPI_group.TabIndex = 19
        '
        'cmbUser_show_cavities
        '
        Me.cmbUser_show_cavities.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cmbUser_show_cavities.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbUser_show_cavities.FormattingEnabled = True
        Me.cmbUser_show_cavities.Location = New System.Drawing.Point(508, 128)
        Me.cmbUser_show_cavities.Name = "cmbUser_show_cavities"
        Me.cmbUser_show_cavities.Size = New System.Drawing.Size(174, 21)
        Me.cmbUser_show_cavities.TabIndex = 20
        '
        'cmbUser_overview
        '
        Me.cmbUser_overview.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cmbUser_overview.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbUser_overview.FormattingEnabled = True
        Me.cmbUser_overview.Location = New System.Drawing.Point(508, 153)
        Me.cmbUser_overview.Name = "cmbUser_overview"
        Me.cmbUser_overview.Size = New System.Drawing.Size(174, 21)
        Me.cmbUser_overview.TabIndex = 21
        '
        'txtUser_order_remaining_time
        '
        Me.txtUser_order_remaining_time.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtUser_order_remaining_time.Location = New System.Drawing.Point(508, 178)
        Me.txtUser_order_remaining_time.MaxLength = 50
        Me.txtUser_order_remaining_time.Name = "txtUser_order_remaining_time"
        Me.txtUser_order_remaining_time.Size = New System.Drawing.Size(174, 21)
        Me.txtUser_order_remaining_time.TabIndex = 22
        '
        'cmbUser_internal_activity_function
        '
        Me.cmbUser_internal_activity_function.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cmbUser_internal_activity_function.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbUser_internal_activity_function.FormattingEnabled = True
        Me.cmbUser_internal_activity_function.Location = New System.Drawing.Point(508, 203)
        Me.cmbUser_internal_activity_function.Name = "cmbUser_internal_activity_function"
        Me.cmbUser_internal_activity_function.Size = New System.Drawing.Size(174, 21)
        Me.cmbUser_internal_activity_function.TabIndex = 23
        '
        'cmbUser_overview_info
        '
        Me.cmbUser_overview_info.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cmbUser_overview_info.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbUser_overview_info.FormattingEnabled = True
        Me.cmbUser_overview_info.Location = New System.Drawing.Point(508, 228)
        Me.cmbUser_overview_info.Name = "cmbUser_overview_info"
        Me.cmbUser_overview_info.Size = New System.Drawing.Size(174, 21)
        Me.cmbUser_overview_info.TabIndex = 24
        '
        'cmbUser_view_order_overview
        '
        Me.cmbUser_view_order_overview.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cmbUser_view_order_overview.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbUser_view_order_overview.FormattingEnabled = True
        Me.cmbUser_view_order_overview.Location = New System.Drawing.Point(508, 253)
        Me.cmbUser_view_order_overview.Name = "cmbUser_view_order_overview"
        Me.cmbUser_view_order_overview.Size = New System.Drawing.Size(174, 21)
        Me.cmbUser_view_order_overview.TabIndex = 25
        '
        'lblUser_category
        '
        Me.lblUser_category.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblUser_category.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUser_category.Location = New System.Drawing.Point(328, 25)
        Me.lblUser_category.Name = "lblUser_category"
        Me.lblUser_category.Size = New System.Drawing.Size(174, 25)
        Me.lblUser_category.TabIndex = 144
        Me.lblUser_category.Text = "Category"
        '
        'lblUser_show_machine_priority
        '
        Me.lblUser_show_machine_priority.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblUser_show_machine_priority.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUser_show_machine_priority.Location = New System.Drawing.Point(328, 50)
        Me.lblUser_show_machine_priority.Name = "lblUser_show_machine_priority"
        Me.lblUser_show_machine_priority.Size = New System.Drawing.Size(174, 25)
        Me.lblUser_show_machine_priority.TabIndex = 149
        Me.lblUser_show_machine_priority.Text = "Show machine priority"
        '
        'lblUser_show_overview_type
        '
        Me.lblUser_show_overview_type.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblUser_show_overview_type.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUser_show_overview_type.Location = New System.Drawing.Point(328, 75)
        Me.lblUser_show_overview_type.Name = "lblUser_show_overview_type"
        Me.lblUser_show_overview_type.Size = New System.Drawing.Size(174, 25)
        Me.lblUser_show_overview_type.TabIndex = 163
        Me.lblUser_show_overview_type.Text = "Show overview type"
        '
        'lblUser_KPI_group
        '
        Me.lblUser_KPI_group.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblUser_KPI_group.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUser_KPI_group.Location = New System.Drawing.Point(328, 100)
        Me.lblUser_KPI_group.Name = "lblUser_KPI_group"
        Me.lblUser_KPI_group.Size = New System.Drawing.Size(174, 25)
        Me.lblUser_KPI_group.TabIndex = 175
        Me.lblUser_KPI_group.Text = "KPI group"
        '
        'lblUser_show_cavities
        '
        Me.lblUser_show_cavities.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblUser_show_cavities.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUser_show_cavities.Location = New System.Drawing.Point(328, 125)
        Me.lblUser_show_cavities.Name = "lblUser_show_cavities"
        Me.lblUser_show_cavities.Size = New System.Drawing.Size(174, 25)
        Me.lblUser_show_cavities.TabIndex = 165
        Me.lblUser_show_cavities.Text = "Show cavities"
        '
        'lblUser_overview
        '
        Me.lblUser_overview.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblUser_overview.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUser_overview.Location = New System.Drawing.Point(328, 150)
    End Sub
End Class
