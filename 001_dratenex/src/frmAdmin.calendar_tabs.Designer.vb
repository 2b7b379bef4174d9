Partial Class frmAdmin
    Inherits DevExpress.XtraEditors.XtraForm

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart10()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAdmin))
        Me.lblDaytype_daytype.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDaytype_daytype.Location = New System.Drawing.Point(6, 20)
        Me.lblDaytype_daytype.Name = "lblDaytype_daytype"
        Me.lblDaytype_daytype.Size = New System.Drawing.Size(210, 23)
        Me.lblDaytype_daytype.TabIndex = 124
        Me.lblDaytype_daytype.Text = "Daytype"
        '
        'txtDaytype_daytype
        '
        Me.txtDaytype_daytype.Location = New System.Drawing.Point(245, 19)
        Me.txtDaytype_daytype.Name = "txtDaytype_daytype"
        Me.txtDaytype_daytype.Size = New System.Drawing.Size(230, 21)
        Me.txtDaytype_daytype.TabIndex = 60
        '
        'txtDaytype_notes
        '
        Me.txtDaytype_notes.Location = New System.Drawing.Point(245, 71)
        Me.txtDaytype_notes.MaxLength = 50
        Me.txtDaytype_notes.Name = "txtDaytype_notes"
        Me.txtDaytype_notes.Size = New System.Drawing.Size(230, 21)
        Me.txtDaytype_notes.TabIndex = 62
        '
        'txtDaytype_description
        '
        Me.txtDaytype_description.Location = New System.Drawing.Point(245, 45)
        Me.txtDaytype_description.MaxLength = 30
        Me.txtDaytype_description.Name = "txtDaytype_description"
        Me.txtDaytype_description.Size = New System.Drawing.Size(230, 21)
        Me.txtDaytype_description.TabIndex = 61
        '
        'lblDaytype_description
        '
        Me.lblDaytype_description.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDaytype_description.Location = New System.Drawing.Point(6, 47)
        Me.lblDaytype_description.Name = "lblDaytype_description"
        Me.lblDaytype_description.Size = New System.Drawing.Size(209, 19)
        Me.lblDaytype_description.TabIndex = 125
        Me.lblDaytype_description.Text = "Description"
        '
        'lblDaytype_notes
        '
        Me.lblDaytype_notes.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDaytype_notes.Location = New System.Drawing.Point(6, 72)
        Me.lblDaytype_notes.Name = "lblDaytype_notes"
        Me.lblDaytype_notes.Size = New System.Drawing.Size(198, 19)
        Me.lblDaytype_notes.TabIndex = 126
        Me.lblDaytype_notes.Text = "Notes"
        '
        'gpbDaytype_schedule
        '
        Me.gpbDaytype_schedule.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbDaytype_schedule.Controls.Add(Me.gcDaytype_schedules)
        Me.gpbDaytype_schedule.Controls.Add(Me.btnDaytype_schedule_update)
        Me.gpbDaytype_schedule.Controls.Add(Me.btnDaytype_schedule_edit)
        Me.gpbDaytype_schedule.Controls.Add(Me.btnDaytype_schedule_delete)
        Me.gpbDaytype_schedule.Controls.Add(Me.btnDaytype_schedule_save)
        Me.gpbDaytype_schedule.Controls.Add(Me.btnDaytype_schedule_cancel)
        Me.gpbDaytype_schedule.Controls.Add(Me.cmbDaytype_schedule_shift)
        Me.gpbDaytype_schedule.Controls.Add(Me.lblDaytype_schedule_shift)
        Me.gpbDaytype_schedule.Controls.Add(Me.dtpDaytype_schedule_stoptime)
        Me.gpbDaytype_schedule.Controls.Add(Me.dtpDaytype_schedule_starttime)
        Me.gpbDaytype_schedule.Controls.Add(Me.cmbDaytype_schedule_daytype)
        Me.gpbDaytype_schedule.Controls.Add(Me.lblDaytype_schedule)
        Me.gpbDaytype_schedule.Controls.Add(Me.lblDaytype_schedule_starttime)
        Me.gpbDaytype_schedule.Controls.Add(Me.lblDaytype_schedule_stoptime)
        Me.gpbDaytype_schedule.Location = New System.Drawing.Point(504, 3)
        Me.gpbDaytype_schedule.Name = "gpbDaytype_schedule"
        Me.gpbDaytype_schedule.Size = New System.Drawing.Size(496, 593)
        Me.gpbDaytype_schedule.TabIndex = 129
        Me.gpbDaytype_schedule.TabStop = False
        Me.gpbDaytype_schedule.Text = "Create Daytype schedule"
        '
        'gcDaytype_schedules
        '
        Me.gcDaytype_schedules.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gcDaytype_schedules.Location = New System.Drawing.Point(9, 137)
        Me.gcDaytype_schedules.MainView = Me.gvDaytype_schedules
        Me.gcDaytype_schedules.Name = "gcDaytype_schedules"
        Me.gcDaytype_schedules.Size = New System.Drawing.Size(481, 403)
        Me.gcDaytype_schedules.TabIndex = 131
        Me.gcDaytype_schedules.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvDaytype_schedules})
        '
        'gvDaytype_schedules
        '
        Me.gvDaytype_schedules.GridControl = Me.gcDaytype_schedules
        Me.gvDaytype_schedules.Name = "gvDaytype_schedules"
        Me.gvDaytype_schedules.OptionsBehavior.Editable = False
        Me.gvDaytype_schedules.OptionsView.ShowGroupPanel = False
        '
        'btnDaytype_schedule_update
        '
        Me.btnDaytype_schedule_update.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDaytype_schedule_update.Location = New System.Drawing.Point(16, 562)
        Me.btnDaytype_schedule_update.Name = "btnDaytype_schedule_update"
        Me.btnDaytype_schedule_update.Size = New System.Drawing.Size(90, 25)
        Me.btnDaytype_schedule_update.TabIndex = 72
        Me.btnDaytype_schedule_update.Text = "Update"
        Me.btnDaytype_schedule_update.UseVisualStyleBackColor = True
        '
        'btnDaytype_schedule_edit
        '
        Me.btnDaytype_schedule_edit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDaytype_schedule_edit.Location = New System.Drawing.Point(112, 562)
        Me.btnDaytype_schedule_edit.Name = "btnDaytype_schedule_edit"
        Me.btnDaytype_schedule_edit.Size = New System.Drawing.Size(90, 25)
        Me.btnDaytype_schedule_edit.TabIndex = 73
        Me.btnDaytype_schedule_edit.Text = "Edit"
        Me.btnDaytype_schedule_edit.UseVisualStyleBackColor = True
        '
        'btnDaytype_schedule_delete
        '
        Me.btnDaytype_schedule_delete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDaytype_schedule_delete.Location = New System.Drawing.Point(208, 562)
        Me.btnDaytype_schedule_delete.Name = "btnDaytype_schedule_delete"
        Me.btnDaytype_schedule_delete.Size = New System.Drawing.Size(90, 25)
        Me.btnDaytype_schedule_delete.TabIndex = 74
        Me.btnDaytype_schedule_delete.Text = "Delete"
        Me.btnDaytype_schedule_delete.UseVisualStyleBackColor = True
        '
        'btnDaytype_schedule_save
        '
        Me.btnDaytype_schedule_save.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDaytype_schedule_save.Location = New System.Drawing.Point(304, 562)
        Me.btnDaytype_schedule_save.Name = "btnDaytype_schedule_save"
        Me.btnDaytype_schedule_save.Size = New System.Drawing.Size(90, 25)
        Me.btnDaytype_schedule_save.TabIndex = 75
        Me.btnDaytype_schedule_save.Text = "Save new"
        Me.btnDaytype_schedule_save.UseVisualStyleBackColor = True
        '
        'btnDaytype_schedule_cancel
        '
        Me.btnDaytype_schedule_cancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDaytype_schedule_cancel.Location = New System.Drawing.Point(400, 562)
        Me.btnDaytype_schedule_cancel.Name = "btnDaytype_schedule_cancel"
        Me.btnDaytype_schedule_cancel.Size = New System.Drawing.Size(90, 25)
        Me.btnDaytype_schedule_cancel.TabIndex = 76
        Me.btnDaytype_schedule_cancel.Text = "Cancel"
        Me.btnDaytype_schedule_cancel.UseVisualStyleBackColor = True
        '
        'cmbDaytype_schedule_shift
        '
        Me.cmbDaytype_schedule_shift.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbDaytype_schedule_shift.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbDaytype_schedule_shift.FormattingEnabled = True
        Me.cmbDaytype_schedule_shift.Location = New System.Drawing.Point(257, 97)
        Me.cmbDaytype_schedule_shift.Name = "cmbDaytype_schedule_shift"
        Me.cmbDaytype_schedule_shift.Size = New System.Drawing.Size(233, 21)
        Me.cmbDaytype_schedule_shift.TabIndex = 71
        '
        'lblDaytype_schedule_shift
        '
        Me.lblDaytype_schedule_shift.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDaytype_schedule_shift.Location = New System.Drawing.Point(6, 98)
        Me.lblDaytype_schedule_shift.Name = "lblDaytype_schedule_shift"
        Me.lblDaytype_schedule_shift.Size = New System.Drawing.Size(198, 19)
        Me.lblDaytype_schedule_shift.TabIndex = 130
        Me.lblDaytype_schedule_shift.Text = "Shift"
        '
        'dtpDaytype_schedule_stoptime
        '
        Me.dtpDaytype_schedule_stoptime.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dtpDaytype_schedule_stoptime.Format = System.Windows.Forms.DateTimePickerFormat.Time
        Me.dtpDaytype_schedule_stoptime.Location = New System.Drawing.Point(257, 71)
        Me.dtpDaytype_schedule_stoptime.Name = "dtpDaytype_schedule_stoptime"
        Me.dtpDaytype_schedule_stoptime.ShowUpDown = True
        Me.dtpDaytype_schedule_stoptime.Size = New System.Drawing.Size(233, 21)
        Me.dtpDaytype_schedule_stoptime.TabIndex = 70
        Me.dtpDaytype_schedule_stoptime.Value = New Date(2008, 2, 1, 18, 0, 0, 0)
        '
        'dtpDaytype_schedule_starttime
        '
        Me.dtpDaytype_schedule_starttime.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dtpDaytype_schedule_starttime.Format = System.Windows.Forms.DateTimePickerFormat.Time
        Me.dtpDaytype_schedule_starttime.Location = New System.Drawing.Point(257, 45)
        Me.dtpDaytype_schedule_starttime.Name = "dtpDaytype_schedule_starttime"
        Me.dtpDaytype_schedule_starttime.ShowUpDown = True
        Me.dtpDaytype_schedule_starttime.Size = New System.Drawing.Size(233, 21)
        Me.dtpDaytype_schedule_starttime.TabIndex = 69
        Me.dtpDaytype_schedule_starttime.Value = New Date(2008, 2, 1, 6, 0, 0, 0)
        '
        'cmbDaytype_schedule_daytype
        '
        Me.cmbDaytype_schedule_daytype.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbDaytype_schedule_daytype.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbDaytype_schedule_daytype.FormattingEnabled = True
        Me.cmbDaytype_schedule_daytype.Location = New System.Drawing.Point(257, 20)
        Me.cmbDaytype_schedule_daytype.Name = "cmbDaytype_schedule_daytype"
        Me.cmbDaytype_schedule_daytype.Size = New System.Drawing.Size(233, 21)
        Me.cmbDaytype_schedule_daytype.TabIndex = 68
        '
        'lblDaytype_schedule
        '
        Me.lblDaytype_schedule.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDaytype_schedule.Location = New System.Drawing.Point(6, 21)
        Me.lblDaytype_schedule.Name = "lblDaytype_schedule"
        Me.lblDaytype_schedule.Size = New System.Drawing.Size(210, 23)
        Me.lblDaytype_schedule.TabIndex = 124
        Me.lblDaytype_schedule.Text = "Daytype"
        '
        'lblDaytype_schedule_starttime
        '
        Me.lblDaytype_schedule_starttime.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDaytype_schedule_starttime.Location = New System.Drawing.Point(6, 48)
        Me.lblDaytype_schedule_starttime.Name = "lblDaytype_schedule_starttime"
        Me.lblDaytype_schedule_starttime.Size = New System.Drawing.Size(209, 19)
        Me.lblDaytype_schedule_starttime.TabIndex = 125
        Me.lblDaytype_schedule_starttime.Text = "Starttime"
        '
        'lblDaytype_schedule_stoptime
        '
        Me.lblDaytype_schedule_stoptime.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDaytype_schedule_stoptime.Location = New System.Drawing.Point(6, 73)
        Me.lblDaytype_schedule_stoptime.Name = "lblDaytype_schedule_stoptime"
        Me.lblDaytype_schedule_stoptime.Size = New System.Drawing.Size(198, 19)
        Me.lblDaytype_schedule_stoptime.TabIndex = 126
        Me.lblDaytype_schedule_stoptime.Text = "Stopptime"
        '
        'gpbDaytype_head
        '
        Me.gpbDaytype_head.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbDaytype_head.BackColor = System.Drawing.Color.Transparent
        Me.gpbDaytype_head.Controls.Add(Me.picDaytype)
        Me.gpbDaytype_head.Controls.Add(Me.lblDaytype_head)
        Me.gpbDaytype_head.Location = New System.Drawing.Point(1, 1)
        Me.gpbDaytype_head.Name = "gpbDaytype_head"
        Me.gpbDaytype_head.Size = New System.Drawing.Size(1002, 35)
        Me.gpbDaytype_head.TabIndex = 77
        Me.gpbDaytype_head.TabStop = False
        '
        'picDaytype
        '
        Me.picDaytype.Image = CType(resources.GetObject("picDaytype.Image"), System.Drawing.Image)
        Me.picDaytype.Location = New System.Drawing.Point(8, 8)
        Me.picDaytype.Name = "picDaytype"
        Me.picDaytype.Size = New System.Drawing.Size(24, 25)
        Me.picDaytype.TabIndex = 1
        Me.picDaytype.TabStop = False
        '
        'lblDaytype_head
        '
        Me.lblDaytype_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDaytype_head.Location = New System.Drawing.Point(34, 10)
        Me.lblDaytype_head.Name = "lblDaytype_head"
        Me.lblDaytype_head.Size = New System.Drawing.Size(460, 20)
        Me.lblDaytype_head.TabIndex = 0
        Me.lblDaytype_head.Text = "Define daytype"
        '
        'tabpCalendar_template
        '
        Me.tabpCalendar_template.Controls.Add(Me.TableLayoutPanel2)
        Me.tabpCalendar_template.Controls.Add(Me.gpbCalendar_template)
        Me.tabpCalendar_template.Location = New System.Drawing.Point(4, 22)
        Me.tabpCalendar_template.Name = "tabpCalendar_template"
        Me.tabpCalendar_template.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpCalendar_template.Size = New System.Drawing.Size(999, 637)
        Me.tabpCalendar_template.TabIndex = 7
        Me.tabpCalendar_template.Text = "Calendar template"
        Me.tabpCalendar_template.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel2.ColumnCount = 2
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.gpbCalendar_name_template, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.gpbCalendar_template_schedule, 1, 0)
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(9, 42)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 1
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(990, 594)
        Me.TableLayoutPanel2.TabIndex = 131
        '
        'gpbCalendar_name_template
        '
        Me.gpbCalendar_name_template.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbCalendar_name_template.Controls.Add(Me.lblCalendar_template_list)
        Me.gpbCalendar_name_template.Controls.Add(Me.btnCalendar_template_update)
        Me.gpbCalendar_name_template.Controls.Add(Me.btnCalendar_template_edit)
        Me.gpbCalendar_name_template.Controls.Add(Me.btnCalendar_template_delete)
        Me.gpbCalendar_name_template.Controls.Add(Me.btnCalendar_template_save)
        Me.gpbCalendar_name_template.Controls.Add(Me.btnCalendar_template_cancel)
        Me.gpbCalendar_name_template.Controls.Add(Me.lblCalendar_template_name_id)
        Me.gpbCalendar_name_template.Controls.Add(Me.txtCalendar_template_name_id)
        Me.gpbCalendar_name_template.Controls.Add(Me.txtCalendar_template_name_note)
        Me.gpbCalendar_name_template.Controls.Add(Me.txtCalendar_template_name_description)
        Me.gpbCalendar_name_template.Controls.Add(Me.lblCalendar_template_name_description)
        Me.gpbCalendar_name_template.Controls.Add(Me.lblCalendar_template_name_note)
        Me.gpbCalendar_name_template.Controls.Add(Me.dgvCalendar_template_name)
        Me.gpbCalendar_name_template.Location = New System.Drawing.Point(3, 3)
        Me.gpbCalendar_name_template.Name = "gpbCalendar_name_template"
        Me.gpbCalendar_name_template.Size = New System.Drawing.Size(489, 588)
        Me.gpbCalendar_name_template.TabIndex = 129
        Me.gpbCalendar_name_template.TabStop = False
        Me.gpbCalendar_name_template.Text = "Name calendar template"
        '
        'lblCalendar_template_list
        '
        Me.lblCalendar_template_list.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCalendar_template_list.Location = New System.Drawing.Point(6, 197)
        Me.lblCalendar_template_list.Name = "lblCalendar_template_list"
        Me.lblCalendar_template_list.Size = New System.Drawing.Size(460, 20)
        Me.lblCalendar_template_list.TabIndex = 132
        Me.lblCalendar_template_list.Text = "Calendar template"
        '
        'btnCalendar_template_update
        '
        Me.btnCalendar_template_update.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCalendar_template_update.Location = New System.Drawing.Point(5, 558)
        Me.btnCalendar_template_update.Name = "btnCalendar_template_update"
        Me.btnCalendar_template_update.Size = New System.Drawing.Size(90, 25)
        Me.btnCalendar_template_update.TabIndex = 83
        Me.btnCalendar_template_update.Text = "Update"
        Me.btnCalendar_template_update.UseVisualStyleBackColor = True
        '
        'btnCalendar_template_edit
        '
        Me.btnCalendar_template_edit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCalendar_template_edit.Location = New System.Drawing.Point(101, 558)
        Me.btnCalendar_template_edit.Name = "btnCalendar_template_edit"
        Me.btnCalendar_template_edit.Size = New System.Drawing.Size(90, 25)
        Me.btnCalendar_template_edit.TabIndex = 84
        Me.btnCalendar_template_edit.Text = "Edit"
        Me.btnCalendar_template_edit.UseVisualStyleBackColor = True
        '
        'btnCalendar_template_delete
        '
        Me.btnCalendar_template_delete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCalendar_template_delete.Location = New System.Drawing.Point(197, 558)
        Me.btnCalendar_template_delete.Name = "btnCalendar_template_delete"
        Me.btnCalendar_template_delete.Size = New System.Drawing.Size(90, 25)
        Me.btnCalendar_template_delete.TabIndex = 85
        Me.btnCalendar_template_delete.Text = "Delete"
        Me.btnCalendar_template_delete.UseVisualStyleBackColor = True
        '
        'btnCalendar_template_save
        '
        Me.btnCalendar_template_save.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCalendar_template_save.Location = New System.Drawing.Point(293, 558)
        Me.btnCalendar_template_save.Name = "btnCalendar_template_save"
        Me.btnCalendar_template_save.Size = New System.Drawing.Size(90, 25)
        Me.btnCalendar_template_save.TabIndex = 86
        Me.btnCalendar_template_save.Text = "Save new"
        Me.btnCalendar_template_save.UseVisualStyleBackColor = True
        '
        'btnCalendar_template_cancel
        '
        Me.btnCalendar_template_cancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCalendar_template_cancel.Location = New System.Drawing.Point(389, 558)
        Me.btnCalendar_template_cancel.Name = "btnCalendar_template_cancel"
        Me.btnCalendar_template_cancel.Size = New System.Drawing.Size(90, 25)
        Me.btnCalendar_template_cancel.TabIndex = 87
        Me.btnCalendar_template_cancel.Text = "Cancel"
        Me.btnCalendar_template_cancel.UseVisualStyleBackColor = True
        '
        'lblCalendar_template_name_id
        '
        Me.lblCalendar_template_name_id.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCalendar_template_name_id.Location = New System.Drawing.Point(6, 20)
        Me.lblCalendar_template_name_id.Name = "lblCalendar_template_name_id"
        Me.lblCalendar_template_name_id.Size = New System.Drawing.Size(210, 23)
        Me.lblCalendar_template_name_id.TabIndex = 124
        Me.lblCalendar_template_name_id.Text = "CalendarID"
        '
        'txtCalendar_template_name_id
        '
        Me.txtCalendar_template_name_id.Location = New System.Drawing.Point(245, 19)
        Me.txtCalendar_template_name_id.Name = "txtCalendar_template_name_id"
        Me.txtCalendar_template_name_id.Size = New System.Drawing.Size(230, 21)
        Me.txtCalendar_template_name_id.TabIndex = 80
        '
        'txtCalendar_template_name_note
        '
        Me.txtCalendar_template_name_note.Location = New System.Drawing.Point(245, 71)
        Me.txtCalendar_template_name_note.MaxLength = 50
        Me.txtCalendar_template_name_note.Name = "txtCalendar_template_name_note"
        Me.txtCalendar_template_name_note.Size = New System.Drawing.Size(230, 21)
        Me.txtCalendar_template_name_note.TabIndex = 82
        '
        'txtCalendar_template_name_description
        '
        Me.txtCalendar_template_name_description.Location = New System.Drawing.Point(245, 45)
        Me.txtCalendar_template_name_description.MaxLength = 50
        Me.txtCalendar_template_name_description.Name = "txtCalendar_template_name_description"
        Me.txtCalendar_template_name_description.Size = New System.Drawing.Size(230, 21)
        Me.txtCalendar_template_name_description.TabIndex = 81
        '
        'lblCalendar_template_name_description
        '
        Me.lblCalendar_template_name_description.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCalendar_template_name_description.Location = New System.Drawing.Point(6, 47)
        Me.lblCalendar_template_name_description.Name = "lblCalendar_template_name_description"
        Me.lblCalendar_template_name_description.Size = New System.Drawing.Size(209, 19)
        Me.lblCalendar_template_name_description.TabIndex = 125
        Me.lblCalendar_template_name_description.Text = "Description"
        '
        'lblCalendar_template_name_note
        '
        Me.lblCalendar_template_name_note.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCalendar_template_name_note.Location = New System.Drawing.Point(6, 72)
        Me.lblCalendar_template_name_note.Name = "lblCalendar_template_name_note"
        Me.lblCalendar_template_name_note.Size = New System.Drawing.Size(198, 19)
        Me.lblCalendar_template_name_note.TabIndex = 126
        Me.lblCalendar_template_name_note.Text = "Notes"
        '
        'dgvCalendar_template_name
        '
        Me.dgvCalendar_template_name.AllowUserToAddRows = False
        Me.dgvCalendar_template_name.AllowUserToDeleteRows = False
        Me.dgvCalendar_template_name.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgvCalendar_template_name.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvCalendar_template_name.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.dgvCalendar_template_name.Location = New System.Drawing.Point(5, 220)
        Me.dgvCalendar_template_name.MultiSelect = False
        Me.dgvCalendar_template_name.Name = "dgvCalendar_template_name"
        Me.dgvCalendar_template_name.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvCalendar_template_name.Size = New System.Drawing.Size(474, 239)
        Me.dgvCalendar_template_name.TabIndex = 77
        Me.dgvCalendar_template_name.TabStop = False
        '
        'gpbCalendar_template_schedule
        '
        Me.gpbCalendar_template_schedule.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbCalendar_template_schedule.Controls.Add(Me.lblCalendar_template_schedule_calendar_template_show)
        Me.gpbCalendar_template_schedule.Controls.Add(Me.btnCalendar_template_schedule_add)
        Me.gpbCalendar_template_schedule.Controls.Add(Me.btnCalendar_template_schedule_show)
        Me.gpbCalendar_template_schedule.Controls.Add(Me.cmbCalendar_template_schedule_calendar_template)
        Me.gpbCalendar_template_schedule.Controls.Add(Me.lblCalendar_template_schedule_calendar_template)
        Me.gpbCalendar_template_schedule.Controls.Add(Me.txtCalendar_template_schedule_day_no)
        Me.gpbCalendar_template_schedule.Controls.Add(Me.btnCalendar_template_schedule_delete)
        Me.gpbCalendar_template_schedule.Controls.Add(Me.btnCalendar_template_schedule_cancel)
        Me.gpbCalendar_template_schedule.Controls.Add(Me.cmbCalendar_template_schedule_day_type)
        Me.gpbCalendar_template_schedule.Controls.Add(Me.lblCalendar_template_schedule_day_type)
        Me.gpbCalendar_template_schedule.Controls.Add(Me.lblCalendar_template_schedule_day_no)
        Me.gpbCalendar_template_schedule.Controls.Add(Me.dgvCalendar_template_schedule)
        Me.gpbCalendar_template_schedule.Location = New System.Drawing.Point(498, 3)
        Me.gpbCalendar_template_schedule.Name = "gpbCalendar_template_schedule"
        Me.gpbCalendar_template_schedule.Size = New System.Drawing.Size(489, 588)
        Me.gpbCalendar_template_schedule.TabIndex = 130
        Me.gpbCalendar_template_schedule.TabStop = False
        Me.gpbCalendar_template_schedule.Text = "Create Calendar template"
        '
        'lblCalendar_template_schedule_calendar_template_show
        '
        Me.lblCalendar_template_schedule_calendar_template_show.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCalendar_template_schedule_calendar_template_show.Location = New System.Drawing.Point(6, 84)
        Me.lblCalendar_template_schedule_calendar_template_show.Name = "lblCalendar_template_schedule_calendar_template_show"
        Me.lblCalendar_template_schedule_calendar_template_show.Size = New System.Drawing.Size(460, 20)
        Me.lblCalendar_template_schedule_calendar_template_show.TabIndex = 142
        Me.lblCalendar_template_schedule_calendar_template_show.Text = "Calendar template"
        '
        'btnCalendar_template_schedule_add
        '
        Me.btnCalendar_template_schedule_add.Location = New System.Drawing.Point(397, 163)
        Me.btnCalendar_template_schedule_add.Name = "btnCalendar_template_schedule_add"
        Me.btnCalendar_template_schedule_add.Size = New System.Drawing.Size(90, 25)
        Me.btnCalendar_template_schedule_add.TabIndex = 92
        Me.btnCalendar_template_schedule_add.Text = "Add"
        Me.btnCalendar_template_schedule_add.UseVisualStyleBackColor = True
        '
        'btnCalendar_template_schedule_show
        '
        Me.btnCalendar_template_schedule_show.Location = New System.Drawing.Point(397, 47)
        Me.btnCalendar_template_schedule_show.Name = "btnCalendar_template_schedule_show"
        Me.btnCalendar_template_schedule_show.Size = New System.Drawing.Size(90, 25)
        Me.btnCalendar_template_schedule_show.TabIndex = 89
        Me.btnCalendar_template_schedule_show.Text = "Show"
        Me.btnCalendar_template_schedule_show.UseVisualStyleBackColor = True
        '
        'cmbCalendar_template_schedule_calendar_template
        '
        Me.cmbCalendar_template_schedule_calendar_template.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbCalendar_template_schedule_calendar_template.FormattingEnabled = True
        Me.cmbCalendar_template_schedule_calendar_template.Location = New System.Drawing.Point(257, 20)
        Me.cmbCalendar_template_schedule_calendar_template.Name = "cmbCalendar_template_schedule_calendar_template"
        Me.cmbCalendar_template_schedule_calendar_template.Size = New System.Drawing.Size(230, 21)
        Me.cmbCalendar_template_schedule_calendar_template.TabIndex = 88
        '
        'lblCalendar_template_schedule_calendar_template
        '
        Me.lblCalendar_template_schedule_calendar_template.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCalendar_template_schedule_calendar_template.Location = New System.Drawing.Point(6, 21)
        Me.lblCalendar_template_schedule_calendar_template.Name = "lblCalendar_template_schedule_calendar_template"
        Me.lblCalendar_template_schedule_calendar_template.Size = New System.Drawing.Size(210, 23)
        Me.lblCalendar_template_schedule_calendar_template.TabIndex = 138
        Me.lblCalendar_template_schedule_calendar_template.Text = "Calendartemplate"
        '
        'txtCalendar_template_schedule_day_no
        '
        Me.txtCalendar_template_schedule_day_no.Location = New System.Drawing.Point(257, 137)
        Me.txtCalendar_template_schedule_day_no.Name = "txtCalendar_template_schedule_day_no"
        Me.txtCalendar_template_schedule_day_no.Size = New System.Drawing.Size(230, 21)
        Me.txtCalendar_template_schedule_day_no.TabIndex = 91
        '
        'btnCalendar_template_schedule_delete
        '
        Me.btnCalendar_template_schedule_delete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCalendar_template_schedule_delete.Location = New System.Drawing.Point(393, 480)
        Me.btnCalendar_template_schedule_delete.Name = "btnCalendar_template_schedule_delete"
        Me.btnCalendar_template_schedule_delete.Size = New System.Drawing.Size(90, 25)
        Me.btnCalendar_template_schedule_delete.TabIndex = 93
        Me.btnCalendar_template_schedule_delete.Text = "Delete row"
        Me.btnCalendar_template_schedule_delete.UseVisualStyleBackColor = True
        '
        'btnCalendar_template_schedule_cancel
        '
        Me.btnCalendar_template_schedule_cancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCalendar_template_schedule_cancel.Location = New System.Drawing.Point(393, 556)
        Me.btnCalendar_template_schedule_cancel.Name = "btnCalendar_template_schedule_cancel"
        Me.btnCalendar_template_schedule_cancel.Size = New System.Drawing.Size(90, 25)
        Me.btnCalendar_template_schedule_cancel.TabIndex = 94
        Me.btnCalendar_template_schedule_cancel.Text = "Cancel"
        Me.btnCalendar_template_schedule_cancel.UseVisualStyleBackColor = True
        '
        'cmbCalendar_template_schedule_day_type
        '
        Me.cmbCalendar_template_schedule_day_type.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbCalendar_template_schedule_day_type.FormattingEnabled = True
        Me.cmbCalendar_template_schedule_day_type.Location = New System.Drawing.Point(257, 112)
        Me.cmbCalendar_template_schedule_day_type.Name = "cmbCalendar_template_schedule_day_type"
        Me.cmbCalendar_template_schedule_day_type.Size = New System.Drawing.Size(230, 21)
        Me.cmbCalendar_template_schedule_day_type.TabIndex = 90
        '
        'lblCalendar_template_schedule_day_type
        '
        Me.lblCalendar_template_schedule_day_type.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCalendar_template_schedule_day_type.Location = New System.Drawing.Point(6, 113)
        Me.lblCalendar_template_schedule_day_type.Name = "lblCalendar_template_schedule_day_type"
        Me.lblCalendar_template_schedule_day_type.Size = New System.Drawing.Size(209, 19)
        Me.lblCalendar_template_schedule_day_type.TabIndex = 125
        Me.lblCalendar_template_schedule_day_type.Text = "Day type"
        '
        'lblCalendar_template_schedule_day_no
        '
        Me.lblCalendar_template_schedule_day_no.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCalendar_template_schedule_day_no.Location = New System.Drawing.Point(6, 138)
        Me.lblCalendar_template_schedule_day_no.Name = "lblCalendar_template_schedule_day_no"
        Me.lblCalendar_template_schedule_day_no.Size = New System.Drawing.Size(198, 19)
        Me.lblCalendar_template_schedule_day_no.TabIndex = 126
        Me.lblCalendar_template_schedule_day_no.Text = "Daynumber"
        '
        'dgvCalendar_template_schedule
        '
        Me.dgvCalendar_template_schedule.AllowUserToAddRows = False
        Me.dgvCalendar_template_schedule.AllowUserToDeleteRows = False
        Me.dgvCalendar_template_schedule.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgvCalendar_template_schedule.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvCalendar_template_schedule.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.dgvCalendar_template_schedule.Location = New System.Drawing.Point(9, 221)
        Me.dgvCalendar_template_schedule.MultiSelect = False
        Me.dgvCalendar_template_schedule.Name = "dgvCalendar_template_schedule"
        Me.dgvCalendar_template_schedule.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvCalendar_template_schedule.Size = New System.Drawing.Size(474, 237)
        Me.dgvCalendar_template_schedule.TabIndex = 77
        Me.dgvCalendar_template_schedule.TabStop = False
        '
        'gpbCalendar_template
        '
        Me.gpbCalendar_template.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbCalendar_template.BackColor = System.Drawing.Color.Transparent
        Me.gpbCalendar_template.Controls.Add(Me.picCalendar_template)
        Me.gpbCalendar_template.Controls.Add(Me.lblCalendar_template_head)
        Me.gpbCalendar_template.Location = New System.Drawing.Point(1, 1)
        Me.gpbCalendar_template.Name = "gpbCalendar_template"
        Me.gpbCalendar_template.Size = New System.Drawing.Size(1002, 35)
        Me.gpbCalendar_template.TabIndex = 77
        Me.gpbCalendar_template.TabStop = False
        '
        'picCalendar_template
        '
        Me.picCalendar_template.Image = CType(resources.GetObject("picCalendar_template.Image"), System.Drawing.Image)
        Me.picCalendar_template.Location = New System.Drawing.Point(8, 8)
        Me.picCalendar_template.Name = "picCalendar_template"
        Me.picCalendar_template.Size = New System.Drawing.Size(24, 25)
        Me.picCalendar_template.TabIndex = 1
        Me.picCalendar_template.TabStop = False
        '
        'lblCalendar_template_head
        '
        Me.lblCalendar_template_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCalendar_template_head.Location = New System.Drawing.Point(34, 10)
        Me.lblCalendar_template_head.Name = "lblCalendar_template_head"
        Me.lblCalendar_template_head.Size = New System.Drawing.Size(460, 20)
        Me.lblCalendar_template_head.TabIndex = 0
        Me.lblCalendar_template_head.Text = "Create calendar template"
        '
        'tabpCalendar
        '
        Me.tabpCalendar.Controls.Add(Me.TableLayoutPanel3)
        Me.tabpCalendar.Controls.Add(Me.gpbCreate_calendar_head)
        Me.tabpCalendar.Location = New System.Drawing.Point(4, 22)
        Me.tabpCalendar.Name = "tabpCalendar"
        Me.tabpCalendar.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpCalendar.Size = New System.Drawing.Size(999, 637)
        Me.tabpCalendar.TabIndex = 8
        Me.tabpCalendar.Text = "Calendar"
        Me.tabpCalendar.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel3.ColumnCount = 2
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel3.Controls.Add(Me.gpbCalendar_create, 1, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.gpbCalendar_name, 0, 0)
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(1, 40)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 1
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(1002, 596)
        Me.TableLayoutPanel3.TabIndex = 132
        '
        'gpbCalendar_create
        '
        Me.gpbCalendar_create.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbCalendar_create.Controls.Add(Me.dtpCalendar_create_to_date)
        Me.gpbCalendar_create.Controls.Add(Me.dtpCalendar_create_from_date)
        Me.gpbCalendar_create.Controls.Add(Me.lblCalendar_create_to_date)
        Me.gpbCalendar_create.Controls.Add(Me.cmbCalendar_create_calendar_template)
        Me.gpbCalendar_create.Controls.Add(Me.lblCalendar_create_calendar_template)
        Me.gpbCalendar_create.Controls.Add(Me.btnCalendar_create_show)
        Me.gpbCalendar_create.Controls.Add(Me.lblCalendar_create_list_head)
        Me.gpbCalendar_create.Controls.Add(Me.btnCalendar_create_new)
        Me.gpbCalendar_create.Controls.Add(Me.cmbCalendar_create_calendar)
        Me.gpbCalendar_create.Controls.Add(Me.lblCalendar_create_calendar)
        Me.gpbCalendar_create.Controls.Add(Me.btnCalendar_create_cancel)
        Me.gpbCalendar_create.Controls.Add(Me.lblCalendar_create_from_date)
        Me.gpbCalendar_create.Controls.Add(Me.dgvCalendar_create_list)
        Me.gpbCalendar_create.Location = New System.Drawing.Point(504, 3)
        Me.gpbCalendar_create.Name = "gpbCalendar_create"
        Me.gpbCalendar_create.Size = New System.Drawing.Size(495, 590)
        Me.gpbCalendar_create.TabIndex = 131
        Me.gpbCalendar_create.TabStop = False
        Me.gpbCalendar_create.Text = "Create Calendar"
        '
        'dtpCalendar_create_to_date
        '
        Me.dtpCalendar_create_to_date.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpCalendar_create_to_date.Location = New System.Drawing.Point(257, 98)
        Me.dtpCalendar_create_to_date.Name = "dtpCalendar_create_to_date"
        Me.dtpCalendar_create_to_date.Size = New System.Drawing.Size(230, 21)
        Me.dtpCalendar_create_to_date.TabIndex = 111
        Me.dtpCalendar_create_to_date.Value = New Date(2008, 2, 12, 0, 0, 0, 0)
        '
        'dtpCalendar_create_from_date
        '
        Me.dtpCalendar_create_from_date.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpCalendar_create_from_date.Location = New System.Drawing.Point(257, 72)
        Me.dtpCalendar_create_from_date.Name = "dtpCalendar_create_from_date"
        Me.dtpCalendar_create_from_date.Size = New System.Drawing.Size(230, 21)
        Me.dtpCalendar_create_from_date.TabIndex = 110
        Me.dtpCalendar_create_from_date.Value = New Date(2008, 2, 12, 0, 0, 0, 0)
        '
        'lblCalendar_create_to_date
        '
        Me.lblCalendar_create_to_date.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCalendar_create_to_date.Location = New System.Drawing.Point(7, 98)
        Me.lblCalendar_create_to_date.Name = "lblCalendar_create_to_date"
        Me.lblCalendar_create_to_date.Size = New System.Drawing.Size(198, 19)
        Me.lblCalendar_create_to_date.TabIndex = 145
        Me.lblCalendar_create_to_date.Text = "To date"
        '
        'cmbCalendar_create_calendar_template
        '
        Me.cmbCalendar_create_calendar_template.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbCalendar_create_calendar_template.FormattingEnabled = True
        Me.cmbCalendar_create_calendar_template.Location = New System.Drawing.Point(257, 45)
        Me.cmbCalendar_create_calendar_template.Name = "cmbCalendar_create_calendar_template"
        Me.cmbCalendar_create_calendar_template.Size = New System.Drawing.Size(230, 21)
        Me.cmbCalendar_create_calendar_template.TabIndex = 109
        '
        'lblCalendar_create_calendar_template
        '
        Me.lblCalendar_create_calendar_template.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCalendar_create_calendar_template.Location = New System.Drawing.Point(6, 47)
        Me.lblCalendar_create_calendar_template.Name = "lblCalendar_create_calendar_template"
        Me.lblCalendar_create_calendar_template.Size = New System.Drawing.Size(210, 23)
        Me.lblCalendar_create_calendar_template.TabIndex = 143
        Me.lblCalendar_create_calendar_template.Text = "Calendartemplate"
        '
        'btnCalendar_create_show
        '
        Me.btnCalendar_create_show.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCalendar_create_show.Location = New System.Drawing.Point(400, 490)
        Me.btnCalendar_create_show.Name = "btnCalendar_create_show"
        Me.btnCalendar_create_show.Size = New System.Drawing.Size(90, 25)
        Me.btnCalendar_create_show.TabIndex = 113
        Me.btnCalendar_create_show.Text = "Show"
        Me.btnCalendar_create_show.UseVisualStyleBackColor = True
        '
        'lblCalendar_create_list_head
        '
        Me.lblCalendar_create_list_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCalendar_create_list_head.Location = New System.Drawing.Point(6, 152)
        Me.lblCalendar_create_list_head.Name = "lblCalendar_create_list_head"
        Me.lblCalendar_create_list_head.Size = New System.Drawing.Size(460, 20)
        Me.lblCalendar_create_list_head.TabIndex = 142
        Me.lblCalendar_create_list_head.Text = "Calendar"
        '
        'btnCalendar_create_new
        '
        Me.btnCalendar_create_new.Location = New System.Drawing.Point(397, 124)
        Me.btnCalendar_create_new.Name = "btnCalendar_create_new"
        Me.btnCalendar_create_new.Size = New System.Drawing.Size(90, 25)
        Me.btnCalendar_create_new.TabIndex = 112
        Me.btnCalendar_create_new.Text = "Save new"
        Me.btnCalendar_create_new.UseVisualStyleBackColor = True
        '
        'cmbCalendar_create_calendar
        '
        Me.cmbCalendar_create_calendar.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbCalendar_create_calendar.FormattingEnabled = True
        Me.cmbCalendar_create_calendar.Location = New System.Drawing.Point(257, 20)
        Me.cmbCalendar_create_calendar.Name = "cmbCalendar_create_calendar"
        Me.cmbCalendar_create_calendar.Size = New System.Drawing.Size(230, 21)
        Me.cmbCalendar_create_calendar.TabIndex = 108
        '
        'lblCalendar_create_calendar
        '
        Me.lblCalendar_create_calendar.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCalendar_create_calendar.Location = New System.Drawing.Point(6, 21)
        Me.lblCalendar_create_calendar.Name = "lblCalendar_create_calendar"
        Me.lblCalendar_create_calendar.Size = New System.Drawing.Size(210, 23)
        Me.lblCalendar_create_calendar.TabIndex = 138
        Me.lblCalendar_create_calendar.Text = "Calendar"
        '
        'btnCalendar_create_cancel
        '
        Me.btnCalendar_create_cancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCalendar_create_cancel.Location = New System.Drawing.Point(399, 559)
        Me.btnCalendar_create_cancel.Name = "btnCalendar_create_cancel"
        Me.btnCalendar_create_cancel.Size = New System.Drawing.Size(90, 25)
        Me.btnCalendar_create_cancel.TabIndex = 114
        Me.btnCalendar_create_cancel.Text = "Cancel"
        Me.btnCalendar_create_cancel.UseVisualStyleBackColor = True
        '
        'lblCalendar_create_from_date
        '
        Me.lblCalendar_create_from_date.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCalendar_create_from_date.Location = New System.Drawing.Point(6, 72)
        Me.lblCalendar_create_from_date.Name = "lblCalendar_create_from_date"
        Me.lblCalendar_create_from_date.Size = New System.Drawing.Size(198, 19)
        Me.lblCalendar_create_from_date.TabIndex = 126
        Me.lblCalendar_create_from_date.Text = "From date"
        '
        'dgvCalendar_create_list
        '
        Me.dgvCalendar_create_list.AllowUserToAddRows = False
        Me.dgvCalendar_create_list.AllowUserToDeleteRows = False
        Me.dgvCalendar_create_list.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgvCalendar_create_list.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvCalendar_create_list.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.dgvCalendar_create_list.Location = New System.Drawing.Point(10, 175)
        Me.dgvCalendar_create_list.MultiSelect = False
        Me.dgvCalendar_create_list.Name = "dgvCalendar_create_list"
        Me.dgvCalendar_create_list.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvCalendar_create_list.Size = New System.Drawing.Size(480, 309)
        Me.dgvCalendar_create_list.TabIndex = 77
        Me.dgvCalendar_create_list.TabStop = False
        '
        'gpbCalendar_name
        '
        Me.gpbCalendar_name.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbCalendar_name.Controls.Add(Me.lblCalendar_name_calendar)
        Me.gpbCalendar_name.Controls.Add(Me.btnCalendar_name_update)
        Me.gpbCalendar_name.Controls.Add(Me.btnCalendar_name_edit)
        Me.gpbCalendar_name.Controls.Add(Me.btnCalendar_name_delete)
        Me.gpbCalendar_name.Controls.Add(Me.btnCalendar_name_save)
        Me.gpbCalendar_name.Controls.Add(Me.btnCalendar_name_cancel)
        Me.gpbCalendar_name.Controls.Add(Me.lblCalendar_name_calendar_id)
        Me.gpbCalendar_name.Controls.Add(Me.txtCalendar_name_calendar_id)
        Me.gpbCalendar_name.Controls.Add(Me.txtCalendar_name_calendar_note)
        Me.gpbCalendar_name.Controls.Add(Me.txtCalendar_name_calendar_description)
        Me.gpbCalendar_name.Controls.Add(Me.lblCalendar_name_calendar_description)
        Me.gpbCalendar_name.Controls.Add(Me.lblCalendar_name_calendar_note)
        Me.gpbCalendar_name.Controls.Add(Me.dgvCalendar_name)
        Me.gpbCalendar_name.Location = New System.Drawing.Point(3, 3)
        Me.gpbCalendar_name.Name = "gpbCalendar_name"
        Me.gpbCalendar_name.Size = New System.Drawing.Size(495, 590)
        Me.gpbCalendar_name.TabIndex = 130
        Me.gpbCalendar_name.TabStop = False
        Me.gpbCalendar_name.Text = "Name calendar"
        '
        'lblCalendar_name_calendar
        '
        Me.lblCalendar_name_calendar.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCalendar_name_calendar.Location = New System.Drawing.Point(6, 152)
        Me.lblCalendar_name_calendar.Name = "lblCalendar_name_calendar"
        Me.lblCalendar_name_calendar.Size = New System.Drawing.Size(460, 20)
        Me.lblCalendar_name_calendar.TabIndex = 132
        Me.lblCalendar_name_calendar.Text = "Calendar"
        '
        'btnCalendar_name_update
        '
        Me.btnCalendar_name_update.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCalendar_name_update.Location = New System.Drawing.Point(10, 559)
        Me.btnCalendar_name_update.Name = "btnCalendar_name_update"
        Me.btnCalendar_name_update.Size = New System.Drawing.Size(90, 25)
        Me.btnCalendar_name_update.TabIndex = 103
        Me.btnCalendar_name_update.Text = "Update"
        Me.btnCalendar_name_update.UseVisualStyleBackColor = True
        '
        'btnCalendar_name_edit
        '
        Me.btnCalendar_name_edit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCalendar_name_edit.Location = New System.Drawing.Point(106, 559)
        Me.btnCalendar_name_edit.Name = "btnCalendar_name_edit"
        Me.btnCalendar_name_edit.Size = New System.Drawing.Size(90, 25)
        Me.btnCalendar_name_edit.TabIndex = 104
        Me.btnCalendar_name_edit.Text = "Edit"
        Me.btnCalendar_name_edit.UseVisualStyleBackColor = True
        '
        'btnCalendar_name_delete
        '
        Me.btnCalendar_name_delete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCalendar_name_delete.Location = New System.Drawing.Point(202, 559)
        Me.btnCalendar_name_delete.Name = "btnCalendar_name_delete"
        Me.btnCalendar_name_delete.Size = New System.Drawing.Size(90, 25)
        Me.btnCalendar_name_delete.TabIndex = 105
        Me.btnCalendar_name_delete.Text = "Delete"
        Me.btnCalendar_name_delete.UseVisualStyleBackColor = True
        '
        'btnCalendar_name_save
        '
        Me.btnCalendar_name_save.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCalendar_name_save.Location = New System.Drawing.Point(298, 559)
        Me.btnCalendar_name_save.Name = "btnCalendar_name_save"
        Me.btnCalendar_name_save.Size = New System.Drawing.Size(90, 25)
        Me.btnCalendar_name_save.TabIndex = 106
        Me.btnCalendar_name_save.Text = "Save new"
        Me.btnCalendar_name_save.UseVisualStyleBackColor = True
        '
        'btnCalendar_name_cancel
        '
        Me.btnCalendar_name_cancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCalendar_name_cancel.Location = New System.Drawing.Point(394, 559)
        Me.btnCalendar_name_cancel.Name = "btnCalendar_name_cancel"
        Me.btnCalendar_name_cancel.Size = New System.Drawing.Size(90, 25)
        Me.btnCalendar_name_cancel.TabIndex = 107
        Me.btnCalendar_name_cancel.Text = "Cancel"
        Me.btnCalendar_name_cancel.UseVisualStyleBackColor = True
        '
        'lblCalendar_name_calendar_id
        '
        Me.lblCalendar_name_calendar_id.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCalendar_name_calendar_id.Location = New System.Drawing.Point(6, 20)
        Me.lblCalendar_name_calendar_id.Name = "lblCalendar_name_calendar_id"
        Me.lblCalendar_name_calendar_id.Size = New System.Drawing.Size(210, 23)
        Me.lblCalendar_name_calendar_id.TabIndex = 124
        Me.lblCalendar_name_calendar_id.Text = "CalendarID"
        '
        'txtCalendar_name_calendar_id
        '
        Me.txtCalendar_name_calendar_id.Location = New System.Drawing.Point(245, 19)
        Me.txtCalendar_name_calendar_id.MaxLength = 10
        Me.txtCalendar_name_calendar_id.Name = "txtCalendar_name_calendar_id"
        Me.txtCalendar_name_calendar_id.Size = New System.Drawing.Size(230, 21)
        Me.txtCalendar_name_calendar_id.TabIndex = 100
        '
        'txtCalendar_name_calendar_note
        '
        Me.txtCalendar_name_calendar_note.Location = New System.Drawing.Point(245, 71)
        Me.txtCalendar_name_calendar_note.MaxLength = 50
        Me.txtCalendar_name_calendar_note.Name = "txtCalendar_name_calendar_note"
        Me.txtCalendar_name_calendar_note.Size = New System.Drawing.Size(230, 21)
        Me.txtCalendar_name_calendar_note.TabIndex = 102
        '
        'txtCalendar_name_calendar_description
        '
        Me.txtCalendar_name_calendar_description.Location = New System.Drawing.Point(245, 45)
        Me.txtCalendar_name_calendar_description.MaxLength = 30
        Me.txtCalendar_name_calendar_description.Name = "txtCalendar_name_calendar_description"
        Me.txtCalendar_name_calendar_description.Size = New System.Drawing.Size(230, 21)
        Me.txtCalendar_name_calendar_description.TabIndex = 101
        '
        'lblCalendar_name_calendar_description
        '
        Me.lblCalendar_name_calendar_description.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCalendar_name_calendar_description.Location = New System.Drawing.Point(6, 47)
        Me.lblCalendar_name_calendar_description.Name = "lblCalendar_name_calendar_description"
        Me.lblCalendar_name_calendar_description.Size = New System.Drawing.Size(209, 19)
        Me.lblCalendar_name_calendar_description.TabIndex = 125
        Me.lblCalendar_name_calendar_description.Text = "Description"
        '
        'lblCalendar_name_calendar_note
        '
        Me.lblCalendar_name_calendar_note.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCalendar_name_calendar_note.Location = New System.Drawing.Point(6, 72)
        Me.lblCalendar_name_calendar_note.Name = "lblCalendar_name_calendar_note"
        Me.lblCalendar_name_calendar_note.Size = New System.Drawing.Size(198, 19)
        Me.lblCalendar_name_calendar_note.TabIndex = 126
        Me.lblCalendar_name_calendar_note.Text = "Notes"
        '
        'dgvCalendar_name
        '
        Me.dgvCalendar_name.AllowUserToAddRows = False
        Me.dgvCalendar_name.AllowUserToDeleteRows = False
        Me.dgvCalendar_name.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgvCalendar_name.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvCalendar_name.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.dgvCalendar_name.Location = New System.Drawing.Point(5, 175)
        Me.dgvCalendar_name.MultiSelect = False
        Me.dgvCalendar_name.Name = "dgvCalendar_name"
        Me.dgvCalendar_name.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvCalendar_name.Size = New System.Drawing.Size(479, 309)
        Me.dgvCalendar_name.TabIndex = 77
        Me.dgvCalendar_name.TabStop = False
        '
        'gpbCreate_calendar_head
        '
        Me.gpbCreate_calendar_head.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbCreate_calendar_head.BackColor = System.Drawing.Color.Transparent
        Me.gpbCreate_calendar_head.Controls.Add(Me.picCreate_calendar)
        Me.gpbCreate_calendar_head.Controls.Add(Me.lblCalendar_head)
        Me.gpbCreate_calendar_head.Location = New System.Drawing.Point(1, 1)
        Me.gpbCreate_calendar_head.Name = "gpbCreate_calendar_head"
        Me.gpbCreate_calendar_head.Size = New System.Drawing.Size(1002, 35)
        Me.gpbCreate_calendar_head.TabIndex = 78
        Me.gpbCreate_calendar_head.TabStop = False
        '
        'picCreate_calendar
        '
        Me.picCreate_calendar.Image = CType(resources.GetObject("picCreate_calendar.Image"), System.Drawing.Image)
        Me.picCreate_calendar.Location = New System.Drawing.Point(8, 8)
        Me.picCreate_calendar.Name = "picCreate_calendar"
        Me.picCreate_calendar.Size = New System.Drawing.Size(24, 25)
        Me.picCreate_calendar.TabIndex = 1
        Me.picCreate_calendar.TabStop = False
        '
        'lblCalendar_head
        '
        Me.lblCalendar_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCalendar_head.Location = New System.Drawing.Point(34, 10)
        Me.lblCalendar_head.Name = "lblCalendar_head"
        Me.lblCalendar_head.Size = New System.Drawing.Size(460, 20)
        Me.lblCalendar_head.TabIndex = 0
        Me.lblCalendar_head.Text = "Create calendar"
        '
        'tabpShow_calendar
        '
        Me.tabpShow_calendar.Controls.Add(Me.gpbShow_calendar)
        Me.tabpShow_calendar.Controls.Add(Me.gpbShow_calendar_head)
        Me.tabpShow_calendar.Location = New System.Drawing.Point(4, 22)
        Me.tabpShow_calendar.Name = "tabpShow_calendar"
        Me.tabpShow_calendar.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpShow_calendar.Size = New System.Drawing.Size(999, 637)
        Me.tabpShow_calendar.TabIndex = 9
        Me.tabpShow_calendar.Text = "Show calendar"
        Me.tabpShow_calendar.UseVisualStyleBackColor = True
        '
        'gpbShow_calendar
        '
        Me.gpbShow_calendar.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbShow_calendar.Controls.Add(Me.lblShow_calendar_description)
        Me.gpbShow_calendar.Controls.Add(Me.btnShow_calendar_edit)
        Me.gpbShow_calendar.Controls.Add(Me.btnShow_calendar_cancel)
        Me.gpbShow_calendar.Controls.Add(Me.btnShow_calendar_update_daytype)
        Me.gpbShow_calendar.Controls.Add(Me.cmbShow_calendar_daytype)
        Me.gpbShow_calendar.Controls.Add(Me.lblShow_calendar_daytype)
        Me.gpbShow_calendar.Controls.Add(Me.dgvShow_calendar)
        Me.gpbShow_calendar.Location = New System.Drawing.Point(2, 36)
        Me.gpbShow_calendar.Name = "gpbShow_calendar"
        Me.gpbShow_calendar.Size = New System.Drawing.Size(1003, 600)
        Me.gpbShow_calendar.TabIndex = 128
        Me.gpbShow_calendar.TabStop = False
        '
        'lblShow_calendar_description
        '
        Me.lblShow_calendar_description.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblShow_calendar_description.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblShow_calendar_description.Location = New System.Drawing.Point(6, 386)
        Me.lblShow_calendar_description.Name = "lblShow_calendar_description"
        Me.lblShow_calendar_description.Size = New System.Drawing.Size(285, 23)
        Me.lblShow_calendar_description.TabIndex = 144
        Me.lblShow_calendar_description.Text = "Description"
        '
        'btnShow_calendar_edit
        '
        Me.btnShow_calendar_edit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnShow_calendar_edit.Location = New System.Drawing.Point(297, 382)
        Me.btnShow_calendar_edit.Name = "btnShow_calendar_edit"
        Me.btnShow_calendar_edit.Size = New System.Drawing.Size(90, 25)
        Me.btnShow_calendar_edit.TabIndex = 120
        Me.btnShow_calendar_edit.Text = "Edit"
        Me.btnShow_calendar_edit.UseVisualStyleBackColor = True
        '
        'btnShow_calendar_cancel
        '
        Me.btnShow_calendar_cancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnShow_calendar_cancel.Location = New System.Drawing.Point(901, 570)
        Me.btnShow_calendar_cancel.Name = "btnShow_calendar_cancel"
        Me.btnShow_calendar_cancel.Size = New System.Drawing.Size(90, 25)
        Me.btnShow_calendar_cancel.TabIndex = 123
        Me.btnShow_calendar_cancel.Text = "Cancel"
        Me.btnShow_calendar_cancel.UseVisualStyleBackColor = True
        '
        'btnShow_calendar_update_daytype
        '
        Me.btnShow_calendar_update_daytype.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnShow_calendar_update_daytype.Location = New System.Drawing.Point(237, 452)
        Me.btnShow_calendar_update_daytype.Name = "btnShow_calendar_update_daytype"
        Me.btnShow_calendar_update_daytype.Size = New System.Drawing.Size(150, 25)
        Me.btnShow_calendar_update_daytype.TabIndex = 122
        Me.btnShow_calendar_update_daytype.Text = "Update daytype"
        Me.btnShow_calendar_update_daytype.UseVisualStyleBackColor = True
        '
        'cmbShow_calendar_daytype
        '
        Me.cmbShow_calendar_daytype.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmbShow_calendar_daytype.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbShow_calendar_daytype.FormattingEnabled = True
        Me.cmbShow_calendar_daytype.Location = New System.Drawing.Point(157, 425)
        Me.cmbShow_calendar_daytype.Name = "cmbShow_calendar_daytype"
        Me.cmbShow_calendar_daytype.Size = New System.Drawing.Size(230, 21)
        Me.cmbShow_calendar_daytype.TabIndex = 121
        '
        'lblShow_calendar_daytype
        '
        Me.lblShow_calendar_daytype.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblShow_calendar_daytype.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    End Sub

End Class
