Partial Public Class frmetouch
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Shows the tool strip buttons and menu items that belong to a special function only when
    ''' that function is active on the machine (check_special_functions sets the statuses). Items
    ''' whose visibility other code already decides are left to that code.
    ''' </summary>
    Private Sub special_function_modify_GUI()
        other_menu_SF34_outcome.Visible = (special_function34_status = "active")
        tsbtnSF98.Visible = (special_function98_status = "active")
        tsbtnSF98_sep.Visible = (special_function98_status = "active")
        tsmiSF99_planned_orders.Visible = (special_function99_status = "active")
        tsmiSF99_planned_orders_sep.Visible = (special_function99_status = "active")
        tsbtnSF114.Visible = (special_function114_status = "active")
        tsbtnSF114_sep.Visible = (special_function114_status = "active")
        tsbtnSF120.Visible = (special_function120_status = "active")
        tsbtnSF121.Visible = (special_function121_status = "active")
        tsbtnSF121_sep.Visible = (special_function121_status = "active")
        tsbtnSF123.Visible = (special_function123_status = "active")
        tsbtnSF123_sep.Visible = (special_function123_status = "active")
        tsbtnSF132.Visible = (special_function132_status = "active")
        tsbtnSF132_sep.Visible = (special_function132_status = "active")
        tsbtnSF133_sep.Visible = (special_function133_status = "active")
        tsbtnSF144.Visible = (special_function144_status = "active")
        other_menu_SF153_machine.Visible = (special_function153_status = "active")
        other_menu_SF153_part.Visible = (special_function153_status = "active")
        other_menu_SF17.Visible = (special_function17_status = "active")
        other_menu_SF176_exceptions_calendar.Visible = (special_function176_status = "active")
        other_menu_SF175.Visible = (special_function175_status = "active")
        other_menu_SF184.Visible = (special_function184_status = "active")
        tsbtnSF213.Visible = (special_function213_status = "active")
        tsbtnSF213_sep.Visible = (special_function213_status = "active")
        tsbtnSF241.Visible = (special_function241_status = "active")
        tsbtnSF241_sep.Visible = (special_function241_status = "active")
        tsbtnSF259_material_receipt.Visible = (special_function259_status = "active")
        tsbtnSF259_material_receipt_sep.Visible = (special_function259_status = "active")
        tsbtnSF270.Visible = (special_function270_status = "active")
        tsbtnSF270_sep.Visible = (special_function270_status = "active")
        tsbtnSF275.Visible = (special_function275_status = "active")
        tsbtnSF275_sep.Visible = (special_function275_status = "active")
        tsbtnSF283.Visible = (special_function283_status = "active")
        tsbtnSF283_sep.Visible = (special_function283_status = "active")
        tsbtnSF285_pallet_flag.Visible = (special_function285_status = "active")
        tsbtnSF285_pallet_flag_sep.Visible = (special_function285_status = "active")
        tsmiSF291.Visible = (special_function291_status = "active")
        tsbtnSF307.Visible = (special_function307_status = "active")
        tsbtnSF307_sep.Visible = (special_function307_status = "active")
        tsmiSF374.Visible = (special_function374_status = "active")
        tsmiSF367_pallet_flag.Visible = (special_function367_status = "active")
        tsmiSF429.Visible = (special_function429_status = "active")
    End Sub
End Class
