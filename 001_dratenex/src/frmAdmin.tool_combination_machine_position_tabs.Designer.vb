Partial Class frmAdmin
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart27()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAdmin))
        Me.gpbConsumption_tool_combination.Controls.Add(Me.lblConsumption_tool_combination_type)
        Me.gpbConsumption_tool_combination.Controls.Add(Me.txtConsumption_tool_combination_l3_5)
        Me.gpbConsumption_tool_combination.Controls.Add(Me.txtConsumption_tool_combination_l3_4)
        Me.gpbConsumption_tool_combination.Controls.Add(Me.txtConsumption_tool_combination_l3_3)
        Me.gpbConsumption_tool_combination.Controls.Add(Me.txtConsumption_tool_combination_l3_2)
        Me.gpbConsumption_tool_combination.Controls.Add(Me.txtConsumption_tool_combination_l3_1)
        Me.gpbConsumption_tool_combination.Controls.Add(Me.lblConsumption_tool_combination_l3)
        Me.gpbConsumption_tool_combination.Controls.Add(Me.txtConsumption_tool_combination_comp_note5)
        Me.gpbConsumption_tool_combination.Controls.Add(Me.txtConsumption_tool_combination_comp_note4)
        Me.gpbConsumption_tool_combination.Controls.Add(Me.txtConsumption_tool_combination_comp_note3)
        Me.gpbConsumption_tool_combination.Controls.Add(Me.txtConsumption_tool_combination_comp_note2)
        Me.gpbConsumption_tool_combination.Controls.Add(Me.txtConsumption_tool_combination_comp_note1)
        Me.gpbConsumption_tool_combination.Controls.Add(Me.lblConsumption_tool_combination_comp_note)
        Me.gpbConsumption_tool_combination.Controls.Add(Me.lblConsumption_tool_combination_choice5)
        Me.gpbConsumption_tool_combination.Controls.Add(Me.btnConsumption_tool_combination_update)
        Me.gpbConsumption_tool_combination.Controls.Add(Me.lblConsumption_tool_combination_choice4)
        Me.gpbConsumption_tool_combination.Controls.Add(Me.btnConsumption_tool_combination_edit)
        Me.gpbConsumption_tool_combination.Controls.Add(Me.lblConsumption_tool_combination_choice3)
        Me.gpbConsumption_tool_combination.Controls.Add(Me.btnConsumption_tool_combination_delete)
        Me.gpbConsumption_tool_combination.Controls.Add(Me.lblConsumption_tool_combination_choice2)
        Me.gpbConsumption_tool_combination.Controls.Add(Me.btnConsumption_tool_combination_save)
        Me.gpbConsumption_tool_combination.Controls.Add(Me.lblConsumption_tool_combination_choice1)
        Me.gpbConsumption_tool_combination.Controls.Add(Me.btnConsumption_tool_combination_cancel)
        Me.gpbConsumption_tool_combination.Controls.Add(Me.txtConsumption_tool_combination_l2_5)
        Me.gpbConsumption_tool_combination.Controls.Add(Me.txtConsumption_tool_combination_l2_4)
        Me.gpbConsumption_tool_combination.Controls.Add(Me.txtConsumption_tool_combination_l2_3)
        Me.gpbConsumption_tool_combination.Controls.Add(Me.txtConsumption_tool_combination_l2_2)
        Me.gpbConsumption_tool_combination.Controls.Add(Me.txtConsumption_tool_combination_l2_1)
        Me.gpbConsumption_tool_combination.Controls.Add(Me.txtConsumption_tool_combination_l1_5)
        Me.gpbConsumption_tool_combination.Controls.Add(Me.txtConsumption_tool_combination_l1_4)
        Me.gpbConsumption_tool_combination.Controls.Add(Me.txtConsumption_tool_combination_l1_3)
        Me.gpbConsumption_tool_combination.Controls.Add(Me.txtConsumption_tool_combination_L1_2)
        Me.gpbConsumption_tool_combination.Controls.Add(Me.txtConsumption_tool_combination_l1_1)
        Me.gpbConsumption_tool_combination.Controls.Add(Me.txtConsumption_tool_combination_comp_no5)
        Me.gpbConsumption_tool_combination.Controls.Add(Me.txtConsumption_tool_combination_comp_no4)
        Me.gpbConsumption_tool_combination.Controls.Add(Me.txtConsumption_tool_combination_comp_no3)
        Me.gpbConsumption_tool_combination.Controls.Add(Me.txtConsumption_tool_combination_comp_no2)
        Me.gpbConsumption_tool_combination.Controls.Add(Me.lblConsumption_tool_combination_l2)
        Me.gpbConsumption_tool_combination.Controls.Add(Me.lblConsumption_tool_combination_l1)
        Me.gpbConsumption_tool_combination.Controls.Add(Me.txtConsumption_tool_combination_comp_no1)
        Me.gpbConsumption_tool_combination.Controls.Add(Me.lblConsumption_tool_combination_comp_no)
        Me.gpbConsumption_tool_combination.Controls.Add(Me.cmbConsumption_tool_combination_position)
        Me.gpbConsumption_tool_combination.Controls.Add(Me.txtConsumption_tool_combination_intervall)
        Me.gpbConsumption_tool_combination.Controls.Add(Me.lblConsumption_tool_combination_intervall)
        Me.gpbConsumption_tool_combination.Controls.Add(Me.txtConsumption_tool_combination_base_holder)
        Me.gpbConsumption_tool_combination.Controls.Add(Me.lblConsumption_tool_combination_base_holder)
        Me.gpbConsumption_tool_combination.Controls.Add(Me.txtConsumption_tool_combination_steel_holder)
        Me.gpbConsumption_tool_combination.Controls.Add(Me.lblConsumption_tool_combination_steel_holder)
        Me.gpbConsumption_tool_combination.Controls.Add(Me.txtConsumption_tool_combination_tool_1)
        Me.gpbConsumption_tool_combination.Controls.Add(Me.lblConsumption_tool_combination_tool_1)
        Me.gpbConsumption_tool_combination.Controls.Add(Me.txtConsumption_tool_combination_note)
        Me.gpbConsumption_tool_combination.Controls.Add(Me.lblConsumption_tool_combination_note)
        Me.gpbConsumption_tool_combination.Controls.Add(Me.dgvConsumption_tool_combination)
        Me.gpbConsumption_tool_combination.Controls.Add(Me.lblConsumption_tool_combination_position)
        Me.gpbConsumption_tool_combination.Location = New System.Drawing.Point(2, 222)
        Me.gpbConsumption_tool_combination.Name = "gpbConsumption_tool_combination"
        Me.gpbConsumption_tool_combination.Size = New System.Drawing.Size(1003, 416)
        Me.gpbConsumption_tool_combination.TabIndex = 159
        Me.gpbConsumption_tool_combination.TabStop = False
        Me.gpbConsumption_tool_combination.Text = "Consumption tool combination"
        '
        'txtConsumption_tool_combination_radie5
        '
        Me.txtConsumption_tool_combination_radie5.Location = New System.Drawing.Point(706, 199)
        Me.txtConsumption_tool_combination_radie5.MaxLength = 30
        Me.txtConsumption_tool_combination_radie5.Name = "txtConsumption_tool_combination_radie5"
        Me.txtConsumption_tool_combination_radie5.Size = New System.Drawing.Size(80, 21)
        Me.txtConsumption_tool_combination_radie5.TabIndex = 67
        '
        'txtConsumption_tool_combination_radie4
        '
        Me.txtConsumption_tool_combination_radie4.Location = New System.Drawing.Point(706, 173)
        Me.txtConsumption_tool_combination_radie4.MaxLength = 30
        Me.txtConsumption_tool_combination_radie4.Name = "txtConsumption_tool_combination_radie4"
        Me.txtConsumption_tool_combination_radie4.Size = New System.Drawing.Size(80, 21)
        Me.txtConsumption_tool_combination_radie4.TabIndex = 66
        '
        'txtConsumption_tool_combination_radie3
        '
        Me.txtConsumption_tool_combination_radie3.Location = New System.Drawing.Point(706, 146)
        Me.txtConsumption_tool_combination_radie3.MaxLength = 30
        Me.txtConsumption_tool_combination_radie3.Name = "txtConsumption_tool_combination_radie3"
        Me.txtConsumption_tool_combination_radie3.Size = New System.Drawing.Size(80, 21)
        Me.txtConsumption_tool_combination_radie3.TabIndex = 65
        '
        'txtConsumption_tool_combination_radie2
        '
        Me.txtConsumption_tool_combination_radie2.Location = New System.Drawing.Point(706, 121)
        Me.txtConsumption_tool_combination_radie2.MaxLength = 30
        Me.txtConsumption_tool_combination_radie2.Name = "txtConsumption_tool_combination_radie2"
        Me.txtConsumption_tool_combination_radie2.Size = New System.Drawing.Size(80, 21)
        Me.txtConsumption_tool_combination_radie2.TabIndex = 64
        '
        'txtConsumption_tool_combination_radie1
        '
        Me.txtConsumption_tool_combination_radie1.Location = New System.Drawing.Point(706, 95)
        Me.txtConsumption_tool_combination_radie1.MaxLength = 30
        Me.txtConsumption_tool_combination_radie1.Name = "txtConsumption_tool_combination_radie1"
        Me.txtConsumption_tool_combination_radie1.Size = New System.Drawing.Size(80, 21)
        Me.txtConsumption_tool_combination_radie1.TabIndex = 63
        '
        'lblConsumption_tool_combination_radie
        '
        Me.lblConsumption_tool_combination_radie.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblConsumption_tool_combination_radie.Location = New System.Drawing.Point(703, 73)
        Me.lblConsumption_tool_combination_radie.Name = "lblConsumption_tool_combination_radie"
        Me.lblConsumption_tool_combination_radie.Size = New System.Drawing.Size(60, 19)
        Me.lblConsumption_tool_combination_radie.TabIndex = 231
        Me.lblConsumption_tool_combination_radie.Text = "Radie"
        '
        'txtConsumption_tool_combination_cut_position5
        '
        Me.txtConsumption_tool_combination_cut_position5.Location = New System.Drawing.Point(621, 199)
        Me.txtConsumption_tool_combination_cut_position5.MaxLength = 30
        Me.txtConsumption_tool_combination_cut_position5.Name = "txtConsumption_tool_combination_cut_position5"
        Me.txtConsumption_tool_combination_cut_position5.Size = New System.Drawing.Size(80, 21)
        Me.txtConsumption_tool_combination_cut_position5.TabIndex = 62
        '
        'txtConsumption_tool_combination_cut_position4
        '
        Me.txtConsumption_tool_combination_cut_position4.Location = New System.Drawing.Point(621, 173)
        Me.txtConsumption_tool_combination_cut_position4.MaxLength = 30
        Me.txtConsumption_tool_combination_cut_position4.Name = "txtConsumption_tool_combination_cut_position4"
        Me.txtConsumption_tool_combination_cut_position4.Size = New System.Drawing.Size(80, 21)
        Me.txtConsumption_tool_combination_cut_position4.TabIndex = 61
        '
        'txtConsumption_tool_combination_cut_position3
        '
        Me.txtConsumption_tool_combination_cut_position3.Location = New System.Drawing.Point(621, 146)
        Me.txtConsumption_tool_combination_cut_position3.MaxLength = 30
        Me.txtConsumption_tool_combination_cut_position3.Name = "txtConsumption_tool_combination_cut_position3"
        Me.txtConsumption_tool_combination_cut_position3.Size = New System.Drawing.Size(80, 21)
        Me.txtConsumption_tool_combination_cut_position3.TabIndex = 60
        '
        'txtConsumption_tool_combination_cut_position2
        '
        Me.txtConsumption_tool_combination_cut_position2.Location = New System.Drawing.Point(621, 121)
        Me.txtConsumption_tool_combination_cut_position2.MaxLength = 30
        Me.txtConsumption_tool_combination_cut_position2.Name = "txtConsumption_tool_combination_cut_position2"
        Me.txtConsumption_tool_combination_cut_position2.Size = New System.Drawing.Size(80, 21)
        Me.txtConsumption_tool_combination_cut_position2.TabIndex = 59
        '
        'txtConsumption_tool_combination_cut_position1
        '
        Me.txtConsumption_tool_combination_cut_position1.Location = New System.Drawing.Point(621, 95)
        Me.txtConsumption_tool_combination_cut_position1.MaxLength = 30
        Me.txtConsumption_tool_combination_cut_position1.Name = "txtConsumption_tool_combination_cut_position1"
        Me.txtConsumption_tool_combination_cut_position1.Size = New System.Drawing.Size(80, 21)
        Me.txtConsumption_tool_combination_cut_position1.TabIndex = 58
        '
        'lblConsumption_tool_combination_cut_position
        '
        Me.lblConsumption_tool_combination_cut_position.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblConsumption_tool_combination_cut_position.Location = New System.Drawing.Point(618, 73)
        Me.lblConsumption_tool_combination_cut_position.Name = "lblConsumption_tool_combination_cut_position"
        Me.lblConsumption_tool_combination_cut_position.Size = New System.Drawing.Size(72, 19)
        Me.lblConsumption_tool_combination_cut_position.TabIndex = 225
        Me.lblConsumption_tool_combination_cut_position.Text = "Cut pos"
        '
        'txtConsumption_tool_combination_type5
        '
        Me.txtConsumption_tool_combination_type5.Location = New System.Drawing.Point(536, 199)
        Me.txtConsumption_tool_combination_type5.MaxLength = 30
        Me.txtConsumption_tool_combination_type5.Name = "txtConsumption_tool_combination_type5"
        Me.txtConsumption_tool_combination_type5.Size = New System.Drawing.Size(80, 21)
        Me.txtConsumption_tool_combination_type5.TabIndex = 57
        '
        'txtConsumption_tool_combination_type4
        '
        Me.txtConsumption_tool_combination_type4.Location = New System.Drawing.Point(536, 173)
        Me.txtConsumption_tool_combination_type4.MaxLength = 30
        Me.txtConsumption_tool_combination_type4.Name = "txtConsumption_tool_combination_type4"
        Me.txtConsumption_tool_combination_type4.Size = New System.Drawing.Size(80, 21)
        Me.txtConsumption_tool_combination_type4.TabIndex = 56
        '
        'txtConsumption_tool_combination_type3
        '
        Me.txtConsumption_tool_combination_type3.Location = New System.Drawing.Point(536, 146)
        Me.txtConsumption_tool_combination_type3.MaxLength = 30
        Me.txtConsumption_tool_combination_type3.Name = "txtConsumption_tool_combination_type3"
        Me.txtConsumption_tool_combination_type3.Size = New System.Drawing.Size(80, 21)
        Me.txtConsumption_tool_combination_type3.TabIndex = 55
        '
        'txtConsumption_tool_combination_type2
        '
        Me.txtConsumption_tool_combination_type2.Location = New System.Drawing.Point(536, 121)
        Me.txtConsumption_tool_combination_type2.MaxLength = 30
        Me.txtConsumption_tool_combination_type2.Name = "txtConsumption_tool_combination_type2"
        Me.txtConsumption_tool_combination_type2.Size = New System.Drawing.Size(80, 21)
        Me.txtConsumption_tool_combination_type2.TabIndex = 54
        '
        'txtConsumption_tool_combination_type1
        '
        Me.txtConsumption_tool_combination_type1.Location = New System.Drawing.Point(536, 95)
        Me.txtConsumption_tool_combination_type1.MaxLength = 30
        Me.txtConsumption_tool_combination_type1.Name = "txtConsumption_tool_combination_type1"
        Me.txtConsumption_tool_combination_type1.Size = New System.Drawing.Size(80, 21)
        Me.txtConsumption_tool_combination_type1.TabIndex = 53
        '
        'lblConsumption_tool_combination_type
        '
        Me.lblConsumption_tool_combination_type.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblConsumption_tool_combination_type.Location = New System.Drawing.Point(533, 73)
        Me.lblConsumption_tool_combination_type.Name = "lblConsumption_tool_combination_type"
        Me.lblConsumption_tool_combination_type.Size = New System.Drawing.Size(60, 19)
        Me.lblConsumption_tool_combination_type.TabIndex = 219
        Me.lblConsumption_tool_combination_type.Text = "Type"
        '
        'txtConsumption_tool_combination_l3_5
        '
        Me.txtConsumption_tool_combination_l3_5.Location = New System.Drawing.Point(450, 199)
        Me.txtConsumption_tool_combination_l3_5.MaxLength = 30
        Me.txtConsumption_tool_combination_l3_5.Name = "txtConsumption_tool_combination_l3_5"
        Me.txtConsumption_tool_combination_l3_5.Size = New System.Drawing.Size(80, 21)
        Me.txtConsumption_tool_combination_l3_5.TabIndex = 52
        '
        'txtConsumption_tool_combination_l3_4
        '
        Me.txtConsumption_tool_combination_l3_4.Location = New System.Drawing.Point(450, 173)
        Me.txtConsumption_tool_combination_l3_4.MaxLength = 30
        Me.txtConsumption_tool_combination_l3_4.Name = "txtConsumption_tool_combination_l3_4"
        Me.txtConsumption_tool_combination_l3_4.Size = New System.Drawing.Size(80, 21)
        Me.txtConsumption_tool_combination_l3_4.TabIndex = 51
        '
        'txtConsumption_tool_combination_l3_3
        '
        Me.txtConsumption_tool_combination_l3_3.Location = New System.Drawing.Point(450, 146)
        Me.txtConsumption_tool_combination_l3_3.MaxLength = 30
        Me.txtConsumption_tool_combination_l3_3.Name = "txtConsumption_tool_combination_l3_3"
        Me.txtConsumption_tool_combination_l3_3.Size = New System.Drawing.Size(80, 21)
        Me.txtConsumption_tool_combination_l3_3.TabIndex = 50
        '
        'txtConsumption_tool_combination_l3_2
        '
        Me.txtConsumption_tool_combination_l3_2.Location = New System.Drawing.Point(450, 121)
        Me.txtConsumption_tool_combination_l3_2.MaxLength = 30
        Me.txtConsumption_tool_combination_l3_2.Name = "txtConsumption_tool_combination_l3_2"
        Me.txtConsumption_tool_combination_l3_2.Size = New System.Drawing.Size(80, 21)
        Me.txtConsumption_tool_combination_l3_2.TabIndex = 49
        '
        'txtConsumption_tool_combination_l3_1
        '
        Me.txtConsumption_tool_combination_l3_1.Location = New System.Drawing.Point(450, 95)
        Me.txtConsumption_tool_combination_l3_1.MaxLength = 30
        Me.txtConsumption_tool_combination_l3_1.Name = "txtConsumption_tool_combination_l3_1"
        Me.txtConsumption_tool_combination_l3_1.Size = New System.Drawing.Size(80, 21)
        Me.txtConsumption_tool_combination_l3_1.TabIndex = 48
        '
        'lblConsumption_tool_combination_l3
        '
        Me.lblConsumption_tool_combination_l3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblConsumption_tool_combination_l3.Location = New System.Drawing.Point(447, 73)
        Me.lblConsumption_tool_combination_l3.Name = "lblConsumption_tool_combination_l3"
        Me.lblConsumption_tool_combination_l3.Size = New System.Drawing.Size(72, 19)
        Me.lblConsumption_tool_combination_l3.TabIndex = 213
        Me.lblConsumption_tool_combination_l3.Text = "L3"
        '
        'txtConsumption_tool_combination_comp_note5
        '
        Me.txtConsumption_tool_combination_comp_note5.Location = New System.Drawing.Point(145, 199)
        Me.txtConsumption_tool_combination_comp_note5.MaxLength = 30
        Me.txtConsumption_tool_combination_comp_note5.Name = "txtConsumption_tool_combination_comp_note5"
        Me.txtConsumption_tool_combination_comp_note5.Size = New System.Drawing.Size(130, 21)
        Me.txtConsumption_tool_combination_comp_note5.TabIndex = 37
        '
        'txtConsumption_tool_combination_comp_note4
        '
        Me.txtConsumption_tool_combination_comp_note4.Location = New System.Drawing.Point(145, 173)
        Me.txtConsumption_tool_combination_comp_note4.MaxLength = 30
        Me.txtConsumption_tool_combination_comp_note4.Name = "txtConsumption_tool_combination_comp_note4"
        Me.txtConsumption_tool_combination_comp_note4.Size = New System.Drawing.Size(130, 21)
        Me.txtConsumption_tool_combination_comp_note4.TabIndex = 36
        '
        'txtConsumption_tool_combination_comp_note3
        '
        Me.txtConsumption_tool_combination_comp_note3.Location = New System.Drawing.Point(145, 147)
        Me.txtConsumption_tool_combination_comp_note3.MaxLength = 30
        Me.txtConsumption_tool_combination_comp_note3.Name = "txtConsumption_tool_combination_comp_note3"
        Me.txtConsumption_tool_combination_comp_note3.Size = New System.Drawing.Size(130, 21)
        Me.txtConsumption_tool_combination_comp_note3.TabIndex = 35
        '
        'txtConsumption_tool_combination_comp_note2
        '
        Me.txtConsumption_tool_combination_comp_note2.Location = New System.Drawing.Point(145, 121)
        Me.txtConsumption_tool_combination_comp_note2.MaxLength = 30
        Me.txtConsumption_tool_combination_comp_note2.Name = "txtConsumption_tool_combination_comp_note2"
        Me.txtConsumption_tool_combination_comp_note2.Size = New System.Drawing.Size(130, 21)
        Me.txtConsumption_tool_combination_comp_note2.TabIndex = 34
        '
        'txtConsumption_tool_combination_comp_note1
        '
        Me.txtConsumption_tool_combination_comp_note1.Location = New System.Drawing.Point(145, 95)
        Me.txtConsumption_tool_combination_comp_note1.MaxLength = 30
        Me.txtConsumption_tool_combination_comp_note1.Name = "txtConsumption_tool_combination_comp_note1"
        Me.txtConsumption_tool_combination_comp_note1.Size = New System.Drawing.Size(130, 21)
        Me.txtConsumption_tool_combination_comp_note1.TabIndex = 33
        '
        'lblConsumption_tool_combination_comp_note
        '
        Me.lblConsumption_tool_combination_comp_note.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblConsumption_tool_combination_comp_note.Location = New System.Drawing.Point(142, 73)
        Me.lblConsumption_tool_combination_comp_note.Name = "lblConsumption_tool_combination_comp_note"
        Me.lblConsumption_tool_combination_comp_note.Size = New System.Drawing.Size(125, 19)
        Me.lblConsumption_tool_combination_comp_note.TabIndex = 207
        Me.lblConsumption_tool_combination_comp_note.Text = "Comp note"
        '
        'lblConsumption_tool_combination_choice5
        '
        Me.lblConsumption_tool_combination_choice5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblConsumption_tool_combination_choice5.Location = New System.Drawing.Point(5, 200)
        Me.lblConsumption_tool_combination_choice5.Name = "lblConsumption_tool_combination_choice5"
        Me.lblConsumption_tool_combination_choice5.Size = New System.Drawing.Size(19, 19)
        Me.lblConsumption_tool_combination_choice5.TabIndex = 206
        Me.lblConsumption_tool_combination_choice5.Text = "5"
        '
        'btnConsumption_tool_combination_update
        '
        Me.btnConsumption_tool_combination_update.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnConsumption_tool_combination_update.Location = New System.Drawing.Point(528, 385)
        Me.btnConsumption_tool_combination_update.Name = "btnConsumption_tool_combination_update"
        Me.btnConsumption_tool_combination_update.Size = New System.Drawing.Size(90, 25)
        Me.btnConsumption_tool_combination_update.TabIndex = 70
        Me.btnConsumption_tool_combination_update.Text = "Update"
        Me.btnConsumption_tool_combination_update.UseVisualStyleBackColor = True
        '
        'lblConsumption_tool_combination_choice4
        '
        Me.lblConsumption_tool_combination_choice4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblConsumption_tool_combination_choice4.Location = New System.Drawing.Point(5, 174)
        Me.lblConsumption_tool_combination_choice4.Name = "lblConsumption_tool_combination_choice4"
        Me.lblConsumption_tool_combination_choice4.Size = New System.Drawing.Size(19, 19)
        Me.lblConsumption_tool_combination_choice4.TabIndex = 205
        Me.lblConsumption_tool_combination_choice4.Text = "4"
        '
        'btnConsumption_tool_combination_edit
        '
        Me.btnConsumption_tool_combination_edit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnConsumption_tool_combination_edit.Location = New System.Drawing.Point(624, 385)
        Me.btnConsumption_tool_combination_edit.Name = "btnConsumption_tool_combination_edit"
        Me.btnConsumption_tool_combination_edit.Size = New System.Drawing.Size(90, 25)
        Me.btnConsumption_tool_combination_edit.TabIndex = 71
        Me.btnConsumption_tool_combination_edit.Text = "Edit"
        Me.btnConsumption_tool_combination_edit.UseVisualStyleBackColor = True
        '
        'lblConsumption_tool_combination_choice3
        '
        Me.lblConsumption_tool_combination_choice3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblConsumption_tool_combination_choice3.Location = New System.Drawing.Point(5, 147)
        Me.lblConsumption_tool_combination_choice3.Name = "lblConsumption_tool_combination_choice3"
        Me.lblConsumption_tool_combination_choice3.Size = New System.Drawing.Size(19, 19)
        Me.lblConsumption_tool_combination_choice3.TabIndex = 204
        Me.lblConsumption_tool_combination_choice3.Text = "3"
        '
        'btnConsumption_tool_combination_delete
        '
        Me.btnConsumption_tool_combination_delete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnConsumption_tool_combination_delete.Location = New System.Drawing.Point(720, 385)
        Me.btnConsumption_tool_combination_delete.Name = "btnConsumption_tool_combination_delete"
        Me.btnConsumption_tool_combination_delete.Size = New System.Drawing.Size(90, 25)
        Me.btnConsumption_tool_combination_delete.TabIndex = 72
        Me.btnConsumption_tool_combination_delete.Text = "Delete"
        Me.btnConsumption_tool_combination_delete.UseVisualStyleBackColor = True
        '
        'lblConsumption_tool_combination_choice2
        '
        Me.lblConsumption_tool_combination_choice2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblConsumption_tool_combination_choice2.Location = New System.Drawing.Point(5, 122)
        Me.lblConsumption_tool_combination_choice2.Name = "lblConsumption_tool_combination_choice2"
        Me.lblConsumption_tool_combination_choice2.Size = New System.Drawing.Size(19, 19)
        Me.lblConsumption_tool_combination_choice2.TabIndex = 203
        Me.lblConsumption_tool_combination_choice2.Text = "2"
        '
        'btnConsumption_tool_combination_save
        '
        Me.btnConsumption_tool_combination_save.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnConsumption_tool_combination_save.Location = New System.Drawing.Point(816, 385)
        Me.btnConsumption_tool_combination_save.Name = "btnConsumption_tool_combination_save"
        Me.btnConsumption_tool_combination_save.Size = New System.Drawing.Size(90, 25)
        Me.btnConsumption_tool_combination_save.TabIndex = 73
        Me.btnConsumption_tool_combination_save.Text = "Save new"
        Me.btnConsumption_tool_combination_save.UseVisualStyleBackColor = True
        '
        'lblConsumption_tool_combination_choice1
        '
        Me.lblConsumption_tool_combination_choice1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblConsumption_tool_combination_choice1.Location = New System.Drawing.Point(5, 96)
        Me.lblConsumption_tool_combination_choice1.Name = "lblConsumption_tool_combination_choice1"
        Me.lblConsumption_tool_combination_choice1.Size = New System.Drawing.Size(19, 19)
        Me.lblConsumption_tool_combination_choice1.TabIndex = 202
        Me.lblConsumption_tool_combination_choice1.Text = "1"
        '
        'btnConsumption_tool_combination_cancel
        '
        Me.btnConsumption_tool_combination_cancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnConsumption_tool_combination_cancel.Location = New System.Drawing.Point(912, 385)
        Me.btnConsumption_tool_combination_cancel.Name = "btnConsumption_tool_combination_cancel"
        Me.btnConsumption_tool_combination_cancel.Size = New System.Drawing.Size(90, 25)
        Me.btnConsumption_tool_combination_cancel.TabIndex = 74
        Me.btnConsumption_tool_combination_cancel.Text = "Cancel"
        Me.btnConsumption_tool_combination_cancel.UseVisualStyleBackColor = True
        '
        'txtConsumption_tool_combination_l2_5
        '
        Me.txtConsumption_tool_combination_l2_5.Location = New System.Drawing.Point(365, 199)
        Me.txtConsumption_tool_combination_l2_5.MaxLength = 30
        Me.txtConsumption_tool_combination_l2_5.Name = "txtConsumption_tool_combination_l2_5"
        Me.txtConsumption_tool_combination_l2_5.Size = New System.Drawing.Size(80, 21)
        Me.txtConsumption_tool_combination_l2_5.TabIndex = 47
        '
        'txtConsumption_tool_combination_l2_4
        '
        Me.txtConsumption_tool_combination_l2_4.Location = New System.Drawing.Point(365, 173)
        Me.txtConsumption_tool_combination_l2_4.MaxLength = 30
        Me.txtConsumption_tool_combination_l2_4.Name = "txtConsumption_tool_combination_l2_4"
        Me.txtConsumption_tool_combination_l2_4.Size = New System.Drawing.Size(80, 21)
        Me.txtConsumption_tool_combination_l2_4.TabIndex = 46
        '
        'txtConsumption_tool_combination_l2_3
        '
        Me.txtConsumption_tool_combination_l2_3.Location = New System.Drawing.Point(365, 146)
        Me.txtConsumption_tool_combination_l2_3.MaxLength = 30
        Me.txtConsumption_tool_combination_l2_3.Name = "txtConsumption_tool_combination_l2_3"
        Me.txtConsumption_tool_combination_l2_3.Size = New System.Drawing.Size(80, 21)
        Me.txtConsumption_tool_combination_l2_3.TabIndex = 45
        '
        'txtConsumption_tool_combination_l2_2
        '
        Me.txtConsumption_tool_combination_l2_2.Location = New System.Drawing.Point(365, 121)
        Me.txtConsumption_tool_combination_l2_2.MaxLength = 30
        Me.txtConsumption_tool_combination_l2_2.Name = "txtConsumption_tool_combination_l2_2"
        Me.txtConsumption_tool_combination_l2_2.Size = New System.Drawing.Size(80, 21)
        Me.txtConsumption_tool_combination_l2_2.TabIndex = 44
        '
        'txtConsumption_tool_combination_l2_1
        '
        Me.txtConsumption_tool_combination_l2_1.Location = New System.Drawing.Point(365, 95)
        Me.txtConsumption_tool_combination_l2_1.MaxLength = 30
        Me.txtConsumption_tool_combination_l2_1.Name = "txtConsumption_tool_combination_l2_1"
        Me.txtConsumption_tool_combination_l2_1.Size = New System.Drawing.Size(80, 21)
        Me.txtConsumption_tool_combination_l2_1.TabIndex = 43
        '
        'txtConsumption_tool_combination_l1_5
        '
        Me.txtConsumption_tool_combination_l1_5.Location = New System.Drawing.Point(280, 199)
        Me.txtConsumption_tool_combination_l1_5.MaxLength = 30
        Me.txtConsumption_tool_combination_l1_5.Name = "txtConsumption_tool_combination_l1_5"
        Me.txtConsumption_tool_combination_l1_5.Size = New System.Drawing.Size(80, 21)
        Me.txtConsumption_tool_combination_l1_5.TabIndex = 42
        '
        'txtConsumption_tool_combination_l1_4
        '
        Me.txtConsumption_tool_combination_l1_4.Location = New System.Drawing.Point(280, 173)
        Me.txtConsumption_tool_combination_l1_4.MaxLength = 30
        Me.txtConsumption_tool_combination_l1_4.Name = "txtConsumption_tool_combination_l1_4"
        Me.txtConsumption_tool_combination_l1_4.Size = New System.Drawing.Size(80, 21)
        Me.txtConsumption_tool_combination_l1_4.TabIndex = 41
        '
        'txtConsumption_tool_combination_l1_3
        '
        Me.txtConsumption_tool_combination_l1_3.Location = New System.Drawing.Point(280, 146)
        Me.txtConsumption_tool_combination_l1_3.MaxLength = 30
        Me.txtConsumption_tool_combination_l1_3.Name = "txtConsumption_tool_combination_l1_3"
        Me.txtConsumption_tool_combination_l1_3.Size = New System.Drawing.Size(80, 21)
        Me.txtConsumption_tool_combination_l1_3.TabIndex = 40
        '
        'txtConsumption_tool_combination_L1_2
        '
        Me.txtConsumption_tool_combination_L1_2.Location = New System.Drawing.Point(280, 121)
        Me.txtConsumption_tool_combination_L1_2.MaxLength = 30
        Me.txtConsumption_tool_combination_L1_2.Name = "txtConsumption_tool_combination_L1_2"
        Me.txtConsumption_tool_combination_L1_2.Size = New System.Drawing.Size(80, 21)
        Me.txtConsumption_tool_combination_L1_2.TabIndex = 39
        '
        'txtConsumption_tool_combination_l1_1
        '
        Me.txtConsumption_tool_combination_l1_1.Location = New System.Drawing.Point(280, 95)
        Me.txtConsumption_tool_combination_l1_1.MaxLength = 30
        Me.txtConsumption_tool_combination_l1_1.Name = "txtConsumption_tool_combination_l1_1"
        Me.txtConsumption_tool_combination_l1_1.Size = New System.Drawing.Size(80, 21)
        Me.txtConsumption_tool_combination_l1_1.TabIndex = 38
        '
        'txtConsumption_tool_combination_comp_no5
        '
        Me.txtConsumption_tool_combination_comp_no5.Location = New System.Drawing.Point(30, 199)
        Me.txtConsumption_tool_combination_comp_no5.MaxLength = 30
        Me.txtConsumption_tool_combination_comp_no5.Name = "txtConsumption_tool_combination_comp_no5"
        Me.txtConsumption_tool_combination_comp_no5.Size = New System.Drawing.Size(110, 21)
        Me.txtConsumption_tool_combination_comp_no5.TabIndex = 31
        '
        'txtConsumption_tool_combination_comp_no4
        '
        Me.txtConsumption_tool_combination_comp_no4.Location = New System.Drawing.Point(30, 173)
        Me.txtConsumption_tool_combination_comp_no4.MaxLength = 30
        Me.txtConsumption_tool_combination_comp_no4.Name = "txtConsumption_tool_combination_comp_no4"
        Me.txtConsumption_tool_combination_comp_no4.Size = New System.Drawing.Size(110, 21)
        Me.txtConsumption_tool_combination_comp_no4.TabIndex = 30
        '
        'txtConsumption_tool_combination_comp_no3
        '
        Me.txtConsumption_tool_combination_comp_no3.Location = New System.Drawing.Point(30, 147)
        Me.txtConsumption_tool_combination_comp_no3.MaxLength = 30
        Me.txtConsumption_tool_combination_comp_no3.Name = "txtConsumption_tool_combination_comp_no3"
        Me.txtConsumption_tool_combination_comp_no3.Size = New System.Drawing.Size(110, 21)
        Me.txtConsumption_tool_combination_comp_no3.TabIndex = 29
        '
        'txtConsumption_tool_combination_comp_no2
        '
        Me.txtConsumption_tool_combination_comp_no2.Location = New System.Drawing.Point(30, 121)
        Me.txtConsumption_tool_combination_comp_no2.MaxLength = 30
        Me.txtConsumption_tool_combination_comp_no2.Name = "txtConsumption_tool_combination_comp_no2"
        Me.txtConsumption_tool_combination_comp_no2.Size = New System.Drawing.Size(110, 21)
        Me.txtConsumption_tool_combination_comp_no2.TabIndex = 28
        '
        'lblConsumption_tool_combination_l2
        '
        Me.lblConsumption_tool_combination_l2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblConsumption_tool_combination_l2.Location = New System.Drawing.Point(362, 73)
        Me.lblConsumption_tool_combination_l2.Name = "lblConsumption_tool_combination_l2"
        Me.lblConsumption_tool_combination_l2.Size = New System.Drawing.Size(72, 19)
        Me.lblConsumption_tool_combination_l2.TabIndex = 187
        Me.lblConsumption_tool_combination_l2.Text = "L2"
        '
        'lblConsumption_tool_combination_l1
        '
        Me.lblConsumption_tool_combination_l1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblConsumption_tool_combination_l1.Location = New System.Drawing.Point(277, 73)
        Me.lblConsumption_tool_combination_l1.Name = "lblConsumption_tool_combination_l1"
        Me.lblConsumption_tool_combination_l1.Size = New System.Drawing.Size(72, 19)
        Me.lblConsumption_tool_combination_l1.TabIndex = 186
        Me.lblConsumption_tool_combination_l1.Text = "L1"
        '
        'txtConsumption_tool_combination_comp_no1
        '
        Me.txtConsumption_tool_combination_comp_no1.Location = New System.Drawing.Point(30, 95)
        Me.txtConsumption_tool_combination_comp_no1.MaxLength = 30
        Me.txtConsumption_tool_combination_comp_no1.Name = "txtConsumption_tool_combination_comp_no1"
        Me.txtConsumption_tool_combination_comp_no1.Size = New System.Drawing.Size(110, 21)
        Me.txtConsumption_tool_combination_comp_no1.TabIndex = 27
        '
        'lblConsumption_tool_combination_comp_no
        '
        Me.lblConsumption_tool_combination_comp_no.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblConsumption_tool_combination_comp_no.Location = New System.Drawing.Point(27, 73)
        Me.lblConsumption_tool_combination_comp_no.Name = "lblConsumption_tool_combination_comp_no"
        Me.lblConsumption_tool_combination_comp_no.Size = New System.Drawing.Size(98, 19)
        Me.lblConsumption_tool_combination_comp_no.TabIndex = 184
        Me.lblConsumption_tool_combination_comp_no.Text = "Comp no"
        '
        'cmbConsumption_tool_combination_position
        '
        Me.cmbConsumption_tool_combination_position.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbConsumption_tool_combination_position.FormattingEnabled = True
        Me.cmbConsumption_tool_combination_position.Location = New System.Drawing.Point(96, 22)
        Me.cmbConsumption_tool_combination_position.Name = "cmbConsumption_tool_combination_position"
        Me.cmbConsumption_tool_combination_position.Size = New System.Drawing.Size(183, 21)
        Me.cmbConsumption_tool_combination_position.TabIndex = 23
        '
        'txtConsumption_tool_combination_intervall
        '
        Me.txtConsumption_tool_combination_intervall.Location = New System.Drawing.Point(816, 22)
        Me.txtConsumption_tool_combination_intervall.MaxLength = 10
        Me.txtConsumption_tool_combination_intervall.Name = "txtConsumption_tool_combination_intervall"
        Me.txtConsumption_tool_combination_intervall.Size = New System.Drawing.Size(183, 21)
        Me.txtConsumption_tool_combination_intervall.TabIndex = 68
        '
        'lblConsumption_tool_combination_intervall
        '
        Me.lblConsumption_tool_combination_intervall.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblConsumption_tool_combination_intervall.Location = New System.Drawing.Point(637, 23)
        Me.lblConsumption_tool_combination_intervall.Name = "lblConsumption_tool_combination_intervall"
        Me.lblConsumption_tool_combination_intervall.Size = New System.Drawing.Size(210, 23)
        Me.lblConsumption_tool_combination_intervall.TabIndex = 175
        Me.lblConsumption_tool_combination_intervall.Text = "Interval"
        '
        'txtConsumption_tool_combination_base_holder
        '
        Me.txtConsumption_tool_combination_base_holder.Location = New System.Drawing.Point(448, 22)
        Me.txtConsumption_tool_combination_base_holder.MaxLength = 50
        Me.txtConsumption_tool_combination_base_holder.Name = "txtConsumption_tool_combination_base_holder"
        Me.txtConsumption_tool_combination_base_holder.Size = New System.Drawing.Size(183, 21)
        Me.txtConsumption_tool_combination_base_holder.TabIndex = 25
        '
        'lblConsumption_tool_combination_base_holder
        '
        Me.lblConsumption_tool_combination_base_holder.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblConsumption_tool_combination_base_holder.Location = New System.Drawing.Point(285, 23)
        Me.lblConsumption_tool_combination_base_holder.Name = "lblConsumption_tool_combination_base_holder"
        Me.lblConsumption_tool_combination_base_holder.Size = New System.Drawing.Size(100, 23)
        Me.lblConsumption_tool_combination_base_holder.TabIndex = 171
        Me.lblConsumption_tool_combination_base_holder.Text = "Base holder"
        '
        'txtConsumption_tool_combination_steel_holder
        '
        Me.txtConsumption_tool_combination_steel_holder.Location = New System.Drawing.Point(448, 49)
        Me.txtConsumption_tool_combination_steel_holder.MaxLength = 50
        Me.txtConsumption_tool_combination_steel_holder.Name = "txtConsumption_tool_combination_steel_holder"
        Me.txtConsumption_tool_combination_steel_holder.Size = New System.Drawing.Size(183, 21)
        Me.txtConsumption_tool_combination_steel_holder.TabIndex = 26
        '
        'lblConsumption_tool_combination_steel_holder
        '
        Me.lblConsumption_tool_combination_steel_holder.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblConsumption_tool_combination_steel_holder.Location = New System.Drawing.Point(285, 50)
        Me.lblConsumption_tool_combination_steel_holder.Name = "lblConsumption_tool_combination_steel_holder"
        Me.lblConsumption_tool_combination_steel_holder.Size = New System.Drawing.Size(210, 23)
        Me.lblConsumption_tool_combination_steel_holder.TabIndex = 169
        Me.lblConsumption_tool_combination_steel_holder.Text = "Steelholder"
        '
        'txtConsumption_tool_combination_tool_1
        '
        Me.txtConsumption_tool_combination_tool_1.Location = New System.Drawing.Point(96, 49)
        Me.txtConsumption_tool_combination_tool_1.MaxLength = 50
        Me.txtConsumption_tool_combination_tool_1.Name = "txtConsumption_tool_combination_tool_1"
        Me.txtConsumption_tool_combination_tool_1.Size = New System.Drawing.Size(183, 21)
        Me.txtConsumption_tool_combination_tool_1.TabIndex = 24
        '
        'lblConsumption_tool_combination_tool_1
        '
        Me.lblConsumption_tool_combination_tool_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblConsumption_tool_combination_tool_1.Location = New System.Drawing.Point(6, 50)
        Me.lblConsumption_tool_combination_tool_1.Name = "lblConsumption_tool_combination_tool_1"
        Me.lblConsumption_tool_combination_tool_1.Size = New System.Drawing.Size(105, 23)
        Me.lblConsumption_tool_combination_tool_1.TabIndex = 167
        Me.lblConsumption_tool_combination_tool_1.Text = "Tool 1"
        '
        'txtConsumption_tool_combination_note
        '
        Me.txtConsumption_tool_combination_note.Location = New System.Drawing.Point(816, 48)
        Me.txtConsumption_tool_combination_note.MaxLength = 200
        Me.txtConsumption_tool_combination_note.Multiline = True
        Me.txtConsumption_tool_combination_note.Name = "txtConsumption_tool_combination_note"
        Me.txtConsumption_tool_combination_note.Size = New System.Drawing.Size(183, 62)
        Me.txtConsumption_tool_combination_note.TabIndex = 69
        '
        'lblConsumption_tool_combination_note
        '
        Me.lblConsumption_tool_combination_note.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblConsumption_tool_combination_note.Location = New System.Drawing.Point(637, 50)
        Me.lblConsumption_tool_combination_note.Name = "lblConsumption_tool_combination_note"
        Me.lblConsumption_tool_combination_note.Size = New System.Drawing.Size(156, 23)
        Me.lblConsumption_tool_combination_note.TabIndex = 161
        Me.lblConsumption_tool_combination_note.Text = "Notes"
        '
        'dgvConsumption_tool_combination
        '
        Me.dgvConsumption_tool_combination.AllowUserToAddRows = False
        Me.dgvConsumption_tool_combination.AllowUserToDeleteRows = False
        Me.dgvConsumption_tool_combination.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgvConsumption_tool_combination.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvConsumption_tool_combination.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.dgvConsumption_tool_combination.Location = New System.Drawing.Point(5, 229)
        Me.dgvConsumption_tool_combination.MultiSelect = False
        Me.dgvConsumption_tool_combination.Name = "dgvConsumption_tool_combination"
        Me.dgvConsumption_tool_combination.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvConsumption_tool_combination.Size = New System.Drawing.Size(994, 150)
        Me.dgvConsumption_tool_combination.TabIndex = 23
        Me.dgvConsumption_tool_combination.TabStop = False
        '
        'lblConsumption_tool_combination_position
        '
        Me.lblConsumption_tool_combination_position.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblConsumption_tool_combination_position.Location = New System.Drawing.Point(6, 23)
        Me.lblConsumption_tool_combination_position.Name = "lblConsumption_tool_combination_position"
        Me.lblConsumption_tool_combination_position.Size = New System.Drawing.Size(93, 23)
        Me.lblConsumption_tool_combination_position.TabIndex = 116
        Me.lblConsumption_tool_combination_position.Text = "Position *"
        '
        'gpbConsumption_tool_combination_head
        '
        Me.gpbConsumption_tool_combination_head.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbConsumption_tool_combination_head.BackColor = System.Drawing.Color.Transparent
        Me.gpbConsumption_tool_combination_head.Controls.Add(Me.picConsumption_tool_combination)
        Me.gpbConsumption_tool_combination_head.Controls.Add(Me.lblConsumption_tool_combination_head)
        Me.gpbConsumption_tool_combination_head.Location = New System.Drawing.Point(1, 1)
        Me.gpbConsumption_tool_combination_head.Name = "gpbConsumption_tool_combination_head"
        Me.gpbConsumption_tool_combination_head.Size = New System.Drawing.Size(1002, 35)
        Me.gpbConsumption_tool_combination_head.TabIndex = 158
        Me.gpbConsumption_tool_combination_head.TabStop = False
        '
        'picConsumption_tool_combination
        '
        Me.picConsumption_tool_combination.Image = CType(resources.GetObject("picConsumption_tool_combination.Image"), System.Drawing.Image)
        Me.picConsumption_tool_combination.Location = New System.Drawing.Point(5, 9)
        Me.picConsumption_tool_combination.Name = "picConsumption_tool_combination"
        Me.picConsumption_tool_combination.Size = New System.Drawing.Size(24, 25)
        Me.picConsumption_tool_combination.TabIndex = 150
        Me.picConsumption_tool_combination.TabStop = False
        '
        'lblConsumption_tool_combination_head
        '
        Me.lblConsumption_tool_combination_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblConsumption_tool_combination_head.Location = New System.Drawing.Point(34, 10)
        Me.lblConsumption_tool_combination_head.Name = "lblConsumption_tool_combination_head"
        Me.lblConsumption_tool_combination_head.Size = New System.Drawing.Size(460, 20)
        Me.lblConsumption_tool_combination_head.TabIndex = 0
        Me.lblConsumption_tool_combination_head.Text = "Define consumptiontool combinations"
        '
        'tabpMachine_position
        '
        Me.tabpMachine_position.Controls.Add(Me.TableLayoutPanel6)
        Me.tabpMachine_position.Controls.Add(Me.gpbMachine_position_head)
        Me.tabpMachine_position.Controls.Add(Me.btnMachine_position_cancel)
        Me.tabpMachine_position.Location = New System.Drawing.Point(4, 22)
        Me.tabpMachine_position.Name = "tabpMachine_position"
        Me.tabpMachine_position.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpMachine_position.Size = New System.Drawing.Size(999, 637)
        Me.tabpMachine_position.TabIndex = 40
        Me.tabpMachine_position.Text = "Machine position"
        Me.tabpMachine_position.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel6
        '
        Me.TableLayoutPanel6.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel6.ColumnCount = 2
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel6.Controls.Add(Me.gpbMachine_position_machine, 0, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.gpbMachine_position, 1, 0)
        Me.TableLayoutPanel6.Location = New System.Drawing.Point(6, 42)
        Me.TableLayoutPanel6.Name = "TableLayoutPanel6"
        Me.TableLayoutPanel6.RowCount = 1
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel6.Size = New System.Drawing.Size(998, 563)
        Me.TableLayoutPanel6.TabIndex = 169
        '
        'gpbMachine_position_machine
        '
        Me.gpbMachine_position_machine.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbMachine_position_machine.Controls.Add(Me.btnMachine_position_show_machine)
        Me.gpbMachine_position_machine.Controls.Add(Me.cmbMachine_position_machine)
        Me.gpbMachine_position_machine.Controls.Add(Me.lblMachine_position_machine)
        Me.gpbMachine_position_machine.Location = New System.Drawing.Point(3, 3)
        Me.gpbMachine_position_machine.Name = "gpbMachine_position_machine"
        Me.gpbMachine_position_machine.Size = New System.Drawing.Size(493, 557)
        Me.gpbMachine_position_machine.TabIndex = 168
        Me.gpbMachine_position_machine.TabStop = False
        Me.gpbMachine_position_machine.Text = "Chose machine"
        '
        'btnMachine_position_show_machine
        '
        Me.btnMachine_position_show_machine.Location = New System.Drawing.Point(396, 64)
        Me.btnMachine_position_show_machine.Name = "btnMachine_position_show_machine"
        Me.btnMachine_position_show_machine.Size = New System.Drawing.Size(90, 25)
        Me.btnMachine_position_show_machine.TabIndex = 2
        Me.btnMachine_position_show_machine.Text = "Show"
        Me.btnMachine_position_show_machine.UseVisualStyleBackColor = True
        '
        'cmbMachine_position_machine
        '
        Me.cmbMachine_position_machine.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbMachine_position_machine.FormattingEnabled = True
        Me.cmbMachine_position_machine.Location = New System.Drawing.Point(257, 20)
        Me.cmbMachine_position_machine.Name = "cmbMachine_position_machine"
        Me.cmbMachine_position_machine.Size = New System.Drawing.Size(230, 21)
        Me.cmbMachine_position_machine.TabIndex = 1
        '
        'lblMachine_position_machine
        '
        Me.lblMachine_position_machine.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMachine_position_machine.Location = New System.Drawing.Point(6, 21)
        Me.lblMachine_position_machine.Name = "lblMachine_position_machine"
        Me.lblMachine_position_machine.Size = New System.Drawing.Size(210, 23)
        Me.lblMachine_position_machine.TabIndex = 138
        Me.lblMachine_position_machine.Text = "Machine"
        '
        'gpbMachine_position
        '
        Me.gpbMachine_position.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbMachine_position.Controls.Add(Me.lblMachine_position_chose_machine)
        Me.gpbMachine_position.Controls.Add(Me.dgvMachine_position)
        Me.gpbMachine_position.Controls.Add(Me.btnMachine_position_update)
        Me.gpbMachine_position.Controls.Add(Me.txtMachine_position_tool_position)
        Me.gpbMachine_position.Controls.Add(Me.btnMachine_position_edit)
        Me.gpbMachine_position.Controls.Add(Me.lblMachine_position_desciption)
        Me.gpbMachine_position.Controls.Add(Me.btnMachine_position_delete)
        Me.gpbMachine_position.Controls.Add(Me.txtMachine_position_desciption)
        Me.gpbMachine_position.Controls.Add(Me.btnMachine_position_save)
        Me.gpbMachine_position.Controls.Add(Me.lblMachine_position_tool_position)
        Me.gpbMachine_position.Location = New System.Drawing.Point(502, 3)
        Me.gpbMachine_position.Name = "gpbMachine_position"
        Me.gpbMachine_position.Size = New System.Drawing.Size(493, 557)
        Me.gpbMachine_position.TabIndex = 158
        Me.gpbMachine_position.TabStop = False
        '
        'lblMachine_position_chose_machine
        '
        Me.lblMachine_position_chose_machine.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMachine_position_chose_machine.Location = New System.Drawing.Point(6, 21)
        Me.lblMachine_position_chose_machine.Name = "lblMachine_position_chose_machine"
        Me.lblMachine_position_chose_machine.Size = New System.Drawing.Size(210, 23)
        Me.lblMachine_position_chose_machine.TabIndex = 167
        Me.lblMachine_position_chose_machine.Text = "Machine"
        '
        'dgvMachine_position
        '
        Me.dgvMachine_position.AllowUserToAddRows = False
        Me.dgvMachine_position.AllowUserToDeleteRows = False
        Me.dgvMachine_position.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgvMachine_position.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvMachine_position.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.dgvMachine_position.Location = New System.Drawing.Point(9, 135)
        Me.dgvMachine_position.MultiSelect = False
        Me.dgvMachine_position.Name = "dgvMachine_position"
        Me.dgvMachine_position.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvMachine_position.Size = New System.Drawing.Size(482, 384)
        Me.dgvMachine_position.TabIndex = 23
        Me.dgvMachine_position.TabStop = False
        '
        'btnMachine_position_update
        '
        Me.btnMachine_position_update.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnMachine_position_update.Location = New System.Drawing.Point(110, 525)
        Me.btnMachine_position_update.Name = "btnMachine_position_update"
        Me.btnMachine_position_update.Size = New System.Drawing.Size(90, 25)
        Me.btnMachine_position_update.TabIndex = 5
        Me.btnMachine_position_update.Text = "Update"
        Me.btnMachine_position_update.UseVisualStyleBackColor = True
        '
        'txtMachine_position_tool_position
        '
        Me.txtMachine_position_tool_position.Location = New System.Drawing.Point(250, 63)
        Me.txtMachine_position_tool_position.MaxLength = 10
        Me.txtMachine_position_tool_position.Name = "txtMachine_position_tool_position"
        Me.txtMachine_position_tool_position.Size = New System.Drawing.Size(230, 21)
        Me.txtMachine_position_tool_position.TabIndex = 3
        '
        'btnMachine_position_edit
        '
        Me.btnMachine_position_edit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnMachine_position_edit.Location = New System.Drawing.Point(206, 525)
        Me.btnMachine_position_edit.Name = "btnMachine_position_edit"
        Me.btnMachine_position_edit.Size = New System.Drawing.Size(90, 25)
        Me.btnMachine_position_edit.TabIndex = 6
        Me.btnMachine_position_edit.Text = "Edit"
        Me.btnMachine_position_edit.UseVisualStyleBackColor = True
        '
        'lblMachine_position_desciption
        '
        Me.lblMachine_position_desciption.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMachine_position_desciption.Location = New System.Drawing.Point(6, 90)
        Me.lblMachine_position_desciption.Name = "lblMachine_position_desciption"
        Me.lblMachine_position_desciption.Size = New System.Drawing.Size(210, 23)
        Me.lblMachine_position_desciption.TabIndex = 116
        Me.lblMachine_position_desciption.Text = "Description *"
        '
        'btnMachine_position_delete
        '
        Me.btnMachine_position_delete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnMachine_position_delete.Location = New System.Drawing.Point(302, 525)
        Me.btnMachine_position_delete.Name = "btnMachine_position_delete"
        Me.btnMachine_position_delete.Size = New System.Drawing.Size(90, 25)
        Me.btnMachine_position_delete.TabIndex = 7
        Me.btnMachine_position_delete.Text = "Delete"
        Me.btnMachine_position_delete.UseVisualStyleBackColor = True
        '
        'txtMachine_position_desciption
        '
        Me.txtMachine_position_desciption.Location = New System.Drawing.Point(250, 89)
        Me.txtMachine_position_desciption.MaxLength = 50
        Me.txtMachine_position_desciption.Name = "txtMachine_position_desciption"
        Me.txtMachine_position_desciption.Size = New System.Drawing.Size(230, 21)
        Me.txtMachine_position_desciption.TabIndex = 4
        '
        'btnMachine_position_save
        '
        Me.btnMachine_position_save.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnMachine_position_save.Location = New System.Drawing.Point(398, 525)
        Me.btnMachine_position_save.Name = "btnMachine_position_save"
        Me.btnMachine_position_save.Size = New System.Drawing.Size(90, 25)
        Me.btnMachine_position_save.TabIndex = 8
        Me.btnMachine_position_save.Text = "Save new"
        Me.btnMachine_position_save.UseVisualStyleBackColor = True
        '
        'lblMachine_position_tool_position
        '
        Me.lblMachine_position_tool_position.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMachine_position_tool_position.Location = New System.Drawing.Point(6, 64)
        Me.lblMachine_position_tool_position.Name = "lblMachine_position_tool_position"
        Me.lblMachine_position_tool_position.Size = New System.Drawing.Size(235, 19)
        Me.lblMachine_position_tool_position.TabIndex = 86
        Me.lblMachine_position_tool_position.Text = "Tool position *"
        '
        'gpbMachine_position_head
        '
        Me.gpbMachine_position_head.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbMachine_position_head.BackColor = System.Drawing.Color.Transparent
        Me.gpbMachine_position_head.Controls.Add(Me.picMachine_position)
        Me.gpbMachine_position_head.Controls.Add(Me.lblMachine_position_head)
        Me.gpbMachine_position_head.Location = New System.Drawing.Point(1, 1)
        Me.gpbMachine_position_head.Name = "gpbMachine_position_head"
        Me.gpbMachine_position_head.Size = New System.Drawing.Size(1002, 35)
        Me.gpbMachine_position_head.TabIndex = 157
        Me.gpbMachine_position_head.TabStop = False
        '
        'picMachine_position
        '
        Me.picMachine_position.Image = CType(resources.GetObject("picMachine_position.Image"), System.Drawing.Image)
        Me.picMachine_position.Location = New System.Drawing.Point(5, 9)
        Me.picMachine_position.Name = "picMachine_position"
        Me.picMachine_position.Size = New System.Drawing.Size(24, 25)
        Me.picMachine_position.TabIndex = 150
        Me.picMachine_position.TabStop = False
        '
        'lblMachine_position_head
        '
        Me.lblMachine_position_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMachine_position_head.Location = New System.Drawing.Point(34, 10)
        Me.lblMachine_position_head.Name = "lblMachine_position_head"
        Me.lblMachine_position_head.Size = New System.Drawing.Size(460, 20)
        Me.lblMachine_position_head.TabIndex = 0
        Me.lblMachine_position_head.Text = "Define machine positions"
        '
        'btnMachine_position_cancel
        '
        Me.btnMachine_position_cancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnMachine_position_cancel.Location = New System.Drawing.Point(911, 611)
        Me.btnMachine_position_cancel.Name = "btnMachine_position_cancel"
        Me.btnMachine_position_cancel.Size = New System.Drawing.Size(90, 25)
        Me.btnMachine_position_cancel.TabIndex = 9
        Me.btnMachine_position_cancel.Text = "Cancel"
        Me.btnMachine_position_cancel.UseVisualStyleBackColor = True
        '
        'tabpDocumentviewer
        '
        Me.tabpDocumentviewer.Controls.Add(Me.btnDocumentviewer_update)
        Me.tabpDocumentviewer.Controls.Add(Me.btnDocumentviewer_cancel)
        Me.tabpDocumentviewer.Controls.Add(Me.gpbDocumentviewer)
        Me.tabpDocumentviewer.Controls.Add(Me.gpbDocumentviewer_head)
        Me.tabpDocumentviewer.Location = New System.Drawing.Point(4, 22)
        Me.tabpDocumentviewer.Name = "tabpDocumentviewer"
        Me.tabpDocumentviewer.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpDocumentviewer.Size = New System.Drawing.Size(999, 637)
        Me.tabpDocumentviewer.TabIndex = 42
        Me.tabpDocumentviewer.Text = "Documentviewer"
        Me.tabpDocumentviewer.UseVisualStyleBackColor = True
        '
        'btnDocumentviewer_update
        '
        Me.btnDocumentviewer_update.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDocumentviewer_update.Location = New System.Drawing.Point(817, 611)
        Me.btnDocumentviewer_update.Name = "btnDocumentviewer_update"
        Me.btnDocumentviewer_update.Size = New System.Drawing.Size(90, 25)
        Me.btnDocumentviewer_update.TabIndex = 154
        Me.btnDocumentviewer_update.Text = "Update"
        Me.btnDocumentviewer_update.UseVisualStyleBackColor = True
        '
        'btnDocumentviewer_cancel
        '
        Me.btnDocumentviewer_cancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDocumentviewer_cancel.Location = New System.Drawing.Point(913, 609)
        Me.btnDocumentviewer_cancel.Name = "btnDocumentviewer_cancel"
        Me.btnDocumentviewer_cancel.Size = New System.Drawing.Size(90, 25)
        Me.btnDocumentviewer_cancel.TabIndex = 158
        Me.btnDocumentviewer_cancel.Text = "Cancel"
        Me.btnDocumentviewer_cancel.UseVisualStyleBackColor = True
        '
        'gpbDocumentviewer
        '
        Me.gpbDocumentviewer.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbDocumentviewer.Controls.Add(Me.btnDocumentviewer_path)
        Me.gpbDocumentviewer.Controls.Add(Me.cmbDocumentviewer_type)
        Me.gpbDocumentviewer.Controls.Add(Me.lblDocumentviewer_folder)
        Me.gpbDocumentviewer.Controls.Add(Me.txtDocumentviewer_folder)
        Me.gpbDocumentviewer.Controls.Add(Me.lblDocumentviewer_type)
        Me.gpbDocumentviewer.Location = New System.Drawing.Point(2, 40)
        Me.gpbDocumentviewer.Name = "gpbDocumentviewer"
        Me.gpbDocumentviewer.Size = New System.Drawing.Size(1003, 563)
        Me.gpbDocumentviewer.TabIndex = 153
        Me.gpbDocumentviewer.TabStop = False
        '
        'btnDocumentviewer_path
        '
        Me.btnDocumentviewer_path.Location = New System.Drawing.Point(498, 38)
        Me.btnDocumentviewer_path.Name = "btnDocumentviewer_path"
        Me.btnDocumentviewer_path.Size = New System.Drawing.Size(90, 25)
        Me.btnDocumentviewer_path.TabIndex = 155
        Me.btnDocumentviewer_path.Text = "Path"
        Me.btnDocumentviewer_path.UseVisualStyleBackColor = True
        '
        'cmbDocumentviewer_type
        '
        Me.cmbDocumentviewer_type.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbDocumentviewer_type.FormattingEnabled = True
        Me.cmbDocumentviewer_type.Location = New System.Drawing.Point(250, 15)
        Me.cmbDocumentviewer_type.Name = "cmbDocumentviewer_type"
        Me.cmbDocumentviewer_type.Size = New System.Drawing.Size(230, 21)
        Me.cmbDocumentviewer_type.TabIndex = 3
        '
        'lblDocumentviewer_folder
        '
        Me.lblDocumentviewer_folder.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDocumentviewer_folder.Location = New System.Drawing.Point(6, 42)
        Me.lblDocumentviewer_folder.Name = "lblDocumentviewer_folder"
        Me.lblDocumentviewer_folder.Size = New System.Drawing.Size(210, 23)
        Me.lblDocumentviewer_folder.TabIndex = 116
        Me.lblDocumentviewer_folder.Text = "Folder *"
    End Sub

End Class
