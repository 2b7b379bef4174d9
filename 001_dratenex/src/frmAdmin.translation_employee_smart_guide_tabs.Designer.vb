Partial Class frmAdmin
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart39()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAdmin))
        CType(Me.cpLower_limit_color.Properties, DevExpress.XtraEditors.Repository.RepositoryItemColorEdit).TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.cpLower_limit_color.Size = New System.Drawing.Size(119, 20)
        Me.cpLower_limit_color.TabIndex = 145
        Me.TableLayoutPanel12.SetColumnSpan(Me.cpLower_reasonable_limit_color, 3)
        Me.cpLower_reasonable_limit_color.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cpLower_reasonable_limit_color.EditValue = System.Drawing.Color.Empty
        Me.cpLower_reasonable_limit_color.Location = New System.Drawing.Point(553, 103)
        Me.cpLower_reasonable_limit_color.Name = "cpLower_reasonable_limit_color"
        Me.cpLower_reasonable_limit_color.Properties.AutomaticColor = System.Drawing.Color.Black
        Me.cpLower_reasonable_limit_color.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        CType(Me.cpLower_reasonable_limit_color.Properties, DevExpress.XtraEditors.Repository.RepositoryItemColorEdit).ShowCustomColors = False
        CType(Me.cpLower_reasonable_limit_color.Properties, DevExpress.XtraEditors.Repository.RepositoryItemColorEdit).ShowSystemColors = False
        CType(Me.cpLower_reasonable_limit_color.Properties, DevExpress.XtraEditors.Repository.RepositoryItemColorEdit).TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.cpLower_reasonable_limit_color.Size = New System.Drawing.Size(119, 20)
        Me.cpLower_reasonable_limit_color.TabIndex = 146
        Me.txtProcess_values_upper_reasonable_limit.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtProcess_values_upper_reasonable_limit.Location = New System.Drawing.Point(203, 3)
        Me.txtProcess_values_upper_reasonable_limit.Name = "txtProcess_values_upper_reasonable_limit"
        Me.txtProcess_values_upper_reasonable_limit.Size = New System.Drawing.Size(144, 21)
        Me.txtProcess_values_upper_reasonable_limit.TabIndex = 147
        Me.txtProcess_values_upper_limit.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtProcess_values_upper_limit.Location = New System.Drawing.Point(203, 28)
        Me.txtProcess_values_upper_limit.Name = "txtProcess_values_upper_limit"
        Me.txtProcess_values_upper_limit.Size = New System.Drawing.Size(144, 21)
        Me.txtProcess_values_upper_limit.TabIndex = 148
        Me.txtProcess_values_nominal_value.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtProcess_values_nominal_value.Location = New System.Drawing.Point(203, 53)
        Me.txtProcess_values_nominal_value.Name = "txtProcess_values_nominal_value"
        Me.txtProcess_values_nominal_value.Size = New System.Drawing.Size(144, 21)
        Me.txtProcess_values_nominal_value.TabIndex = 149
        Me.txtProcess_values_lower_limit.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtProcess_values_lower_limit.Location = New System.Drawing.Point(203, 78)
        Me.txtProcess_values_lower_limit.Name = "txtProcess_values_lower_limit"
        Me.txtProcess_values_lower_limit.Size = New System.Drawing.Size(144, 21)
        Me.txtProcess_values_lower_limit.TabIndex = 150
        Me.txtProcess_values_lower_reasonable_limit.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtProcess_values_lower_reasonable_limit.Location = New System.Drawing.Point(203, 103)
        Me.txtProcess_values_lower_reasonable_limit.Name = "txtProcess_values_lower_reasonable_limit"
        Me.txtProcess_values_lower_reasonable_limit.Size = New System.Drawing.Size(144, 21)
        Me.txtProcess_values_lower_reasonable_limit.TabIndex = 151
        Me.txtProcess_values_record_no.Location = New System.Drawing.Point(10, 614)
        Me.txtProcess_values_record_no.MaxLength = 10
        Me.txtProcess_values_record_no.Name = "txtProcess_values_record_no"
        Me.txtProcess_values_record_no.Size = New System.Drawing.Size(89, 21)
        Me.txtProcess_values_record_no.TabIndex = 157
        Me.txtProcess_values_record_no.Visible = False
        Me.txtProcess_values_logging_method.Location = New System.Drawing.Point(112, 614)
        Me.txtProcess_values_logging_method.MaxLength = 50
        Me.txtProcess_values_logging_method.Name = "txtProcess_values_logging_method"
        Me.txtProcess_values_logging_method.Size = New System.Drawing.Size(89, 21)
        Me.txtProcess_values_logging_method.TabIndex = 155
        Me.txtProcess_values_logging_method.Visible = False
        Me.GroupBox7.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox7.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox7.Controls.Add(Me.PictureBox5)
        Me.GroupBox7.Controls.Add(Me.lblProcess_values_header)
        Me.GroupBox7.Location = New System.Drawing.Point(7, 6)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(1002, 35)
        Me.GroupBox7.TabIndex = 154
        Me.GroupBox7.TabStop = False
        Me.PictureBox5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.PictureBox5.Image = CType(resources.GetObject("PictureBox5.Image"), System.Drawing.Image)
        Me.PictureBox5.Location = New System.Drawing.Point(8, 8)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(24, 25)
        Me.PictureBox5.TabIndex = 1
        Me.PictureBox5.TabStop = False
        Me.lblProcess_values_header.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.lblProcess_values_header.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProcess_values_header.Location = New System.Drawing.Point(34, 10)
        Me.lblProcess_values_header.Name = "lblProcess_values_header"
        Me.lblProcess_values_header.Size = New System.Drawing.Size(942, 20)
        Me.lblProcess_values_header.TabIndex = 0
        Me.lblProcess_values_header.Text = "Processvalues"
        Me.btnProcess_values_update.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnProcess_values_update.Location = New System.Drawing.Point(522, 611)
        Me.btnProcess_values_update.Name = "btnProcess_values_update"
        Me.btnProcess_values_update.Size = New System.Drawing.Size(90, 25)
        Me.btnProcess_values_update.TabIndex = 38
        Me.btnProcess_values_update.Text = "Update"
        Me.btnProcess_values_update.UseVisualStyleBackColor = True
        Me.btnProcess_values_edit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnProcess_values_edit.Location = New System.Drawing.Point(618, 611)
        Me.btnProcess_values_edit.Name = "btnProcess_values_edit"
        Me.btnProcess_values_edit.Size = New System.Drawing.Size(90, 25)
        Me.btnProcess_values_edit.TabIndex = 39
        Me.btnProcess_values_edit.Text = "Edit"
        Me.btnProcess_values_edit.UseVisualStyleBackColor = True
        Me.btnProcess_values_delete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnProcess_values_delete.Location = New System.Drawing.Point(714, 611)
        Me.btnProcess_values_delete.Name = "btnProcess_values_delete"
        Me.btnProcess_values_delete.Size = New System.Drawing.Size(90, 25)
        Me.btnProcess_values_delete.TabIndex = 40
        Me.btnProcess_values_delete.Text = "Delete"
        Me.btnProcess_values_delete.UseVisualStyleBackColor = True
        Me.btnProcess_values_save_new.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnProcess_values_save_new.Location = New System.Drawing.Point(810, 611)
        Me.btnProcess_values_save_new.Name = "btnProcess_values_save_new"
        Me.btnProcess_values_save_new.Size = New System.Drawing.Size(90, 25)
        Me.btnProcess_values_save_new.TabIndex = 41
        Me.btnProcess_values_save_new.Text = "Save new"
        Me.btnProcess_values_save_new.UseVisualStyleBackColor = True
        Me.btnProcess_values_cancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnProcess_values_cancel.Location = New System.Drawing.Point(906, 611)
        Me.btnProcess_values_cancel.Name = "btnProcess_values_cancel"
        Me.btnProcess_values_cancel.Size = New System.Drawing.Size(90, 25)
        Me.btnProcess_values_cancel.TabIndex = 42
        Me.btnProcess_values_cancel.Text = "Cancel"
        Me.btnProcess_values_cancel.UseVisualStyleBackColor = True
        Me.tabpTranslation.Controls.Add(Me.dxdgvCompany_translation)
        Me.tabpTranslation.Controls.Add(Me.lblLanguage)
        Me.tabpTranslation.Controls.Add(Me.cbxLanguage)
        Me.tabpTranslation.Controls.Add(Me.btnCompany_translation_update)
        Me.tabpTranslation.Controls.Add(Me.GroupBox6)
        Me.tabpTranslation.Location = New System.Drawing.Point(4, 22)
        Me.tabpTranslation.Name = "tabpTranslation"
        Me.tabpTranslation.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpTranslation.Size = New System.Drawing.Size(999, 637)
        Me.tabpTranslation.TabIndex = 78
        Me.tabpTranslation.Text = "tabpTranslation"
        Me.tabpTranslation.UseVisualStyleBackColor = True
        Me.dxdgvCompany_translation.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dxdgvCompany_translation.Location = New System.Drawing.Point(3, 74)
        Me.dxdgvCompany_translation.MainView = Me.dxView_company_translation
        Me.dxdgvCompany_translation.Name = "dxdgvCompany_translation"
        Me.dxdgvCompany_translation.Size = New System.Drawing.Size(995, 531)
        Me.dxdgvCompany_translation.TabIndex = 160
        Me.dxdgvCompany_translation.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.dxView_company_translation, Me.GridView2})
        Me.dxView_company_translation.GridControl = Me.dxdgvCompany_translation
        Me.dxView_company_translation.Name = "dxView_company_translation"
        Me.dxView_company_translation.OptionsView.ShowGroupPanel = False
        Me.GridView2.GridControl = Me.dxdgvCompany_translation
        Me.GridView2.Name = "GridView2"
        Me.lblLanguage.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblLanguage.Location = New System.Drawing.Point(714, 50)
        Me.lblLanguage.Name = "lblLanguage"
        Me.lblLanguage.Size = New System.Drawing.Size(98, 18)
        Me.lblLanguage.TabIndex = 159
        Me.lblLanguage.Text = "Language"
        Me.cbxLanguage.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cbxLanguage.FormattingEnabled = True
        Me.cbxLanguage.Location = New System.Drawing.Point(877, 47)
        Me.cbxLanguage.Name = "cbxLanguage"
        Me.cbxLanguage.Size = New System.Drawing.Size(121, 21)
        Me.cbxLanguage.Sorted = True
        Me.cbxLanguage.TabIndex = 158
        Me.btnCompany_translation_update.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCompany_translation_update.Location = New System.Drawing.Point(908, 611)
        Me.btnCompany_translation_update.Name = "btnCompany_translation_update"
        Me.btnCompany_translation_update.Size = New System.Drawing.Size(90, 25)
        Me.btnCompany_translation_update.TabIndex = 157
        Me.btnCompany_translation_update.Text = "Update"
        Me.btnCompany_translation_update.UseVisualStyleBackColor = True
        Me.GroupBox6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox6.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox6.Controls.Add(Me.PictureBox4)
        Me.GroupBox6.Controls.Add(Me.lblTranslation_header)
        Me.GroupBox6.Location = New System.Drawing.Point(2, 6)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(1002, 35)
        Me.GroupBox6.TabIndex = 155
        Me.GroupBox6.TabStop = False
        Me.PictureBox4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(8, 8)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(24, 25)
        Me.PictureBox4.TabIndex = 1
        Me.PictureBox4.TabStop = False
        Me.lblTranslation_header.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.lblTranslation_header.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTranslation_header.Location = New System.Drawing.Point(34, 10)
        Me.lblTranslation_header.Name = "lblTranslation_header"
        Me.lblTranslation_header.Size = New System.Drawing.Size(942, 20)
        Me.lblTranslation_header.TabIndex = 0
        Me.lblTranslation_header.Text = "Company specific translation"
        Me.tabpEmployee.Controls.Add(Me.txtEmployee_record_no)
        Me.tabpEmployee.Controls.Add(Me.lblEmployee_last_name_header)
        Me.tabpEmployee.Controls.Add(Me.txtEmployee_last_name_value)
        Me.tabpEmployee.Controls.Add(Me.lblEmployee_tag_id_header)
        Me.tabpEmployee.Controls.Add(Me.txtEmployee_tag_id_value)
        Me.tabpEmployee.Controls.Add(Me.lblEmployee_employee_id_header)
        Me.tabpEmployee.Controls.Add(Me.txtEmployee_employee_id_value)
        Me.tabpEmployee.Controls.Add(Me.txtEmployee_first_name_value)
        Me.tabpEmployee.Controls.Add(Me.lblEmployee_first_name_header)
        Me.tabpEmployee.Controls.Add(Me.GroupBox10)
        Me.tabpEmployee.Controls.Add(Me.btnEmployee_update)
        Me.tabpEmployee.Controls.Add(Me.btnEmployee_edit)
        Me.tabpEmployee.Controls.Add(Me.btnEmployee_delete)
        Me.tabpEmployee.Controls.Add(Me.btnEmployee_save_new)
        Me.tabpEmployee.Controls.Add(Me.btnEmployee_cancel)
        Me.tabpEmployee.Controls.Add(Me.dgvEmployee_info)
        Me.tabpEmployee.Location = New System.Drawing.Point(4, 22)
        Me.tabpEmployee.Name = "tabpEmployee"
        Me.tabpEmployee.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpEmployee.Size = New System.Drawing.Size(999, 637)
        Me.tabpEmployee.TabIndex = 80
        Me.tabpEmployee.Text = "tabpEmployee"
        Me.tabpEmployee.UseVisualStyleBackColor = True
        Me.txtEmployee_record_no.Location = New System.Drawing.Point(4, 614)
        Me.txtEmployee_record_no.MaxLength = 50
        Me.txtEmployee_record_no.Name = "txtEmployee_record_no"
        Me.txtEmployee_record_no.Size = New System.Drawing.Size(230, 21)
        Me.txtEmployee_record_no.TabIndex = 141
        Me.txtEmployee_record_no.Text = "(record_no, invisible)"
        Me.txtEmployee_record_no.Visible = False
        Me.lblEmployee_last_name_header.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEmployee_last_name_header.Location = New System.Drawing.Point(8, 108)
        Me.lblEmployee_last_name_header.Name = "lblEmployee_last_name_header"
        Me.lblEmployee_last_name_header.Size = New System.Drawing.Size(209, 19)
        Me.lblEmployee_last_name_header.TabIndex = 140
        Me.lblEmployee_last_name_header.Text = "Last name"
        Me.txtEmployee_last_name_value.Location = New System.Drawing.Point(247, 107)
        Me.txtEmployee_last_name_value.MaxLength = 50
        Me.txtEmployee_last_name_value.Name = "txtEmployee_last_name_value"
        Me.txtEmployee_last_name_value.Size = New System.Drawing.Size(230, 21)
        Me.txtEmployee_last_name_value.TabIndex = 135
        Me.lblEmployee_tag_id_header.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEmployee_tag_id_header.Location = New System.Drawing.Point(8, 132)
        Me.lblEmployee_tag_id_header.Name = "lblEmployee_tag_id_header"
        Me.lblEmployee_tag_id_header.Size = New System.Drawing.Size(209, 19)
        Me.lblEmployee_tag_id_header.TabIndex = 139
        Me.lblEmployee_tag_id_header.Text = "TagID"
        Me.txtEmployee_tag_id_value.Location = New System.Drawing.Point(247, 132)
        Me.txtEmployee_tag_id_value.MaxLength = 50
        Me.txtEmployee_tag_id_value.Name = "txtEmployee_tag_id_value"
        Me.txtEmployee_tag_id_value.Size = New System.Drawing.Size(230, 21)
        Me.txtEmployee_tag_id_value.TabIndex = 136
        Me.lblEmployee_employee_id_header.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEmployee_employee_id_header.Location = New System.Drawing.Point(8, 56)
        Me.lblEmployee_employee_id_header.Name = "lblEmployee_employee_id_header"
        Me.lblEmployee_employee_id_header.Size = New System.Drawing.Size(210, 23)
        Me.lblEmployee_employee_id_header.TabIndex = 137
        Me.lblEmployee_employee_id_header.Text = "Employee ID"
        Me.txtEmployee_employee_id_value.Location = New System.Drawing.Point(247, 55)
        Me.txtEmployee_employee_id_value.MaxLength = 10
        Me.txtEmployee_employee_id_value.Name = "txtEmployee_employee_id_value"
        Me.txtEmployee_employee_id_value.Size = New System.Drawing.Size(230, 21)
        Me.txtEmployee_employee_id_value.TabIndex = 133
        Me.txtEmployee_first_name_value.Location = New System.Drawing.Point(247, 81)
        Me.txtEmployee_first_name_value.MaxLength = 50
        Me.txtEmployee_first_name_value.Name = "txtEmployee_first_name_value"
        Me.txtEmployee_first_name_value.Size = New System.Drawing.Size(230, 21)
        Me.txtEmployee_first_name_value.TabIndex = 134
        Me.lblEmployee_first_name_header.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEmployee_first_name_header.Location = New System.Drawing.Point(8, 83)
        Me.lblEmployee_first_name_header.Name = "lblEmployee_first_name_header"
        Me.lblEmployee_first_name_header.Size = New System.Drawing.Size(209, 19)
        Me.lblEmployee_first_name_header.TabIndex = 138
        Me.lblEmployee_first_name_header.Text = "First name"
        Me.GroupBox10.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox10.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox10.Controls.Add(Me.PictureBox7)
        Me.GroupBox10.Controls.Add(Me.lblEmployee_header)
        Me.GroupBox10.Location = New System.Drawing.Point(3, 6)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(1002, 35)
        Me.GroupBox10.TabIndex = 85
        Me.GroupBox10.TabStop = False
        Me.PictureBox7.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.PictureBox7.Image = CType(resources.GetObject("PictureBox7.Image"), System.Drawing.Image)
        Me.PictureBox7.Location = New System.Drawing.Point(8, 8)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(32, 27)
        Me.PictureBox7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox7.TabIndex = 1
        Me.PictureBox7.TabStop = False
        Me.lblEmployee_header.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.lblEmployee_header.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEmployee_header.Location = New System.Drawing.Point(46, 10)
        Me.lblEmployee_header.Name = "lblEmployee_header"
        Me.lblEmployee_header.Size = New System.Drawing.Size(930, 20)
        Me.lblEmployee_header.TabIndex = 0
        Me.lblEmployee_header.Text = "Employee management"
        Me.btnEmployee_update.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnEmployee_update.Location = New System.Drawing.Point(527, 611)
        Me.btnEmployee_update.Name = "btnEmployee_update"
        Me.btnEmployee_update.Size = New System.Drawing.Size(90, 25)
        Me.btnEmployee_update.TabIndex = 80
        Me.btnEmployee_update.Text = "Update"
        Me.btnEmployee_update.UseVisualStyleBackColor = True
        Me.btnEmployee_edit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnEmployee_edit.Location = New System.Drawing.Point(623, 611)
        Me.btnEmployee_edit.Name = "btnEmployee_edit"
        Me.btnEmployee_edit.Size = New System.Drawing.Size(90, 25)
        Me.btnEmployee_edit.TabIndex = 81
        Me.btnEmployee_edit.Text = "Edit"
        Me.btnEmployee_edit.UseVisualStyleBackColor = True
        Me.btnEmployee_delete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnEmployee_delete.Location = New System.Drawing.Point(719, 611)
        Me.btnEmployee_delete.Name = "btnEmployee_delete"
        Me.btnEmployee_delete.Size = New System.Drawing.Size(90, 25)
        Me.btnEmployee_delete.TabIndex = 82
        Me.btnEmployee_delete.Text = "Delete"
        Me.btnEmployee_delete.UseVisualStyleBackColor = True
        Me.btnEmployee_save_new.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnEmployee_save_new.Location = New System.Drawing.Point(815, 611)
        Me.btnEmployee_save_new.Name = "btnEmployee_save_new"
        Me.btnEmployee_save_new.Size = New System.Drawing.Size(90, 25)
        Me.btnEmployee_save_new.TabIndex = 83
        Me.btnEmployee_save_new.Text = "Save new"
        Me.btnEmployee_save_new.UseVisualStyleBackColor = True
        Me.btnEmployee_cancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnEmployee_cancel.Location = New System.Drawing.Point(911, 611)
        Me.btnEmployee_cancel.Name = "btnEmployee_cancel"
        Me.btnEmployee_cancel.Size = New System.Drawing.Size(90, 25)
        Me.btnEmployee_cancel.TabIndex = 84
        Me.btnEmployee_cancel.Text = "Cancel"
        Me.btnEmployee_cancel.UseVisualStyleBackColor = True
        Me.dgvEmployee_info.AllowUserToAddRows = False
        Me.dgvEmployee_info.AllowUserToDeleteRows = False
        Me.dgvEmployee_info.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgvEmployee_info.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvEmployee_info.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.dgvEmployee_info.Location = New System.Drawing.Point(4, 158)
        Me.dgvEmployee_info.MultiSelect = False
        Me.dgvEmployee_info.Name = "dgvEmployee_info"
        Me.dgvEmployee_info.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvEmployee_info.Size = New System.Drawing.Size(997, 442)
        Me.dgvEmployee_info.TabIndex = 79
        Me.dgvEmployee_info.TabStop = False
        Me.tabpReport_management.Controls.Add(Me.dgvReport_management)
        Me.tabpReport_management.Controls.Add(Me.GroupBox11)
        Me.tabpReport_management.Controls.Add(Me.btnReport_mangement_cancel)
        Me.tabpReport_management.Controls.Add(Me.btnReport_mangement_update)
        Me.tabpReport_management.Location = New System.Drawing.Point(4, 22)
        Me.tabpReport_management.Name = "tabpReport_management"
        Me.tabpReport_management.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpReport_management.Size = New System.Drawing.Size(999, 637)
        Me.tabpReport_management.TabIndex = 81
        Me.tabpReport_management.Text = "tabpReport_management"
        Me.tabpReport_management.UseVisualStyleBackColor = True
        Me.dgvReport_management.AllowUserToAddRows = False
        Me.dgvReport_management.AllowUserToDeleteRows = False
        Me.dgvReport_management.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgvReport_management.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgvReport_management.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvReport_management.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnEnter
        Me.dgvReport_management.Location = New System.Drawing.Point(5, 47)
        Me.dgvReport_management.MultiSelect = False
        Me.dgvReport_management.Name = "dgvReport_management"
        Me.dgvReport_management.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvReport_management.Size = New System.Drawing.Size(997, 558)
        Me.dgvReport_management.TabIndex = 87
        Me.dgvReport_management.TabStop = False
        Me.GroupBox11.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox11.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox11.Controls.Add(Me.pbReport_mangement_header_picture)
        Me.GroupBox11.Controls.Add(Me.lblReport_management_header)
        Me.GroupBox11.Location = New System.Drawing.Point(2, 6)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(1002, 35)
        Me.GroupBox11.TabIndex = 86
        Me.GroupBox11.TabStop = False
        Me.pbReport_mangement_header_picture.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.pbReport_mangement_header_picture.Image = CType(resources.GetObject("pbReport_mangement_header_picture.Image"), System.Drawing.Image)
        Me.pbReport_mangement_header_picture.Location = New System.Drawing.Point(8, 8)
        Me.pbReport_mangement_header_picture.Name = "pbReport_mangement_header_picture"
        Me.pbReport_mangement_header_picture.Size = New System.Drawing.Size(32, 27)
        Me.pbReport_mangement_header_picture.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbReport_mangement_header_picture.TabIndex = 1
        Me.pbReport_mangement_header_picture.TabStop = False
        Me.lblReport_management_header.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.lblReport_management_header.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblReport_management_header.Location = New System.Drawing.Point(46, 10)
        Me.lblReport_management_header.Name = "lblReport_management_header"
        Me.lblReport_management_header.Size = New System.Drawing.Size(930, 20)
        Me.lblReport_management_header.TabIndex = 0
        Me.lblReport_management_header.Text = "Report mangement"
        Me.btnReport_mangement_cancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnReport_mangement_cancel.Location = New System.Drawing.Point(911, 611)
        Me.btnReport_mangement_cancel.Name = "btnReport_mangement_cancel"
        Me.btnReport_mangement_cancel.Size = New System.Drawing.Size(90, 25)
        Me.btnReport_mangement_cancel.TabIndex = 82
        Me.btnReport_mangement_cancel.Text = "Cancel"
        Me.btnReport_mangement_cancel.UseVisualStyleBackColor = True
        Me.btnReport_mangement_update.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnReport_mangement_update.Location = New System.Drawing.Point(770, 611)
        Me.btnReport_mangement_update.Name = "btnReport_mangement_update"
        Me.btnReport_mangement_update.Size = New System.Drawing.Size(90, 25)
        Me.btnReport_mangement_update.TabIndex = 81
        Me.btnReport_mangement_update.Text = "Update"
        Me.btnReport_mangement_update.UseVisualStyleBackColor = True
        Me.tabpStopreason_at_machines.Controls.Add(Me.GroupBox14)
        Me.tabpStopreason_at_machines.Controls.Add(Me.GroupBox12)
        Me.tabpStopreason_at_machines.Location = New System.Drawing.Point(4, 22)
        Me.tabpStopreason_at_machines.Name = "tabpStopreason_at_machines"
        Me.tabpStopreason_at_machines.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpStopreason_at_machines.Size = New System.Drawing.Size(999, 637)
        Me.tabpStopreason_at_machines.TabIndex = 82
        Me.tabpStopreason_at_machines.Text = "tabpStopreason_at_machines"
        Me.tabpStopreason_at_machines.UseVisualStyleBackColor = True
        Me.GroupBox14.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox14.Controls.Add(Me.TableLayoutPanel9)
        Me.GroupBox14.Controls.Add(Me.btnStopreason_at_machines_cancel)
        Me.GroupBox14.Controls.Add(Me.btnStopreason_at_machines_update)
        Me.GroupBox14.Location = New System.Drawing.Point(10, 61)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(993, 575)
        Me.GroupBox14.TabIndex = 140
        Me.GroupBox14.TabStop = False
        Me.TableLayoutPanel9.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel9.ColumnCount = 3
        Me.TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel9.Controls.Add(Me.lstStopreason_at_machines_available_stopreasons_header, 0, 0)
        Me.TableLayoutPanel9.Controls.Add(Me.lstStopreason_at_machines_machines_having_selected_stopreason_header, 2, 0)
        Me.TableLayoutPanel9.Controls.Add(Me.lstStopreason_at_machines_machines_having_selected_stopreason, 2, 1)
        Me.TableLayoutPanel9.Controls.Add(Me.cbxStopreasons_at_machine_stopreasons, 0, 1)
        Me.TableLayoutPanel9.Location = New System.Drawing.Point(6, 19)
        Me.TableLayoutPanel9.Name = "TableLayoutPanel9"
        Me.TableLayoutPanel9.RowCount = 5
        Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 63.0!))
        Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 94.0!))
        Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 205.0!))
        Me.TableLayoutPanel9.Size = New System.Drawing.Size(981, 519)
        Me.TableLayoutPanel9.TabIndex = 13
        Me.lstStopreason_at_machines_available_stopreasons_header.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel9.SetColumnSpan(Me.lstStopreason_at_machines_available_stopreasons_header, 2)
        Me.lstStopreason_at_machines_available_stopreasons_header.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstStopreason_at_machines_available_stopreasons_header.Location = New System.Drawing.Point(3, 0)
        Me.lstStopreason_at_machines_available_stopreasons_header.Name = "lstStopreason_at_machines_available_stopreasons_header"
        Me.lstStopreason_at_machines_available_stopreasons_header.Size = New System.Drawing.Size(484, 40)
        Me.lstStopreason_at_machines_available_stopreasons_header.TabIndex = 11
        Me.lstStopreason_at_machines_available_stopreasons_header.Text = "Available stopreasons"
        Me.lstStopreason_at_machines_available_stopreasons_header.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.lstStopreason_at_machines_machines_having_selected_stopreason_header.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lstStopreason_at_machines_machines_having_selected_stopreason_header.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstStopreason_at_machines_machines_having_selected_stopreason_header.Location = New System.Drawing.Point(493, 0)
        Me.lstStopreason_at_machines_machines_having_selected_stopreason_header.Name = "lstStopreason_at_machines_machines_having_selected_stopreason_header"
        Me.lstStopreason_at_machines_machines_having_selected_stopreason_header.Size = New System.Drawing.Size(485, 40)
        Me.lstStopreason_at_machines_machines_having_selected_stopreason_header.TabIndex = 12
        Me.lstStopreason_at_machines_machines_having_selected_stopreason_header.Text = "Machines having selected stopreason"
        Me.lstStopreason_at_machines_machines_having_selected_stopreason_header.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.lstStopreason_at_machines_machines_having_selected_stopreason.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lstStopreason_at_machines_machines_having_selected_stopreason.FormattingEnabled = True
        Me.lstStopreason_at_machines_machines_having_selected_stopreason.Location = New System.Drawing.Point(493, 43)
        Me.lstStopreason_at_machines_machines_having_selected_stopreason.Name = "lstStopreason_at_machines_machines_having_selected_stopreason"
        Me.TableLayoutPanel9.SetRowSpan(Me.lstStopreason_at_machines_machines_having_selected_stopreason, 4)
        Me.lstStopreason_at_machines_machines_having_selected_stopreason.SelectionMode = System.Windows.Forms.SelectionMode.MultiSimple
        Me.lstStopreason_at_machines_machines_having_selected_stopreason.Size = New System.Drawing.Size(485, 472)
        Me.lstStopreason_at_machines_machines_having_selected_stopreason.TabIndex = 2
        Me.cbxStopreasons_at_machine_stopreasons.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel9.SetColumnSpan(Me.cbxStopreasons_at_machine_stopreasons, 2)
        Me.cbxStopreasons_at_machine_stopreasons.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxStopreasons_at_machine_stopreasons.FormattingEnabled = True
        Me.cbxStopreasons_at_machine_stopreasons.Location = New System.Drawing.Point(3, 43)
        Me.cbxStopreasons_at_machine_stopreasons.Name = "cbxStopreasons_at_machine_stopreasons"
        Me.cbxStopreasons_at_machine_stopreasons.Size = New System.Drawing.Size(484, 21)
        Me.cbxStopreasons_at_machine_stopreasons.TabIndex = 163
        Me.btnStopreason_at_machines_cancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnStopreason_at_machines_cancel.Location = New System.Drawing.Point(763, 544)
        Me.btnStopreason_at_machines_cancel.Name = "btnStopreason_at_machines_cancel"
        Me.btnStopreason_at_machines_cancel.Size = New System.Drawing.Size(90, 25)
        Me.btnStopreason_at_machines_cancel.TabIndex = 10
        Me.btnStopreason_at_machines_cancel.Text = "Cancel"
        Me.btnStopreason_at_machines_cancel.UseVisualStyleBackColor = True
        Me.btnStopreason_at_machines_update.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnStopreason_at_machines_update.Location = New System.Drawing.Point(896, 544)
        Me.btnStopreason_at_machines_update.Name = "btnStopreason_at_machines_update"
        Me.btnStopreason_at_machines_update.Size = New System.Drawing.Size(90, 25)
        Me.btnStopreason_at_machines_update.TabIndex = 6
        Me.btnStopreason_at_machines_update.Text = "Update"
        Me.btnStopreason_at_machines_update.UseVisualStyleBackColor = True
        Me.GroupBox12.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox12.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox12.Controls.Add(Me.PictureBox8)
        Me.GroupBox12.Controls.Add(Me.lblStopreason_at_machines_header)
        Me.GroupBox12.Location = New System.Drawing.Point(2, 6)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(1002, 49)
        Me.GroupBox12.TabIndex = 87
        Me.GroupBox12.TabStop = False
        Me.PictureBox8.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.PictureBox8.Image = CType(resources.GetObject("PictureBox8.Image"), System.Drawing.Image)
        Me.PictureBox8.Location = New System.Drawing.Point(8, 10)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(32, 33)
        Me.PictureBox8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox8.TabIndex = 1
        Me.PictureBox8.TabStop = False
        Me.lblStopreason_at_machines_header.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.lblStopreason_at_machines_header.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStopreason_at_machines_header.Location = New System.Drawing.Point(46, 17)
        Me.lblStopreason_at_machines_header.Name = "lblStopreason_at_machines_header"
        Me.lblStopreason_at_machines_header.Size = New System.Drawing.Size(930, 20)
        Me.lblStopreason_at_machines_header.TabIndex = 0
        Me.lblStopreason_at_machines_header.Text = "Stopreason at machines"
        Me.tabpMachines_having_stopreason.Controls.Add(Me.GroupBox15)
        Me.tabpMachines_having_stopreason.Controls.Add(Me.GroupBox13)
        Me.tabpMachines_having_stopreason.Location = New System.Drawing.Point(4, 22)
        Me.tabpMachines_having_stopreason.Name = "tabpMachines_having_stopreason"
        Me.tabpMachines_having_stopreason.Size = New System.Drawing.Size(999, 637)
        Me.tabpMachines_having_stopreason.TabIndex = 83
        Me.tabpMachines_having_stopreason.Text = "tabpMachines_having_stopreason"
        Me.tabpMachines_having_stopreason.UseVisualStyleBackColor = True
        Me.GroupBox15.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox15.Controls.Add(Me.TableLayoutPanel10)
        Me.GroupBox15.Controls.Add(Me.lstMachine_having_stopreasons_cancel)
        Me.GroupBox15.Controls.Add(Me.lstMachine_having_stopreasons_update)
        Me.GroupBox15.Location = New System.Drawing.Point(2, 61)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Size = New System.Drawing.Size(1005, 561)
        Me.GroupBox15.TabIndex = 141
        Me.GroupBox15.TabStop = False
        Me.TableLayoutPanel10.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel10.ColumnCount = 2
        Me.TableLayoutPanel10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel10.Controls.Add(Me.lstMachine_having_stopreasons_available_stopreasons, 1, 1)
        Me.TableLayoutPanel10.Controls.Add(Me.lblMachine_having_stopreasons_available_machines_header, 0, 0)
        Me.TableLayoutPanel10.Controls.Add(Me.lblMachine_having_stopreasons_available_stopreasons_header, 1, 0)
        Me.TableLayoutPanel10.Controls.Add(Me.cbxMachine_having_stopreason_machines, 0, 1)
        Me.TableLayoutPanel10.Location = New System.Drawing.Point(6, 19)
        Me.TableLayoutPanel10.Name = "TableLayoutPanel10"
        Me.TableLayoutPanel10.RowCount = 2
        Me.TableLayoutPanel10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel10.Size = New System.Drawing.Size(993, 505)
        Me.TableLayoutPanel10.TabIndex = 13
        Me.lstMachine_having_stopreasons_available_stopreasons.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lstMachine_having_stopreasons_available_stopreasons.FormattingEnabled = True
        Me.lstMachine_having_stopreasons_available_stopreasons.Location = New System.Drawing.Point(499, 43)
        Me.lstMachine_having_stopreasons_available_stopreasons.Name = "lstMachine_having_stopreasons_available_stopreasons"
        Me.lstMachine_having_stopreasons_available_stopreasons.SelectionMode = System.Windows.Forms.SelectionMode.MultiSimple
        Me.lstMachine_having_stopreasons_available_stopreasons.Size = New System.Drawing.Size(491, 459)
        Me.lstMachine_having_stopreasons_available_stopreasons.TabIndex = 2
        Me.lblMachine_having_stopreasons_available_machines_header.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblMachine_having_stopreasons_available_machines_header.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMachine_having_stopreasons_available_machines_header.Location = New System.Drawing.Point(3, 0)
        Me.lblMachine_having_stopreasons_available_machines_header.Name = "lblMachine_having_stopreasons_available_machines_header"
        Me.lblMachine_having_stopreasons_available_machines_header.Size = New System.Drawing.Size(490, 40)
        Me.lblMachine_having_stopreasons_available_machines_header.TabIndex = 12
        Me.lblMachine_having_stopreasons_available_machines_header.Text = "Machines"
        Me.lblMachine_having_stopreasons_available_machines_header.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.lblMachine_having_stopreasons_available_stopreasons_header.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblMachine_having_stopreasons_available_stopreasons_header.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMachine_having_stopreasons_available_stopreasons_header.Location = New System.Drawing.Point(499, 0)
        Me.lblMachine_having_stopreasons_available_stopreasons_header.Name = "lblMachine_having_stopreasons_available_stopreasons_header"
        Me.lblMachine_having_stopreasons_available_stopreasons_header.Size = New System.Drawing.Size(491, 40)
        Me.lblMachine_having_stopreasons_available_stopreasons_header.TabIndex = 11
        Me.lblMachine_having_stopreasons_available_stopreasons_header.Text = "Available stopreasons"
        Me.lblMachine_having_stopreasons_available_stopreasons_header.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cbxMachine_having_stopreason_machines.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cbxMachine_having_stopreason_machines.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxMachine_having_stopreason_machines.FormattingEnabled = True
        Me.cbxMachine_having_stopreason_machines.Location = New System.Drawing.Point(3, 43)
        Me.cbxMachine_having_stopreason_machines.Name = "cbxMachine_having_stopreason_machines"
        Me.cbxMachine_having_stopreason_machines.Size = New System.Drawing.Size(490, 21)
        Me.cbxMachine_having_stopreason_machines.TabIndex = 164
        Me.lstMachine_having_stopreasons_cancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lstMachine_having_stopreasons_cancel.Location = New System.Drawing.Point(777, 530)
        Me.lstMachine_having_stopreasons_cancel.Name = "lstMachine_having_stopreasons_cancel"
        Me.lstMachine_having_stopreasons_cancel.Size = New System.Drawing.Size(90, 25)
        Me.lstMachine_having_stopreasons_cancel.TabIndex = 10
        Me.lstMachine_having_stopreasons_cancel.Text = "Cancel"
        Me.lstMachine_having_stopreasons_cancel.UseVisualStyleBackColor = True
        Me.lstMachine_having_stopreasons_update.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lstMachine_having_stopreasons_update.Location = New System.Drawing.Point(910, 530)
        Me.lstMachine_having_stopreasons_update.Name = "lstMachine_having_stopreasons_update"
        Me.lstMachine_having_stopreasons_update.Size = New System.Drawing.Size(90, 25)
        Me.lstMachine_having_stopreasons_update.TabIndex = 6
        Me.lstMachine_having_stopreasons_update.Text = "Update"
        Me.lstMachine_having_stopreasons_update.UseVisualStyleBackColor = True
        Me.GroupBox13.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox13.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox13.Controls.Add(Me.PictureBox13)
        Me.GroupBox13.Controls.Add(Me.lblMachine_having_stopreasons_header)
        Me.GroupBox13.Location = New System.Drawing.Point(2, 6)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(1002, 49)
        Me.GroupBox13.TabIndex = 87
        Me.GroupBox13.TabStop = False
        Me.PictureBox13.Image = CType(resources.GetObject("PictureBox13.Image"), System.Drawing.Image)
        Me.PictureBox13.Location = New System.Drawing.Point(8, 15)
        Me.PictureBox13.Name = "PictureBox13"
        Me.PictureBox13.Size = New System.Drawing.Size(32, 27)
        Me.PictureBox13.TabIndex = 3
        Me.PictureBox13.TabStop = False
        Me.lblMachine_having_stopreasons_header.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.lblMachine_having_stopreasons_header.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMachine_having_stopreasons_header.Location = New System.Drawing.Point(46, 17)
        Me.lblMachine_having_stopreasons_header.Name = "lblMachine_having_stopreasons_header"
        Me.lblMachine_having_stopreasons_header.Size = New System.Drawing.Size(930, 20)
        Me.lblMachine_having_stopreasons_header.TabIndex = 0
        Me.lblMachine_having_stopreasons_header.Text = "Machines having stopreasons"
        Me.tabpSmart_guide_instructions.Location = New System.Drawing.Point(4, 22)
        Me.tabpSmart_guide_instructions.Name = "tabpSmart_guide_instructions"
        Me.tabpSmart_guide_instructions.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpSmart_guide_instructions.Size = New System.Drawing.Size(999, 637)
        Me.tabpSmart_guide_instructions.TabIndex = 84
        Me.tabpSmart_guide_instructions.Text = "tabpSmart_guid_instructions"
        Me.tabpSmart_guide_instructions.UseVisualStyleBackColor = True
        Me.tabpSmart_guide_opc_items.Location = New System.Drawing.Point(4, 22)
        Me.tabpSmart_guide_opc_items.Name = "tabpSmart_guide_opc_items"
        Me.tabpSmart_guide_opc_items.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpSmart_guide_opc_items.Size = New System.Drawing.Size(999, 637)
        Me.tabpSmart_guide_opc_items.TabIndex = 85
        Me.tabpSmart_guide_opc_items.Text = "tabpSmart_guide_opc_items"
        Me.tabpSmart_guide_opc_items.UseVisualStyleBackColor = True
        Me.tabpSmart_guide_parts.Location = New System.Drawing.Point(4, 22)
        Me.tabpSmart_guide_parts.Name = "tabpSmart_guide_parts"
        Me.tabpSmart_guide_parts.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpSmart_guide_parts.Size = New System.Drawing.Size(999, 637)
        Me.tabpSmart_guide_parts.TabIndex = 86
        Me.tabpSmart_guide_parts.Text = "tabpSmart_guide_parts"
        Me.tabpSmart_guide_parts.UseVisualStyleBackColor = True
        Me.tabpStop_reason_machines.Controls.Add(Me.btnCancel_machines_for_stop_reason)
        Me.tabpStop_reason_machines.Controls.Add(Me.btnUpdate_machines_for_stop_reason)
        Me.tabpStop_reason_machines.Controls.Add(Me.GroupBox16)
        Me.tabpStop_reason_machines.Controls.Add(Me.GroupBox17)
        Me.tabpStop_reason_machines.Location = New System.Drawing.Point(4, 22)
        Me.tabpStop_reason_machines.Name = "tabpStop_reason_machines"
        Me.tabpStop_reason_machines.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpStop_reason_machines.Size = New System.Drawing.Size(999, 637)
        Me.tabpStop_reason_machines.TabIndex = 87
        Me.tabpStop_reason_machines.Text = "Stop_reason_machines"
        Me.tabpStop_reason_machines.UseVisualStyleBackColor = True
        Me.btnCancel_machines_for_stop_reason.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel_machines_for_stop_reason.Location = New System.Drawing.Point(842, 613)
        Me.btnCancel_machines_for_stop_reason.Name = "btnCancel_machines_for_stop_reason"
        Me.btnCancel_machines_for_stop_reason.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel_machines_for_stop_reason.TabIndex = 143
        Me.btnCancel_machines_for_stop_reason.Text = "Cancel"
        Me.btnCancel_machines_for_stop_reason.UseVisualStyleBackColor = True
        Me.btnUpdate_machines_for_stop_reason.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnUpdate_machines_for_stop_reason.Location = New System.Drawing.Point(923, 613)
        Me.btnUpdate_machines_for_stop_reason.Name = "btnUpdate_machines_for_stop_reason"
        Me.btnUpdate_machines_for_stop_reason.Size = New System.Drawing.Size(75, 23)
        Me.btnUpdate_machines_for_stop_reason.TabIndex = 142
        Me.btnUpdate_machines_for_stop_reason.Text = "Update"
        Me.btnUpdate_machines_for_stop_reason.UseVisualStyleBackColor = True
        Me.GroupBox16.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox16.Controls.Add(Me.btnMachine_specific_stop_deselect_all)
        Me.GroupBox16.Controls.Add(Me.btnMachine_specific_stop_select_all)
        Me.GroupBox16.Controls.Add(Me.cbxStop_reason_machines)
        Me.GroupBox16.Controls.Add(Me.lblStop_reason)
        Me.GroupBox16.Controls.Add(Me.lblStop_reason_selected_machines)
        Me.GroupBox16.Controls.Add(Me.lblStop_reason_available_machines)
        Me.GroupBox16.Controls.Add(Me.lbxStop_reason_available_machines)
        Me.GroupBox16.Controls.Add(Me.btnStop_reason_select_machines)
        Me.GroupBox16.Controls.Add(Me.btnStop_reason_deselect_machines)
        Me.GroupBox16.Controls.Add(Me.lbxStop_reason_selected_machines)
        Me.GroupBox16.Location = New System.Drawing.Point(10, 47)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.Size = New System.Drawing.Size(981, 560)
        Me.GroupBox16.TabIndex = 141
        Me.GroupBox16.TabStop = False
        Me.btnMachine_specific_stop_deselect_all.Location = New System.Drawing.Point(425, 335)
        Me.btnMachine_specific_stop_deselect_all.Name = "btnMachine_specific_stop_deselect_all"
        Me.btnMachine_specific_stop_deselect_all.Size = New System.Drawing.Size(75, 23)
        Me.btnMachine_specific_stop_deselect_all.TabIndex = 163
        Me.btnMachine_specific_stop_deselect_all.Text = "<<--"
        Me.btnMachine_specific_stop_deselect_all.UseVisualStyleBackColor = True
        Me.btnMachine_specific_stop_select_all.Location = New System.Drawing.Point(425, 305)
        Me.btnMachine_specific_stop_select_all.Name = "btnMachine_specific_stop_select_all"
        Me.btnMachine_specific_stop_select_all.Size = New System.Drawing.Size(75, 23)
        Me.btnMachine_specific_stop_select_all.TabIndex = 162
        Me.btnMachine_specific_stop_select_all.Text = "-->>"
        Me.btnMachine_specific_stop_select_all.UseVisualStyleBackColor = True
        Me.cbxStop_reason_machines.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxStop_reason_machines.FormattingEnabled = True
        Me.cbxStop_reason_machines.Location = New System.Drawing.Point(157, 15)
        Me.cbxStop_reason_machines.Name = "cbxStop_reason_machines"
        Me.cbxStop_reason_machines.Size = New System.Drawing.Size(237, 21)
        Me.cbxStop_reason_machines.TabIndex = 161
        Me.lblStop_reason.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStop_reason.Location = New System.Drawing.Point(6, 16)
        Me.lblStop_reason.Name = "lblStop_reason"
        Me.lblStop_reason.Size = New System.Drawing.Size(145, 23)
        Me.lblStop_reason.TabIndex = 160
        Me.lblStop_reason.Text = "Stop reason"
        Me.lblStop_reason_selected_machines.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStop_reason_selected_machines.Location = New System.Drawing.Point(525, 49)
        Me.lblStop_reason_selected_machines.Name = "lblStop_reason_selected_machines"
        Me.lblStop_reason_selected_machines.Size = New System.Drawing.Size(389, 20)
        Me.lblStop_reason_selected_machines.TabIndex = 12
        Me.lblStop_reason_selected_machines.Text = "Selected machines"
        Me.lblStop_reason_available_machines.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStop_reason_available_machines.Location = New System.Drawing.Point(5, 49)
        Me.lblStop_reason_available_machines.Name = "lblStop_reason_available_machines"
        Me.lblStop_reason_available_machines.Size = New System.Drawing.Size(389, 20)
        Me.lblStop_reason_available_machines.TabIndex = 11
        Me.lblStop_reason_available_machines.Text = "Available machines"
        Me.lbxStop_reason_available_machines.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lbxStop_reason_available_machines.FormattingEnabled = True
        Me.lbxStop_reason_available_machines.Location = New System.Drawing.Point(6, 71)
        Me.lbxStop_reason_available_machines.Name = "lbxStop_reason_available_machines"
        Me.lbxStop_reason_available_machines.SelectionMode = System.Windows.Forms.SelectionMode.MultiSimple
        Me.lbxStop_reason_available_machines.Size = New System.Drawing.Size(389, 472)
        Me.lbxStop_reason_available_machines.TabIndex = 0
        Me.btnStop_reason_select_machines.Location = New System.Drawing.Point(425, 215)
        Me.btnStop_reason_select_machines.Name = "btnStop_reason_select_machines"
        Me.btnStop_reason_select_machines.Size = New System.Drawing.Size(75, 23)
        Me.btnStop_reason_select_machines.TabIndex = 1
        Me.btnStop_reason_select_machines.Text = "-->"
        Me.btnStop_reason_select_machines.UseVisualStyleBackColor = True
        Me.btnStop_reason_deselect_machines.Location = New System.Drawing.Point(425, 244)
        Me.btnStop_reason_deselect_machines.Name = "btnStop_reason_deselect_machines"
        Me.btnStop_reason_deselect_machines.Size = New System.Drawing.Size(75, 23)
        Me.btnStop_reason_deselect_machines.TabIndex = 3
        Me.btnStop_reason_deselect_machines.Text = "<--"
        Me.btnStop_reason_deselect_machines.UseVisualStyleBackColor = True
        Me.lbxStop_reason_selected_machines.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lbxStop_reason_selected_machines.FormattingEnabled = True
        Me.lbxStop_reason_selected_machines.Location = New System.Drawing.Point(526, 71)
        Me.lbxStop_reason_selected_machines.Name = "lbxStop_reason_selected_machines"
        Me.lbxStop_reason_selected_machines.SelectionMode = System.Windows.Forms.SelectionMode.MultiSimple
        Me.lbxStop_reason_selected_machines.Size = New System.Drawing.Size(389, 472)
        Me.lbxStop_reason_selected_machines.TabIndex = 2
        Me.GroupBox17.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox17.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox17.Controls.Add(Me.PictureBox10)
        Me.GroupBox17.Controls.Add(Me.lblStop_reason_machines_title)
        Me.GroupBox17.Location = New System.Drawing.Point(2, 6)
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.Size = New System.Drawing.Size(1002, 35)
        Me.GroupBox17.TabIndex = 140
        Me.GroupBox17.TabStop = False
        Me.PictureBox10.Location = New System.Drawing.Point(8, 8)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(24, 25)
        Me.PictureBox10.TabIndex = 1
        Me.PictureBox10.TabStop = False
        Me.lblStop_reason_machines_title.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    End Sub
End Class
