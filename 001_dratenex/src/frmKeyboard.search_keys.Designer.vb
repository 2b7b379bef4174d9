Partial Class frmKeyboard
    Inherits System.Windows.Forms.Form

    Friend WithEvents btnKeyboard_search_key_6 As System.Windows.Forms.Button
    Friend WithEvents btnKeyboard_search_key_ae As System.Windows.Forms.Button
    Friend WithEvents btnKeyboard_search_key_7 As System.Windows.Forms.Button
    Friend WithEvents btnKeyboard_search_key_space As System.Windows.Forms.Button
    Friend WithEvents btnKeyboard_search_key_8 As System.Windows.Forms.Button
    Friend WithEvents btnKeyboard_search_key_dot As System.Windows.Forms.Button
    Friend WithEvents btnKeyboard_search_key_9 As System.Windows.Forms.Button
    Friend WithEvents btnKeyboard_search_key_comma As System.Windows.Forms.Button
    Friend WithEvents btnKeyboard_search_key_0 As System.Windows.Forms.Button
    Friend WithEvents btnKeyboard_search_key_m As System.Windows.Forms.Button
    Friend WithEvents btnKeyboard_search_key_plus As System.Windows.Forms.Button
    Friend WithEvents btnKeyboard_search_key_n As System.Windows.Forms.Button
    Friend WithEvents btnKeyboard_search_key_q As System.Windows.Forms.Button
    Friend WithEvents btnKeyboard_search_key_b As System.Windows.Forms.Button
    Friend WithEvents btnKeyboard_search_key_w As System.Windows.Forms.Button
    Friend WithEvents btnKeyboard_search_key_v As System.Windows.Forms.Button
    Friend WithEvents btnKeyboard_search_key_e As System.Windows.Forms.Button
    Friend WithEvents btnKeyboard_search_key_c As System.Windows.Forms.Button
    Friend WithEvents btnKeyboard_search_key_r As System.Windows.Forms.Button
    Friend WithEvents btnKeyboard_search_key_x As System.Windows.Forms.Button
    Friend WithEvents btnKeyboard_search_key_t As System.Windows.Forms.Button
    Friend WithEvents btnKeyboard_search_key_z As System.Windows.Forms.Button
    Friend WithEvents btnKeyboard_search_key_y As System.Windows.Forms.Button
    Friend WithEvents btnKeyboard_search_key_oe As System.Windows.Forms.Button
    Friend WithEvents btnKeyboard_search_key_u As System.Windows.Forms.Button
    Friend WithEvents btnKeyboard_search_key_l As System.Windows.Forms.Button
    Friend WithEvents btnKeyboard_search_key_i As System.Windows.Forms.Button
    Friend WithEvents btnKeyboard_search_key_k As System.Windows.Forms.Button
    Friend WithEvents btnKeyboard_search_key_o As System.Windows.Forms.Button
    Friend WithEvents btnKeyboard_search_key_j As System.Windows.Forms.Button
    Friend WithEvents btnKeyboard_search_key_p As System.Windows.Forms.Button
    Friend WithEvents btnKeyboard_search_key_h As System.Windows.Forms.Button
    Friend WithEvents btnKeyboard_search_key_aa As System.Windows.Forms.Button
    Friend WithEvents btnKeyboard_search_key_g As System.Windows.Forms.Button
    Friend WithEvents btnKeyboard_search_key_a As System.Windows.Forms.Button
    Friend WithEvents btnKeyboard_search_key_f As System.Windows.Forms.Button
    Friend WithEvents btnKeyboard_search_key_s As System.Windows.Forms.Button
    Friend WithEvents btnKeyboard_search_key_d As System.Windows.Forms.Button
    Friend WithEvents txtKeyboard_search_text As System.Windows.Forms.TextBox
    Friend WithEvents dgvSearch_results As System.Windows.Forms.DataGridView
    Friend WithEvents tabpInput_choose_by_grid As System.Windows.Forms.TabPage
    Friend WithEvents btnKeyboard_choose_by_grid_cancel As System.Windows.Forms.Button
End Class
