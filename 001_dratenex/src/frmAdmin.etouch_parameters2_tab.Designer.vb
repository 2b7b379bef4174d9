Partial Class frmAdmin
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart7()
        lbleTouch_parameters_prepare_code_beyond.Size = New System.Drawing.Size(224, 19)
        lbleTouch_parameters_prepare_code_beyond.TabIndex = 245
        lbleTouch_parameters_prepare_code_beyond.Text = "Prepare code, beyond planned"
        '
        'txtMark_order_red_percent
        '
        txtMark_order_red_percent.Location = New System.Drawing.Point(541, 302)
        txtMark_order_red_percent.MaxLength = 10
        txtMark_order_red_percent.Name = "txtMark_order_red_percent"
        txtMark_order_red_percent.Size = New System.Drawing.Size(140, 21)
        txtMark_order_red_percent.TabIndex = 24
        '
        'lbleTouch_parameters_mark_order_red_percent
        '
        lbleTouch_parameters_mark_order_red_percent.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lbleTouch_parameters_mark_order_red_percent.Location = New System.Drawing.Point(382, 303)
        lbleTouch_parameters_mark_order_red_percent.Name = "lbleTouch_parameters_mark_order_red_percent"
        lbleTouch_parameters_mark_order_red_percent.Size = New System.Drawing.Size(183, 19)
        lbleTouch_parameters_mark_order_red_percent.TabIndex = 244
        lbleTouch_parameters_mark_order_red_percent.Text = "Mark order red %"
        '
        'txteTouch_parameters_overreporting_allowed_pct
        '
        txteTouch_parameters_overreporting_allowed_pct.Location = New System.Drawing.Point(541, 275)
        txteTouch_parameters_overreporting_allowed_pct.MaxLength = 10
        txteTouch_parameters_overreporting_allowed_pct.Name = "txteTouch_parameters_overreporting_allowed_pct"
        txteTouch_parameters_overreporting_allowed_pct.Size = New System.Drawing.Size(140, 21)
        txteTouch_parameters_overreporting_allowed_pct.TabIndex = 23
        '
        'lbleTouch_parameters_overreporting_allowed_pct
        '
        lbleTouch_parameters_overreporting_allowed_pct.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lbleTouch_parameters_overreporting_allowed_pct.Location = New System.Drawing.Point(382, 276)
        lbleTouch_parameters_overreporting_allowed_pct.Name = "lbleTouch_parameters_overreporting_allowed_pct"
        lbleTouch_parameters_overreporting_allowed_pct.Size = New System.Drawing.Size(183, 19)
        lbleTouch_parameters_overreporting_allowed_pct.TabIndex = 242
        lbleTouch_parameters_overreporting_allowed_pct.Text = "Max overreporting %"
        '
        'cbxDefault_smart_slide
        '
        cbxDefault_smart_slide.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        cbxDefault_smart_slide.FormattingEnabled = True
        cbxDefault_smart_slide.Location = New System.Drawing.Point(541, 248)
        cbxDefault_smart_slide.Name = "cbxDefault_smart_slide"
        cbxDefault_smart_slide.Size = New System.Drawing.Size(140, 21)
        cbxDefault_smart_slide.TabIndex = 22
        '
        'lblDefault_smart_slide
        '
        lblDefault_smart_slide.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        lblDefault_smart_slide.Location = New System.Drawing.Point(382, 249)
        lblDefault_smart_slide.Name = "lblDefault_smart_slide"
        lblDefault_smart_slide.Size = New System.Drawing.Size(149, 20)
        lblDefault_smart_slide.TabIndex = 239
        lblDefault_smart_slide.Text = "Default smartslide"
        '
        'txteTouch_parameters_max_manual_qty
        '
        txteTouch_parameters_max_manual_qty.Location = New System.Drawing.Point(541, 222)
        txteTouch_parameters_max_manual_qty.MaxLength = 10
        txteTouch_parameters_max_manual_qty.Name = "txteTouch_parameters_max_manual_qty"
        txteTouch_parameters_max_manual_qty.Size = New System.Drawing.Size(140, 21)
        txteTouch_parameters_max_manual_qty.TabIndex = 21
        '
        'lbleTouch_parameters_max_manual_qty
        '
        lbleTouch_parameters_max_manual_qty.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lbleTouch_parameters_max_manual_qty.Location = New System.Drawing.Point(382, 223)
        lbleTouch_parameters_max_manual_qty.Name = "lbleTouch_parameters_max_manual_qty"
        lbleTouch_parameters_max_manual_qty.Size = New System.Drawing.Size(183, 19)
        lbleTouch_parameters_max_manual_qty.TabIndex = 238
        lbleTouch_parameters_max_manual_qty.Text = "Max manual qty"
        '
        'cmbeTouch_parameters_internal_activity_user
        '
        cmbeTouch_parameters_internal_activity_user.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        cmbeTouch_parameters_internal_activity_user.FormattingEnabled = True
        cmbeTouch_parameters_internal_activity_user.Location = New System.Drawing.Point(837, 11)
        cmbeTouch_parameters_internal_activity_user.Name = "cmbeTouch_parameters_internal_activity_user"
        cmbeTouch_parameters_internal_activity_user.Size = New System.Drawing.Size(140, 21)
        cmbeTouch_parameters_internal_activity_user.TabIndex = 25
        '
        'lbleTouch_parameters_internal_activity_user
        '
        lbleTouch_parameters_internal_activity_user.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lbleTouch_parameters_internal_activity_user.Location = New System.Drawing.Point(696, 11)
        lbleTouch_parameters_internal_activity_user.Name = "lbleTouch_parameters_internal_activity_user"
        lbleTouch_parameters_internal_activity_user.Size = New System.Drawing.Size(135, 62)
        lbleTouch_parameters_internal_activity_user.TabIndex = 236
        lbleTouch_parameters_internal_activity_user.Text = "Internal activity user"
        '
        'lbleTouch_parameters_menu_size
        '
        lbleTouch_parameters_menu_size.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lbleTouch_parameters_menu_size.Location = New System.Drawing.Point(382, 172)
        lbleTouch_parameters_menu_size.Name = "lbleTouch_parameters_menu_size"
        lbleTouch_parameters_menu_size.Size = New System.Drawing.Size(151, 23)
        lbleTouch_parameters_menu_size.TabIndex = 234
        lbleTouch_parameters_menu_size.Text = "Menu size"
        '
        'txteTouch_parameters_menu_size
        '
        txteTouch_parameters_menu_size.Location = New System.Drawing.Point(541, 169)
        txteTouch_parameters_menu_size.MaxLength = 50
        txteTouch_parameters_menu_size.Name = "txteTouch_parameters_menu_size"
        txteTouch_parameters_menu_size.Size = New System.Drawing.Size(140, 21)
        txteTouch_parameters_menu_size.TabIndex = 19
        '
        'cmbeTouch_parameters_default_group_by
        '
        cmbeTouch_parameters_default_group_by.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        cmbeTouch_parameters_default_group_by.FormattingEnabled = True
        cmbeTouch_parameters_default_group_by.Location = New System.Drawing.Point(541, 144)
        cmbeTouch_parameters_default_group_by.Name = "cmbeTouch_parameters_default_group_by"
        cmbeTouch_parameters_default_group_by.Size = New System.Drawing.Size(140, 21)
        cmbeTouch_parameters_default_group_by.TabIndex = 18
        '
        'lbleTouch_parameters_default_group_by
        '
        lbleTouch_parameters_default_group_by.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lbleTouch_parameters_default_group_by.Location = New System.Drawing.Point(382, 145)
        lbleTouch_parameters_default_group_by.Name = "lbleTouch_parameters_default_group_by"
        lbleTouch_parameters_default_group_by.Size = New System.Drawing.Size(183, 19)
        lbleTouch_parameters_default_group_by.TabIndex = 232
        lbleTouch_parameters_default_group_by.Text = "Default group by"
        '
        'cmbeTouch_parameters_stop_order_code
        '
        cmbeTouch_parameters_stop_order_code.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        cmbeTouch_parameters_stop_order_code.FormattingEnabled = True
        cmbeTouch_parameters_stop_order_code.Location = New System.Drawing.Point(541, 117)
        cmbeTouch_parameters_stop_order_code.Name = "cmbeTouch_parameters_stop_order_code"
        cmbeTouch_parameters_stop_order_code.Size = New System.Drawing.Size(140, 21)
        cmbeTouch_parameters_stop_order_code.TabIndex = 17
        '
        'lbleTouch_parameters_stop_order_code
        '
        lbleTouch_parameters_stop_order_code.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lbleTouch_parameters_stop_order_code.Location = New System.Drawing.Point(382, 118)
        lbleTouch_parameters_stop_order_code.Name = "lbleTouch_parameters_stop_order_code"
        lbleTouch_parameters_stop_order_code.Size = New System.Drawing.Size(183, 19)
        lbleTouch_parameters_stop_order_code.TabIndex = 230
        lbleTouch_parameters_stop_order_code.Text = "Stop order code"
        '
        'cmbeTouch_parameters_scrap_transaction
        '
        cmbeTouch_parameters_scrap_transaction.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        cmbeTouch_parameters_scrap_transaction.FormattingEnabled = True
        cmbeTouch_parameters_scrap_transaction.Location = New System.Drawing.Point(541, 90)
        cmbeTouch_parameters_scrap_transaction.Name = "cmbeTouch_parameters_scrap_transaction"
        cmbeTouch_parameters_scrap_transaction.Size = New System.Drawing.Size(140, 21)
        cmbeTouch_parameters_scrap_transaction.TabIndex = 16
        '
        'lbleTouch_parameters_scrap_transaction
        '
        lbleTouch_parameters_scrap_transaction.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lbleTouch_parameters_scrap_transaction.Location = New System.Drawing.Point(382, 91)
        lbleTouch_parameters_scrap_transaction.Name = "lbleTouch_parameters_scrap_transaction"
        lbleTouch_parameters_scrap_transaction.Size = New System.Drawing.Size(183, 19)
        lbleTouch_parameters_scrap_transaction.TabIndex = 228
        lbleTouch_parameters_scrap_transaction.Text = "At scrap transaction"
        '
        'txteTouch_parameters_divide_cycle
        '
        txteTouch_parameters_divide_cycle.Location = New System.Drawing.Point(541, 196)
        txteTouch_parameters_divide_cycle.MaxLength = 10
        txteTouch_parameters_divide_cycle.Name = "txteTouch_parameters_divide_cycle"
        txteTouch_parameters_divide_cycle.Size = New System.Drawing.Size(140, 21)
        txteTouch_parameters_divide_cycle.TabIndex = 20
        '
        'lbleTouch_parameters_divide_cycle
        '
        lbleTouch_parameters_divide_cycle.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lbleTouch_parameters_divide_cycle.Location = New System.Drawing.Point(382, 197)
        lbleTouch_parameters_divide_cycle.Name = "lbleTouch_parameters_divide_cycle"
        lbleTouch_parameters_divide_cycle.Size = New System.Drawing.Size(183, 19)
        lbleTouch_parameters_divide_cycle.TabIndex = 216
        lbleTouch_parameters_divide_cycle.Text = "Divide cycle time"
        '
        'cmbeTouch_parameters_prepare_code
        '
        cmbeTouch_parameters_prepare_code.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        cmbeTouch_parameters_prepare_code.FormattingEnabled = True
        cmbeTouch_parameters_prepare_code.Location = New System.Drawing.Point(235, 89)
        cmbeTouch_parameters_prepare_code.Name = "cmbeTouch_parameters_prepare_code"
        cmbeTouch_parameters_prepare_code.Size = New System.Drawing.Size(141, 21)
        cmbeTouch_parameters_prepare_code.TabIndex = 4
        '
        'cmbeTouch_parameters_lang_code
        '
        cmbeTouch_parameters_lang_code.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        cmbeTouch_parameters_lang_code.FormattingEnabled = True
        cmbeTouch_parameters_lang_code.Location = New System.Drawing.Point(236, 303)
        cmbeTouch_parameters_lang_code.Name = "cmbeTouch_parameters_lang_code"
        cmbeTouch_parameters_lang_code.Size = New System.Drawing.Size(141, 21)
        cmbeTouch_parameters_lang_code.TabIndex = 12
        '
        'lbleTouch_parameters_lang_code
        '
        lbleTouch_parameters_lang_code.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lbleTouch_parameters_lang_code.Location = New System.Drawing.Point(6, 303)
        lbleTouch_parameters_lang_code.Name = "lbleTouch_parameters_lang_code"
        lbleTouch_parameters_lang_code.Size = New System.Drawing.Size(183, 19)
        lbleTouch_parameters_lang_code.TabIndex = 215
        lbleTouch_parameters_lang_code.Text = "Language code"
        '
        'cmbeTouch_parameters_red_card_printer
        '
        cmbeTouch_parameters_red_card_printer.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        cmbeTouch_parameters_red_card_printer.DropDownWidth = 282
        cmbeTouch_parameters_red_card_printer.FormattingEnabled = True
        cmbeTouch_parameters_red_card_printer.Location = New System.Drawing.Point(235, 198)
        cmbeTouch_parameters_red_card_printer.Name = "cmbeTouch_parameters_red_card_printer"
        cmbeTouch_parameters_red_card_printer.Size = New System.Drawing.Size(141, 21)
        cmbeTouch_parameters_red_card_printer.TabIndex = 8
        '
        'cmbeTouch_parameters_green_card_printer
        '
        cmbeTouch_parameters_green_card_printer.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        cmbeTouch_parameters_green_card_printer.DropDownWidth = 282
        cmbeTouch_parameters_green_card_printer.FormattingEnabled = True
        cmbeTouch_parameters_green_card_printer.Location = New System.Drawing.Point(234, 171)
        cmbeTouch_parameters_green_card_printer.Name = "cmbeTouch_parameters_green_card_printer"
        cmbeTouch_parameters_green_card_printer.Size = New System.Drawing.Size(141, 21)
        cmbeTouch_parameters_green_card_printer.TabIndex = 7
        '
        'cmbeTouch_parameters_status_method
        '
        cmbeTouch_parameters_status_method.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        cmbeTouch_parameters_status_method.FormattingEnabled = True
        cmbeTouch_parameters_status_method.Location = New System.Drawing.Point(541, 10)
        cmbeTouch_parameters_status_method.Name = "cmbeTouch_parameters_status_method"
        cmbeTouch_parameters_status_method.Size = New System.Drawing.Size(140, 21)
        cmbeTouch_parameters_status_method.TabIndex = 13
        '
        'txteTouch_parameters_status_intervall
        '
        txteTouch_parameters_status_intervall.Location = New System.Drawing.Point(541, 37)
        txteTouch_parameters_status_intervall.Name = "txteTouch_parameters_status_intervall"
        txteTouch_parameters_status_intervall.Size = New System.Drawing.Size(140, 21)
        txteTouch_parameters_status_intervall.TabIndex = 14
        '
        'lbleTouch_parameters_status_intervall
        '
        lbleTouch_parameters_status_intervall.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lbleTouch_parameters_status_intervall.Location = New System.Drawing.Point(382, 36)
        lbleTouch_parameters_status_intervall.Name = "lbleTouch_parameters_status_intervall"
        lbleTouch_parameters_status_intervall.Size = New System.Drawing.Size(183, 19)
        lbleTouch_parameters_status_intervall.TabIndex = 214
        lbleTouch_parameters_status_intervall.Text = "Status intervall"
        '
        'lbleTouch_parameters_status_method
        '
        lbleTouch_parameters_status_method.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lbleTouch_parameters_status_method.Location = New System.Drawing.Point(382, 12)
        lbleTouch_parameters_status_method.Name = "lbleTouch_parameters_status_method"
        lbleTouch_parameters_status_method.Size = New System.Drawing.Size(153, 19)
        lbleTouch_parameters_status_method.TabIndex = 213
        lbleTouch_parameters_status_method.Text = "Status method"
        '
        'cmbeTouch_parameters_order_qty_calc
        '
        cmbeTouch_parameters_order_qty_calc.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        cmbeTouch_parameters_order_qty_calc.FormattingEnabled = True
        cmbeTouch_parameters_order_qty_calc.Location = New System.Drawing.Point(541, 63)
        cmbeTouch_parameters_order_qty_calc.Name = "cmbeTouch_parameters_order_qty_calc"
        cmbeTouch_parameters_order_qty_calc.Size = New System.Drawing.Size(140, 21)
        cmbeTouch_parameters_order_qty_calc.TabIndex = 15
        '
        'lbleTouch_parameters_order_qty_calc
        '
        lbleTouch_parameters_order_qty_calc.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lbleTouch_parameters_order_qty_calc.Location = New System.Drawing.Point(382, 63)
        lbleTouch_parameters_order_qty_calc.Name = "lbleTouch_parameters_order_qty_calc"
        lbleTouch_parameters_order_qty_calc.Size = New System.Drawing.Size(183, 19)
        lbleTouch_parameters_order_qty_calc.TabIndex = 212
        lbleTouch_parameters_order_qty_calc.Text = "Quantity calculation"
        '
        'txteTouch_parameters_max_start_up_scrap
        '
        txteTouch_parameters_max_start_up_scrap.Location = New System.Drawing.Point(235, 277)
        txteTouch_parameters_max_start_up_scrap.Name = "txteTouch_parameters_max_start_up_scrap"
        txteTouch_parameters_max_start_up_scrap.Size = New System.Drawing.Size(141, 21)
        txteTouch_parameters_max_start_up_scrap.TabIndex = 11
        '
        'lbleTouch_parameters_max_start_up_scrap
        '
        lbleTouch_parameters_max_start_up_scrap.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lbleTouch_parameters_max_start_up_scrap.Location = New System.Drawing.Point(6, 278)
        lbleTouch_parameters_max_start_up_scrap.Name = "lbleTouch_parameters_max_start_up_scrap"
        lbleTouch_parameters_max_start_up_scrap.Size = New System.Drawing.Size(239, 19)
        lbleTouch_parameters_max_start_up_scrap.TabIndex = 211
        lbleTouch_parameters_max_start_up_scrap.Text = "Max start up scrap %"
        '
        'cmbeTouch_parameters_machine_id
        '
        cmbeTouch_parameters_machine_id.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        cmbeTouch_parameters_machine_id.FormattingEnabled = True
        cmbeTouch_parameters_machine_id.Location = New System.Drawing.Point(235, 10)
        cmbeTouch_parameters_machine_id.Name = "cmbeTouch_parameters_machine_id"
        cmbeTouch_parameters_machine_id.Size = New System.Drawing.Size(141, 21)
        cmbeTouch_parameters_machine_id.TabIndex = 1
        '
        'txteTouch_parameters_scrap_code_setup
        '
        txteTouch_parameters_scrap_code_setup.Location = New System.Drawing.Point(235, 251)
        txteTouch_parameters_scrap_code_setup.MaxLength = 50
        txteTouch_parameters_scrap_code_setup.Name = "txteTouch_parameters_scrap_code_setup"
        txteTouch_parameters_scrap_code_setup.Size = New System.Drawing.Size(141, 21)
        txteTouch_parameters_scrap_code_setup.TabIndex = 10
        '
        'txteTouch_parameters_first_piece_code
        '
        txteTouch_parameters_first_piece_code.Location = New System.Drawing.Point(235, 225)
        txteTouch_parameters_first_piece_code.MaxLength = 50
        txteTouch_parameters_first_piece_code.Name = "txteTouch_parameters_first_piece_code"
        txteTouch_parameters_first_piece_code.Size = New System.Drawing.Size(141, 21)
        txteTouch_parameters_first_piece_code.TabIndex = 9
        '
        'lbleTouch_parameters_scrap_code_setup
        '
        lbleTouch_parameters_scrap_code_setup.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lbleTouch_parameters_scrap_code_setup.Location = New System.Drawing.Point(6, 251)
        lbleTouch_parameters_scrap_code_setup.Name = "lbleTouch_parameters_scrap_code_setup"
        lbleTouch_parameters_scrap_code_setup.Size = New System.Drawing.Size(239, 19)
        lbleTouch_parameters_scrap_code_setup.TabIndex = 210
        lbleTouch_parameters_scrap_code_setup.Text = "Scrap code setup"
        '
        'lbleTouch_parameters_red_card_printer
        '
        lbleTouch_parameters_red_card_printer.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lbleTouch_parameters_red_card_printer.Location = New System.Drawing.Point(6, 199)
        lbleTouch_parameters_red_card_printer.Name = "lbleTouch_parameters_red_card_printer"
        lbleTouch_parameters_red_card_printer.Size = New System.Drawing.Size(209, 19)
        lbleTouch_parameters_red_card_printer.TabIndex = 209
        lbleTouch_parameters_red_card_printer.Text = "Red card printer"
        '
        'lbleTouch_parameters_first_piece_code
        '
        lbleTouch_parameters_first_piece_code.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lbleTouch_parameters_first_piece_code.Location = New System.Drawing.Point(6, 226)
        lbleTouch_parameters_first_piece_code.Name = "lbleTouch_parameters_first_piece_code"
        lbleTouch_parameters_first_piece_code.Size = New System.Drawing.Size(239, 19)
        lbleTouch_parameters_first_piece_code.TabIndex = 208
        lbleTouch_parameters_first_piece_code.Text = "First piece code"
        '
        'lbleTouch_parameters_green_card_printer
        '
        lbleTouch_parameters_green_card_printer.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lbleTouch_parameters_green_card_printer.Location = New System.Drawing.Point(6, 172)
        lbleTouch_parameters_green_card_printer.Name = "lbleTouch_parameters_green_card_printer"
        lbleTouch_parameters_green_card_printer.Size = New System.Drawing.Size(209, 19)
        lbleTouch_parameters_green_card_printer.TabIndex = 207
        lbleTouch_parameters_green_card_printer.Text = "Green card printer"
        '
        'lbleTouch_parameters_prepare_text
        '
        lbleTouch_parameters_prepare_text.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lbleTouch_parameters_prepare_text.Location = New System.Drawing.Point(6, 117)
        lbleTouch_parameters_prepare_text.Name = "lbleTouch_parameters_prepare_text"
        lbleTouch_parameters_prepare_text.Size = New System.Drawing.Size(198, 19)
        lbleTouch_parameters_prepare_text.TabIndex = 206
        lbleTouch_parameters_prepare_text.Text = "Prepare text"
        '
        'lbleTouch_parameters_prepare_code
        '
        lbleTouch_parameters_prepare_code.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lbleTouch_parameters_prepare_code.Location = New System.Drawing.Point(6, 90)
        lbleTouch_parameters_prepare_code.Name = "lbleTouch_parameters_prepare_code"
        lbleTouch_parameters_prepare_code.Size = New System.Drawing.Size(209, 19)
        lbleTouch_parameters_prepare_code.TabIndex = 205
        lbleTouch_parameters_prepare_code.Text = "Prepare code"
        '
        'txteTouch_parameters_prepare_text
        '
        txteTouch_parameters_prepare_text.Location = New System.Drawing.Point(234, 116)
        txteTouch_parameters_prepare_text.MaxLength = 50
        txteTouch_parameters_prepare_text.Name = "txteTouch_parameters_prepare_text"
        txteTouch_parameters_prepare_text.Size = New System.Drawing.Size(141, 21)
        txteTouch_parameters_prepare_text.TabIndex = 5
        '
        'lbleTouch_parameters_ort_code
        '
        lbleTouch_parameters_ort_code.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lbleTouch_parameters_ort_code.Location = New System.Drawing.Point(6, 63)
        lbleTouch_parameters_ort_code.Name = "lbleTouch_parameters_ort_code"
        lbleTouch_parameters_ort_code.Size = New System.Drawing.Size(198, 19)
        lbleTouch_parameters_ort_code.TabIndex = 204
        lbleTouch_parameters_ort_code.Text = "Ort code"
        '
        'lbleTouch_parameters_IP_address
        '
        lbleTouch_parameters_IP_address.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lbleTouch_parameters_IP_address.Location = New System.Drawing.Point(5, 38)
        lbleTouch_parameters_IP_address.Name = "lbleTouch_parameters_IP_address"
        lbleTouch_parameters_IP_address.Size = New System.Drawing.Size(224, 23)
        lbleTouch_parameters_IP_address.TabIndex = 203
        lbleTouch_parameters_IP_address.Text = "IP address to fensavo_collector"
        '
        'txteTouch_parameters_ort_code
        '
        txteTouch_parameters_ort_code.Location = New System.Drawing.Point(234, 63)
        txteTouch_parameters_ort_code.MaxLength = 50
        txteTouch_parameters_ort_code.Name = "txteTouch_parameters_ort_code"
        txteTouch_parameters_ort_code.Size = New System.Drawing.Size(141, 21)
        txteTouch_parameters_ort_code.TabIndex = 3
        '
        'txteTouch_parameters_IP_address
        '
        txteTouch_parameters_IP_address.Location = New System.Drawing.Point(235, 37)
        txteTouch_parameters_IP_address.MaxLength = 50
        txteTouch_parameters_IP_address.Name = "txteTouch_parameters_IP_address"
        txteTouch_parameters_IP_address.Size = New System.Drawing.Size(141, 21)
        txteTouch_parameters_IP_address.TabIndex = 2
        '
        'lbleTouch_parameters_machine_id
        '
        lbleTouch_parameters_machine_id.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lbleTouch_parameters_machine_id.Location = New System.Drawing.Point(6, 12)
        lbleTouch_parameters_machine_id.Name = "lbleTouch_parameters_machine_id"
        lbleTouch_parameters_machine_id.Size = New System.Drawing.Size(105, 19)
        lbleTouch_parameters_machine_id.TabIndex = 202
        lbleTouch_parameters_machine_id.Text = "Machine_id"
        '
        'tabpeTouch_parameters2
        '
        tabpeTouch_parameters2.Controls.Add(lbleTouch_parameters_label_layout)
        tabpeTouch_parameters2.Controls.Add(cmbeTouch_parameters_label_layout)
        tabpeTouch_parameters2.Controls.Add(cbxeTouch_parameters_document_printer)
        tabpeTouch_parameters2.Controls.Add(txteTouch_parameters_qty_report_heading)
        tabpeTouch_parameters2.Controls.Add(txteTouch_parameters_scrap_report_heading)
        tabpeTouch_parameters2.Controls.Add(lbleTouch_parameters_pallet_flag_layout)
        tabpeTouch_parameters2.Controls.Add(cmbeTouch_parameters_layout)
        tabpeTouch_parameters2.Controls.Add(lbleTouch_parameters_pallet_flag_printer2)
        tabpeTouch_parameters2.Controls.Add(cbxeTouch_DB_homepage)
        tabpeTouch_parameters2.Controls.Add(lbleTouch_DB_homepage)
        tabpeTouch_parameters2.Controls.Add(txtLabel_layout_name)
        tabpeTouch_parameters2.Controls.Add(lbleTouch_parameters_label_layout_name)
        tabpeTouch_parameters2.Controls.Add(lbleTouch_parameters_document_printer)
        tabpeTouch_parameters2.Controls.Add(lbleTouch_parameters_qty_report_heading)
        tabpeTouch_parameters2.Controls.Add(lbleTouch_parameters_scrap_report_heading)
        tabpeTouch_parameters2.Controls.Add(txteTouch_parameters_material_restock_code)
        tabpeTouch_parameters2.Controls.Add(lbleTouch_parameters_material_restock_code)
        tabpeTouch_parameters2.Controls.Add(txtForced_hidden_part_categories_SF53)
        tabpeTouch_parameters2.Controls.Add(lbleTouch_parameters_excluded_ar_artkod)
        tabpeTouch_parameters2.Controls.Add(cmbeTouch_parameters_predefined_stop_reason)
        tabpeTouch_parameters2.Controls.Add(lbleTouch_parameters_predefined_stop_reason)
        tabpeTouch_parameters2.Controls.Add(cmbeTouch_parameters_friend)
        tabpeTouch_parameters2.Controls.Add(lbleTouch_parameters_friend)
        tabpeTouch_parameters2.Controls.Add(cbxeTouch_parameters_automatic_print_op_card)
        tabpeTouch_parameters2.Controls.Add(lbleTouch_parameters_automatic_print_op_card)
        tabpeTouch_parameters2.Controls.Add(cbxeTouch_parameters_warning_uncoded_stops)
        tabpeTouch_parameters2.Controls.Add(lbleTouch_parameters_warning_uncoded_stops)
        tabpeTouch_parameters2.Controls.Add(cbxeTouch_parameters_pallet_flag_scrap)
        tabpeTouch_parameters2.Controls.Add(lbleTouch_parameters_scrap_pallet_flag)
        tabpeTouch_parameters2.Controls.Add(cbxeTouch_parameters_no_order_calendar_time)
        tabpeTouch_parameters2.Controls.Add(lbleTouch_parameters_no_order_calendar_time)
        tabpeTouch_parameters2.Controls.Add(cbxeTouch_parameters_manual_machine)
        tabpeTouch_parameters2.Controls.Add(lbleTouch_parameters_manual_machine)
        tabpeTouch_parameters2.Controls.Add(cbxeTouch_parameters_consumption_tool)
        tabpeTouch_parameters2.Controls.Add(lbleTouch_parameters_consumption_tool)
        tabpeTouch_parameters2.Controls.Add(cbxeTouch_parameters_start_order_stop_reason)
        tabpeTouch_parameters2.Controls.Add(lbleTouch_parameters_start_order_stop_reason)
        tabpeTouch_parameters2.Controls.Add(cbxeTouch_parameters_machine_eff_calendar)
        tabpeTouch_parameters2.Controls.Add(lbleTouch_parameters_machine_eff_calendar)
        tabpeTouch_parameters2.Controls.Add(cbxeTouch_parameters_cavities_control)
        tabpeTouch_parameters2.Controls.Add(lbleTouch_parameters_ask_for_cavities)
        tabpeTouch_parameters2.Controls.Add(cbxeTouch_parameters_materiel_control)
        tabpeTouch_parameters2.Controls.Add(lbleTouch_parameters_materiel_control)
        tabpeTouch_parameters2.Controls.Add(cbxeTouch_parameters_stopreason_by_group)
        tabpeTouch_parameters2.Controls.Add(cbxeTouch_parameters_first_piece_control)
        tabpeTouch_parameters2.Controls.Add(cbxeTouch_parameters_unique_stopreasons)
        tabpeTouch_parameters2.Controls.Add(cbxeTouch_parameters_multi_orders)
        tabpeTouch_parameters2.Controls.Add(cbxeTouch_parameters_auto_start)
        tabpeTouch_parameters2.Controls.Add(cbxeTouch_parameters_log_enable)
        tabpeTouch_parameters2.Controls.Add(lbleTouch_parameters_stopreason_by_group)
        tabpeTouch_parameters2.Controls.Add(lbleTouch_parameters_first_piece_control)
        tabpeTouch_parameters2.Controls.Add(lbleTouch_parameters_unique_stopreasons)
        tabpeTouch_parameters2.Controls.Add(lbleTouch_parameters_multi_orders)
        tabpeTouch_parameters2.Controls.Add(lbleTouch_parameters_autostart)
        tabpeTouch_parameters2.Controls.Add(lbleTouch_parameters_log_enable)
        tabpeTouch_parameters2.Controls.Add(txteTouch_parameters_machine_trace_folder)
        tabpeTouch_parameters2.Controls.Add(lbleTouch_parameters_machine_trace_folder)
        tabpeTouch_parameters2.Controls.Add(cmbeTouch_parameters_pallet_flag_print)
        tabpeTouch_parameters2.Controls.Add(lbleTouch_parameters_pallet_flag_print)
        tabpeTouch_parameters2.Controls.Add(cmbeTouch_parameters_pallet_flag_scrap_code)
        tabpeTouch_parameters2.Controls.Add(lbleTouch_parameters_pallet_flag_scrap_code)
        tabpeTouch_parameters2.Controls.Add(cmbeTouch_parameters_consumption_tool_cabin)
        tabpeTouch_parameters2.Controls.Add(lbleTouch_parameters_consumption_tool_cabin)
        tabpeTouch_parameters2.Controls.Add(txteTouch_parameters_max_cavities)
        tabpeTouch_parameters2.Controls.Add(lbleTouch_parameters_max_cavities)
        tabpeTouch_parameters2.Controls.Add(txteTouch_parameters_locations)
        tabpeTouch_parameters2.Controls.Add(lbleTouch_parameters_locations)
        tabpeTouch_parameters2.Controls.Add(cmbeTouch_parameters_printer_option)
        tabpeTouch_parameters2.Controls.Add(lbleTouch_parameters_printer_option)
        tabpeTouch_parameters2.Controls.Add(cmbeTouch_parameters_enter_good)
        tabpeTouch_parameters2.Controls.Add(lbleTouch_parameters_enter_good)
        tabpeTouch_parameters2.Controls.Add(cmbeTouch_parameters_enter_scrap)
        tabpeTouch_parameters2.Controls.Add(lbleTouch_parameters_enter_scrap)
        tabpeTouch_parameters2.Controls.Add(txteTouch_parameters_int_code_on_op_end)
        tabpeTouch_parameters2.Controls.Add(lbleTouch_parameters_int_code_on_op_end)
        tabpeTouch_parameters2.Controls.Add(cbxPalletflag_printer_2)
        tabpeTouch_parameters2.Location = New System.Drawing.Point(4, 22)
        tabpeTouch_parameters2.Name = "tabpeTouch_parameters2"
        tabpeTouch_parameters2.Padding = New System.Windows.Forms.Padding(3)
        tabpeTouch_parameters2.Size = New System.Drawing.Size(983, 334)
        tabpeTouch_parameters2.TabIndex = 1
        tabpeTouch_parameters2.Text = "eTouch parameters 2"
        tabpeTouch_parameters2.UseVisualStyleBackColor = True
        '
        'lbleTouch_parameters_label_layout
        '
        lbleTouch_parameters_label_layout.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        lbleTouch_parameters_label_layout.Location = New System.Drawing.Point(627, 257)
        lbleTouch_parameters_label_layout.Name = "lbleTouch_parameters_label_layout"
        lbleTouch_parameters_label_layout.Size = New System.Drawing.Size(204, 23)
        lbleTouch_parameters_label_layout.TabIndex = 280
        lbleTouch_parameters_label_layout.Text = "label rapportinställning"
        '
        'cmbeTouch_parameters_label_layout
        '
        cmbeTouch_parameters_label_layout.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        cmbeTouch_parameters_label_layout.Location = New System.Drawing.Point(837, 256)
        cmbeTouch_parameters_label_layout.Name = "cmbeTouch_parameters_label_layout"
        cmbeTouch_parameters_label_layout.Size = New System.Drawing.Size(140, 21)
        cmbeTouch_parameters_label_layout.TabIndex = 279
        '
        'cbxeTouch_parameters_document_printer
        '
        cbxeTouch_parameters_document_printer.Location = New System.Drawing.Point(837, 148)
        cbxeTouch_parameters_document_printer.Name = "cbxeTouch_parameters_document_printer"
        cbxeTouch_parameters_document_printer.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        cbxeTouch_parameters_document_printer.Properties.DropDownRows = 15
        cbxeTouch_parameters_document_printer.Properties.PopupFormSize = New System.Drawing.Size(250, 0)
        cbxeTouch_parameters_document_printer.Size = New System.Drawing.Size(140, 20)
        cbxeTouch_parameters_document_printer.TabIndex = 278
        '
        'txteTouch_parameters_qty_report_heading
        '
        txteTouch_parameters_qty_report_heading.Location = New System.Drawing.Point(837, 121)
        txteTouch_parameters_qty_report_heading.MaxLength = 50
        txteTouch_parameters_qty_report_heading.Name = "txteTouch_parameters_qty_report_heading"
        txteTouch_parameters_qty_report_heading.Size = New System.Drawing.Size(140, 21)
        txteTouch_parameters_qty_report_heading.TabIndex = 59
        '
        'txteTouch_parameters_scrap_report_heading
        '
        txteTouch_parameters_scrap_report_heading.Location = New System.Drawing.Point(837, 94)
        txteTouch_parameters_scrap_report_heading.MaxLength = 50
        txteTouch_parameters_scrap_report_heading.Name = "txteTouch_parameters_scrap_report_heading"
        txteTouch_parameters_scrap_report_heading.Size = New System.Drawing.Size(140, 21)
        txteTouch_parameters_scrap_report_heading.TabIndex = 58
        '
        'lbleTouch_parameters_pallet_flag_layout
        '
        lbleTouch_parameters_pallet_flag_layout.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        lbleTouch_parameters_pallet_flag_layout.Location = New System.Drawing.Point(627, 230)
        lbleTouch_parameters_pallet_flag_layout.Name = "lbleTouch_parameters_pallet_flag_layout"
        lbleTouch_parameters_pallet_flag_layout.Size = New System.Drawing.Size(204, 23)
        lbleTouch_parameters_pallet_flag_layout.TabIndex = 276
        lbleTouch_parameters_pallet_flag_layout.Text = "pallet flag rapportinställning"
        '
        'cmbeTouch_parameters_layout
        '
        cmbeTouch_parameters_layout.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        cmbeTouch_parameters_layout.Location = New System.Drawing.Point(837, 229)
        cmbeTouch_parameters_layout.Name = "cmbeTouch_parameters_layout"
        cmbeTouch_parameters_layout.Size = New System.Drawing.Size(140, 21)
        cmbeTouch_parameters_layout.TabIndex = 63
        '
        'lbleTouch_parameters_pallet_flag_printer2
        '
        lbleTouch_parameters_pallet_flag_printer2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lbleTouch_parameters_pallet_flag_printer2.Location = New System.Drawing.Point(6, 253)
        lbleTouch_parameters_pallet_flag_printer2.Name = "lbleTouch_parameters_pallet_flag_printer2"
        lbleTouch_parameters_pallet_flag_printer2.Size = New System.Drawing.Size(183, 19)
        lbleTouch_parameters_pallet_flag_printer2.TabIndex = 273
        lbleTouch_parameters_pallet_flag_printer2.Text = "Pallet flag printer 2"
        '
        'cbxeTouch_DB_homepage
        '
        cbxeTouch_DB_homepage.Location = New System.Drawing.Point(837, 202)
        cbxeTouch_DB_homepage.Name = "cbxeTouch_DB_homepage"
        cbxeTouch_DB_homepage.Size = New System.Drawing.Size(140, 21)
        cbxeTouch_DB_homepage.TabIndex = 62
        '
        'lbleTouch_DB_homepage
        '
        lbleTouch_DB_homepage.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        lbleTouch_DB_homepage.Location = New System.Drawing.Point(627, 203)
        lbleTouch_DB_homepage.Name = "lbleTouch_DB_homepage"
        lbleTouch_DB_homepage.Size = New System.Drawing.Size(173, 23)
        lbleTouch_DB_homepage.TabIndex = 1
        lbleTouch_DB_homepage.Text = "SF231 Dashboardpage"
        '
        'txtLabel_layout_name
        '
        txtLabel_layout_name.Location = New System.Drawing.Point(837, 175)
        txtLabel_layout_name.MaxLength = 50
        txtLabel_layout_name.Name = "txtLabel_layout_name"
        txtLabel_layout_name.Size = New System.Drawing.Size(140, 21)
        txtLabel_layout_name.TabIndex = 61
        '
        'lbleTouch_parameters_label_layout_name
        '
        lbleTouch_parameters_label_layout_name.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lbleTouch_parameters_label_layout_name.Location = New System.Drawing.Point(627, 176)
        lbleTouch_parameters_label_layout_name.Name = "lbleTouch_parameters_label_layout_name"
        lbleTouch_parameters_label_layout_name.Size = New System.Drawing.Size(191, 19)
        lbleTouch_parameters_label_layout_name.TabIndex = 271
        lbleTouch_parameters_label_layout_name.Text = "Label Layout Name"
        '
        'lbleTouch_parameters_document_printer
        '
        lbleTouch_parameters_document_printer.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lbleTouch_parameters_document_printer.Location = New System.Drawing.Point(627, 149)
        lbleTouch_parameters_document_printer.Name = "lbleTouch_parameters_document_printer"
        lbleTouch_parameters_document_printer.Size = New System.Drawing.Size(191, 19)
        lbleTouch_parameters_document_printer.TabIndex = 269
        lbleTouch_parameters_document_printer.Text = "Document printer"
        '
        'lbleTouch_parameters_qty_report_heading
        '
        lbleTouch_parameters_qty_report_heading.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lbleTouch_parameters_qty_report_heading.Location = New System.Drawing.Point(627, 122)
        lbleTouch_parameters_qty_report_heading.Name = "lbleTouch_parameters_qty_report_heading"
        lbleTouch_parameters_qty_report_heading.Size = New System.Drawing.Size(291, 19)
        lbleTouch_parameters_qty_report_heading.TabIndex = 267
        lbleTouch_parameters_qty_report_heading.Text = "Quantity report heading"
        '
        'lbleTouch_parameters_scrap_report_heading
        '
        lbleTouch_parameters_scrap_report_heading.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lbleTouch_parameters_scrap_report_heading.Location = New System.Drawing.Point(627, 95)
        lbleTouch_parameters_scrap_report_heading.Name = "lbleTouch_parameters_scrap_report_heading"
        lbleTouch_parameters_scrap_report_heading.Size = New System.Drawing.Size(280, 19)
        lbleTouch_parameters_scrap_report_heading.TabIndex = 265
        lbleTouch_parameters_scrap_report_heading.Text = "Scrap report heading"
        '
        'txteTouch_parameters_material_restock_code
        '
        txteTouch_parameters_material_restock_code.Location = New System.Drawing.Point(837, 66)
        txteTouch_parameters_material_restock_code.MaxLength = 10
        txteTouch_parameters_material_restock_code.Name = "txteTouch_parameters_material_restock_code"
        txteTouch_parameters_material_restock_code.Size = New System.Drawing.Size(140, 21)
        txteTouch_parameters_material_restock_code.TabIndex = 57
        '
        'lbleTouch_parameters_material_restock_code
        '
        lbleTouch_parameters_material_restock_code.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lbleTouch_parameters_material_restock_code.Location = New System.Drawing.Point(627, 68)
        lbleTouch_parameters_material_restock_code.Name = "lbleTouch_parameters_material_restock_code"
        lbleTouch_parameters_material_restock_code.Size = New System.Drawing.Size(191, 19)
        lbleTouch_parameters_material_restock_code.TabIndex = 263
        lbleTouch_parameters_material_restock_code.Text = "Material re-stock code"
        '
        'txtForced_hidden_part_categories_SF53
        '
        txtForced_hidden_part_categories_SF53.Location = New System.Drawing.Point(837, 40)
        txtForced_hidden_part_categories_SF53.MaxLength = 10
        txtForced_hidden_part_categories_SF53.Name = "txtForced_hidden_part_categories_SF53"
        txtForced_hidden_part_categories_SF53.Size = New System.Drawing.Size(140, 21)
        txtForced_hidden_part_categories_SF53.TabIndex = 56
        '
        'lbleTouch_parameters_excluded_ar_artkod
        '
        lbleTouch_parameters_excluded_ar_artkod.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lbleTouch_parameters_excluded_ar_artkod.Location = New System.Drawing.Point(627, 41)
        lbleTouch_parameters_excluded_ar_artkod.Name = "lbleTouch_parameters_excluded_ar_artkod"
        lbleTouch_parameters_excluded_ar_artkod.Size = New System.Drawing.Size(191, 19)
        lbleTouch_parameters_excluded_ar_artkod.TabIndex = 261
        lbleTouch_parameters_excluded_ar_artkod.Text = "Excluded part category"
        '
        'cmbeTouch_parameters_predefined_stop_reason
        '
        cmbeTouch_parameters_predefined_stop_reason.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        cmbeTouch_parameters_predefined_stop_reason.FormattingEnabled = True
        cmbeTouch_parameters_predefined_stop_reason.Location = New System.Drawing.Point(837, 12)
        cmbeTouch_parameters_predefined_stop_reason.Name = "cmbeTouch_parameters_predefined_stop_reason"
        cmbeTouch_parameters_predefined_stop_reason.Size = New System.Drawing.Size(140, 21)
        cmbeTouch_parameters_predefined_stop_reason.TabIndex = 55
        '
        'lbleTouch_parameters_predefined_stop_reason
        '
        lbleTouch_parameters_predefined_stop_reason.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lbleTouch_parameters_predefined_stop_reason.Location = New System.Drawing.Point(627, 14)
        lbleTouch_parameters_predefined_stop_reason.Name = "lbleTouch_parameters_predefined_stop_reason"
        lbleTouch_parameters_predefined_stop_reason.Size = New System.Drawing.Size(183, 19)
        lbleTouch_parameters_predefined_stop_reason.TabIndex = 259
        lbleTouch_parameters_predefined_stop_reason.Text = "Predefind stop reason"
        '
        'cmbeTouch_parameters_friend
        '
        cmbeTouch_parameters_friend.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        cmbeTouch_parameters_friend.FormattingEnabled = True
        cmbeTouch_parameters_friend.Location = New System.Drawing.Point(195, 306)
        cmbeTouch_parameters_friend.Name = "cmbeTouch_parameters_friend"
        cmbeTouch_parameters_friend.Size = New System.Drawing.Size(140, 21)
        cmbeTouch_parameters_friend.TabIndex = 38
        '
        'lbleTouch_parameters_friend
        '
        lbleTouch_parameters_friend.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lbleTouch_parameters_friend.Location = New System.Drawing.Point(6, 307)
        lbleTouch_parameters_friend.Name = "lbleTouch_parameters_friend"
        lbleTouch_parameters_friend.Size = New System.Drawing.Size(183, 19)
        lbleTouch_parameters_friend.TabIndex = 257
        lbleTouch_parameters_friend.Text = "Friend machine"
        '
        'cbxeTouch_parameters_automatic_print_op_card
        '
        cbxeTouch_parameters_automatic_print_op_card.AutoSize = True
        cbxeTouch_parameters_automatic_print_op_card.Location = New System.Drawing.Point(590, 316)
        cbxeTouch_parameters_automatic_print_op_card.Name = "cbxeTouch_parameters_automatic_print_op_card"
        cbxeTouch_parameters_automatic_print_op_card.Size = New System.Drawing.Size(15, 14)
        cbxeTouch_parameters_automatic_print_op_card.TabIndex = 54
        cbxeTouch_parameters_automatic_print_op_card.UseVisualStyleBackColor = True
        '
        'lbleTouch_parameters_automatic_print_op_card
        '
        lbleTouch_parameters_automatic_print_op_card.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lbleTouch_parameters_automatic_print_op_card.Location = New System.Drawing.Point(375, 314)
        lbleTouch_parameters_automatic_print_op_card.Name = "lbleTouch_parameters_automatic_print_op_card"
        lbleTouch_parameters_automatic_print_op_card.Size = New System.Drawing.Size(209, 19)
        lbleTouch_parameters_automatic_print_op_card.TabIndex = 256
        lbleTouch_parameters_automatic_print_op_card.Text = "Automatic print op card"
        '
        'cbxeTouch_parameters_warning_uncoded_stops
        '
        cbxeTouch_parameters_warning_uncoded_stops.AutoSize = True
        cbxeTouch_parameters_warning_uncoded_stops.Location = New System.Drawing.Point(590, 296)
        cbxeTouch_parameters_warning_uncoded_stops.Name = "cbxeTouch_parameters_warning_uncoded_stops"
        cbxeTouch_parameters_warning_uncoded_stops.Size = New System.Drawing.Size(15, 14)
        cbxeTouch_parameters_warning_uncoded_stops.TabIndex = 53
        cbxeTouch_parameters_warning_uncoded_stops.UseVisualStyleBackColor = True
        '
        'lbleTouch_parameters_warning_uncoded_stops
        '
        lbleTouch_parameters_warning_uncoded_stops.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lbleTouch_parameters_warning_uncoded_stops.Location = New System.Drawing.Point(375, 294)
        lbleTouch_parameters_warning_uncoded_stops.Name = "lbleTouch_parameters_warning_uncoded_stops"
        lbleTouch_parameters_warning_uncoded_stops.Size = New System.Drawing.Size(209, 19)
        lbleTouch_parameters_warning_uncoded_stops.TabIndex = 254
        lbleTouch_parameters_warning_uncoded_stops.Text = "Warning uncoded stops"
        '
        'cbxeTouch_parameters_pallet_flag_scrap
        '
        cbxeTouch_parameters_pallet_flag_scrap.AutoSize = True
        cbxeTouch_parameters_pallet_flag_scrap.Location = New System.Drawing.Point(590, 276)
        cbxeTouch_parameters_pallet_flag_scrap.Name = "cbxeTouch_parameters_pallet_flag_scrap"
        cbxeTouch_parameters_pallet_flag_scrap.Size = New System.Drawing.Size(15, 14)
        cbxeTouch_parameters_pallet_flag_scrap.TabIndex = 52
        cbxeTouch_parameters_pallet_flag_scrap.UseVisualStyleBackColor = True
        '
        'lbleTouch_parameters_scrap_pallet_flag
        '
        lbleTouch_parameters_scrap_pallet_flag.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lbleTouch_parameters_scrap_pallet_flag.Location = New System.Drawing.Point(375, 274)
        lbleTouch_parameters_scrap_pallet_flag.Name = "lbleTouch_parameters_scrap_pallet_flag"
        lbleTouch_parameters_scrap_pallet_flag.Size = New System.Drawing.Size(209, 19)
        lbleTouch_parameters_scrap_pallet_flag.TabIndex = 252
        lbleTouch_parameters_scrap_pallet_flag.Text = "Pallet flag"
        '
        'cbxeTouch_parameters_no_order_calendar_time
        '
        cbxeTouch_parameters_no_order_calendar_time.AutoSize = True
        cbxeTouch_parameters_no_order_calendar_time.Location = New System.Drawing.Point(590, 256)
        cbxeTouch_parameters_no_order_calendar_time.Name = "cbxeTouch_parameters_no_order_calendar_time"
        cbxeTouch_parameters_no_order_calendar_time.Size = New System.Drawing.Size(15, 14)
        cbxeTouch_parameters_no_order_calendar_time.TabIndex = 51
        cbxeTouch_parameters_no_order_calendar_time.UseVisualStyleBackColor = True
        '
        'lbleTouch_parameters_no_order_calendar_time
        '
        lbleTouch_parameters_no_order_calendar_time.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lbleTouch_parameters_no_order_calendar_time.Location = New System.Drawing.Point(375, 254)
        lbleTouch_parameters_no_order_calendar_time.Name = "lbleTouch_parameters_no_order_calendar_time"
        lbleTouch_parameters_no_order_calendar_time.Size = New System.Drawing.Size(209, 19)
        lbleTouch_parameters_no_order_calendar_time.TabIndex = 251
        lbleTouch_parameters_no_order_calendar_time.Text = "Warning no order calendar time"
        '
        'cbxeTouch_parameters_manual_machine
        '
        cbxeTouch_parameters_manual_machine.AutoSize = True
        cbxeTouch_parameters_manual_machine.Location = New System.Drawing.Point(590, 236)
        cbxeTouch_parameters_manual_machine.Name = "cbxeTouch_parameters_manual_machine"
        cbxeTouch_parameters_manual_machine.Size = New System.Drawing.Size(15, 14)
        cbxeTouch_parameters_manual_machine.TabIndex = 50
        cbxeTouch_parameters_manual_machine.UseVisualStyleBackColor = True
        '
        'lbleTouch_parameters_manual_machine
        '
        lbleTouch_parameters_manual_machine.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lbleTouch_parameters_manual_machine.Location = New System.Drawing.Point(375, 234)
        lbleTouch_parameters_manual_machine.Name = "lbleTouch_parameters_manual_machine"
        lbleTouch_parameters_manual_machine.Size = New System.Drawing.Size(183, 19)
        lbleTouch_parameters_manual_machine.TabIndex = 250
        lbleTouch_parameters_manual_machine.Text = "Manual machine"
        '
        'cbxeTouch_parameters_consumption_tool
        '
        cbxeTouch_parameters_consumption_tool.AutoSize = True
        cbxeTouch_parameters_consumption_tool.Location = New System.Drawing.Point(590, 216)
        cbxeTouch_parameters_consumption_tool.Name = "cbxeTouch_parameters_consumption_tool"
        cbxeTouch_parameters_consumption_tool.Size = New System.Drawing.Size(15, 14)
        cbxeTouch_parameters_consumption_tool.TabIndex = 49
        cbxeTouch_parameters_consumption_tool.UseVisualStyleBackColor = True
        '
        'lbleTouch_parameters_consumption_tool
        '
        lbleTouch_parameters_consumption_tool.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lbleTouch_parameters_consumption_tool.Location = New System.Drawing.Point(375, 214)
        lbleTouch_parameters_consumption_tool.Name = "lbleTouch_parameters_consumption_tool"
        lbleTouch_parameters_consumption_tool.Size = New System.Drawing.Size(183, 19)
        lbleTouch_parameters_consumption_tool.TabIndex = 249
        lbleTouch_parameters_consumption_tool.Text = "Consumption tool"
        '
        'cbxeTouch_parameters_start_order_stop_reason
        '
        cbxeTouch_parameters_start_order_stop_reason.AutoSize = True
        cbxeTouch_parameters_start_order_stop_reason.Location = New System.Drawing.Point(590, 196)
        cbxeTouch_parameters_start_order_stop_reason.Name = "cbxeTouch_parameters_start_order_stop_reason"
        cbxeTouch_parameters_start_order_stop_reason.Size = New System.Drawing.Size(15, 14)
        cbxeTouch_parameters_start_order_stop_reason.TabIndex = 48
        cbxeTouch_parameters_start_order_stop_reason.UseVisualStyleBackColor = True
        '
        'lbleTouch_parameters_start_order_stop_reason
        '
        lbleTouch_parameters_start_order_stop_reason.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lbleTouch_parameters_start_order_stop_reason.Location = New System.Drawing.Point(375, 194)
        lbleTouch_parameters_start_order_stop_reason.Name = "lbleTouch_parameters_start_order_stop_reason"
        lbleTouch_parameters_start_order_stop_reason.Size = New System.Drawing.Size(183, 19)
        lbleTouch_parameters_start_order_stop_reason.TabIndex = 248
        lbleTouch_parameters_start_order_stop_reason.Text = "Start WO with stopreason"
        '
        'cbxeTouch_parameters_machine_eff_calendar
        '
        cbxeTouch_parameters_machine_eff_calendar.AutoSize = True
        cbxeTouch_parameters_machine_eff_calendar.Location = New System.Drawing.Point(590, 176)
        cbxeTouch_parameters_machine_eff_calendar.Name = "cbxeTouch_parameters_machine_eff_calendar"
        cbxeTouch_parameters_machine_eff_calendar.Size = New System.Drawing.Size(15, 14)
        cbxeTouch_parameters_machine_eff_calendar.TabIndex = 47
        cbxeTouch_parameters_machine_eff_calendar.UseVisualStyleBackColor = True
        '
        'lbleTouch_parameters_machine_eff_calendar
        '
        lbleTouch_parameters_machine_eff_calendar.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lbleTouch_parameters_machine_eff_calendar.Location = New System.Drawing.Point(375, 174)
        lbleTouch_parameters_machine_eff_calendar.Name = "lbleTouch_parameters_machine_eff_calendar"
        lbleTouch_parameters_machine_eff_calendar.Size = New System.Drawing.Size(183, 19)
        lbleTouch_parameters_machine_eff_calendar.TabIndex = 247
        lbleTouch_parameters_machine_eff_calendar.Text = "Machine eff calendar"
        '
        'cbxeTouch_parameters_cavities_control
        '
        cbxeTouch_parameters_cavities_control.AutoSize = True
        cbxeTouch_parameters_cavities_control.Location = New System.Drawing.Point(590, 156)
        cbxeTouch_parameters_cavities_control.Name = "cbxeTouch_parameters_cavities_control"
        cbxeTouch_parameters_cavities_control.Size = New System.Drawing.Size(15, 14)
        cbxeTouch_parameters_cavities_control.TabIndex = 46
        cbxeTouch_parameters_cavities_control.UseVisualStyleBackColor = True
        '
        'lbleTouch_parameters_ask_for_cavities
        '
        lbleTouch_parameters_ask_for_cavities.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lbleTouch_parameters_ask_for_cavities.Location = New System.Drawing.Point(375, 154)
        lbleTouch_parameters_ask_for_cavities.Name = "lbleTouch_parameters_ask_for_cavities"
        lbleTouch_parameters_ask_for_cavities.Size = New System.Drawing.Size(221, 19)
        lbleTouch_parameters_ask_for_cavities.TabIndex = 246
        lbleTouch_parameters_ask_for_cavities.Text = "Cavities control"
        '
        'cbxeTouch_parameters_materiel_control
        '
        cbxeTouch_parameters_materiel_control.AutoSize = True
        cbxeTouch_parameters_materiel_control.Location = New System.Drawing.Point(590, 136)
        cbxeTouch_parameters_materiel_control.Name = "cbxeTouch_parameters_materiel_control"
        cbxeTouch_parameters_materiel_control.Size = New System.Drawing.Size(15, 14)
        cbxeTouch_parameters_materiel_control.TabIndex = 45
        cbxeTouch_parameters_materiel_control.UseVisualStyleBackColor = True
        '
        'lbleTouch_parameters_materiel_control
        '
        lbleTouch_parameters_materiel_control.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lbleTouch_parameters_materiel_control.Location = New System.Drawing.Point(375, 134)
        lbleTouch_parameters_materiel_control.Name = "lbleTouch_parameters_materiel_control"
        lbleTouch_parameters_materiel_control.Size = New System.Drawing.Size(221, 19)
        lbleTouch_parameters_materiel_control.TabIndex = 245
        lbleTouch_parameters_materiel_control.Text = "Material control"
        '
        'cbxeTouch_parameters_stopreason_by_group
        '
        cbxeTouch_parameters_stopreason_by_group.AutoSize = True
        cbxeTouch_parameters_stopreason_by_group.Location = New System.Drawing.Point(590, 116)
        cbxeTouch_parameters_stopreason_by_group.Name = "cbxeTouch_parameters_stopreason_by_group"
        cbxeTouch_parameters_stopreason_by_group.Size = New System.Drawing.Size(15, 14)
        cbxeTouch_parameters_stopreason_by_group.TabIndex = 44
        cbxeTouch_parameters_stopreason_by_group.UseVisualStyleBackColor = True
        '
        'cbxeTouch_parameters_first_piece_control
        '
        cbxeTouch_parameters_first_piece_control.AutoSize = True
        cbxeTouch_parameters_first_piece_control.Location = New System.Drawing.Point(590, 16)
        cbxeTouch_parameters_first_piece_control.Name = "cbxeTouch_parameters_first_piece_control"
        cbxeTouch_parameters_first_piece_control.Size = New System.Drawing.Size(15, 14)
        cbxeTouch_parameters_first_piece_control.TabIndex = 39
        cbxeTouch_parameters_first_piece_control.UseVisualStyleBackColor = True
        '
        'cbxeTouch_parameters_unique_stopreasons
        '
        cbxeTouch_parameters_unique_stopreasons.AutoSize = True
        cbxeTouch_parameters_unique_stopreasons.Location = New System.Drawing.Point(590, 36)
        cbxeTouch_parameters_unique_stopreasons.Name = "cbxeTouch_parameters_unique_stopreasons"
        cbxeTouch_parameters_unique_stopreasons.Size = New System.Drawing.Size(15, 14)
        cbxeTouch_parameters_unique_stopreasons.TabIndex = 40
        cbxeTouch_parameters_unique_stopreasons.UseVisualStyleBackColor = True
        '
        'cbxeTouch_parameters_multi_orders
        '
        cbxeTouch_parameters_multi_orders.AutoSize = True
        cbxeTouch_parameters_multi_orders.Location = New System.Drawing.Point(590, 76)
        cbxeTouch_parameters_multi_orders.Name = "cbxeTouch_parameters_multi_orders"
        cbxeTouch_parameters_multi_orders.Size = New System.Drawing.Size(15, 14)
        cbxeTouch_parameters_multi_orders.TabIndex = 42
        cbxeTouch_parameters_multi_orders.UseVisualStyleBackColor = True
        '
        'cbxeTouch_parameters_auto_start
        '
        cbxeTouch_parameters_auto_start.AutoSize = True
        cbxeTouch_parameters_auto_start.Location = New System.Drawing.Point(590, 56)
        cbxeTouch_parameters_auto_start.Name = "cbxeTouch_parameters_auto_start"
        cbxeTouch_parameters_auto_start.Size = New System.Drawing.Size(15, 14)
        cbxeTouch_parameters_auto_start.TabIndex = 41
        cbxeTouch_parameters_auto_start.UseVisualStyleBackColor = True
        cbxeTouch_parameters_auto_start.Visible = False
        '
        'cbxeTouch_parameters_log_enable
        '
        cbxeTouch_parameters_log_enable.AutoSize = True
        cbxeTouch_parameters_log_enable.Location = New System.Drawing.Point(590, 96)
        cbxeTouch_parameters_log_enable.Name = "cbxeTouch_parameters_log_enable"
        cbxeTouch_parameters_log_enable.Size = New System.Drawing.Size(15, 14)
        cbxeTouch_parameters_log_enable.TabIndex = 43
        cbxeTouch_parameters_log_enable.UseVisualStyleBackColor = True
        '
        'lbleTouch_parameters_stopreason_by_group
        '
        lbleTouch_parameters_stopreason_by_group.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lbleTouch_parameters_stopreason_by_group.Location = New System.Drawing.Point(375, 113)
        lbleTouch_parameters_stopreason_by_group.Name = "lbleTouch_parameters_stopreason_by_group"
        lbleTouch_parameters_stopreason_by_group.Size = New System.Drawing.Size(221, 19)
        lbleTouch_parameters_stopreason_by_group.TabIndex = 244
        lbleTouch_parameters_stopreason_by_group.Text = "Stopreason by group"
        '
        'lbleTouch_parameters_first_piece_control
        '
        lbleTouch_parameters_first_piece_control.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lbleTouch_parameters_first_piece_control.Location = New System.Drawing.Point(375, 13)
        lbleTouch_parameters_first_piece_control.Name = "lbleTouch_parameters_first_piece_control"
        lbleTouch_parameters_first_piece_control.Size = New System.Drawing.Size(221, 19)
        lbleTouch_parameters_first_piece_control.TabIndex = 243
        lbleTouch_parameters_first_piece_control.Text = "First piece control"
    End Sub

End Class
