Partial Class frmetouch
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents txtNoOfCopies As TextBox
    Friend WithEvents tmrBarCode As Timer
    Friend WithEvents barCode_verification_menu As ToolStripButton
    Friend WithEvents barCode_verification_menu_sep As ToolStripSeparator
    Friend WithEvents txtToolX As TextBox
    Friend WithEvents lblMachineTopLeft As Label
    Friend WithEvents gpbCVT As GroupBox
    Friend WithEvents lblcvt As Label
    Friend WithEvents tmrUncodedStops As Timer
    Friend WithEvents txtDebugInfo As TextBox
    Friend WithEvents tmrDebugInfo As Timer
    Friend WithEvents bgwScrollPlannedOrders As System.ComponentModel.BackgroundWorker
    Friend WithEvents tmrScrollPlannedOrders As Timer
    Friend WithEvents other_menu_scrap_5 As ToolStripMenuItem
    Friend WithEvents other_menu_scrap_10 As ToolStripMenuItem
    Friend WithEvents btnOp_card_print_all As Button
    Friend WithEvents pb_SortOrderDefault As PictureBox
    Friend WithEvents tmrShowbtnOrder_function As Timer
    Friend WithEvents other_menu_loadlabel As ToolStripMenuItem
    Friend WithEvents tmrStatistics As Timer
    Friend WithEvents man_at_machine As ToolStripButton
    Friend WithEvents man_at_machine_menu_sep As ToolStripSeparator
    Friend WithEvents tabpMan_at_machine As TabPage
    Friend WithEvents btnManAtMachine_sign_out As Button
    Friend WithEvents btnManAtMachine_sign_in As Button
    Friend WithEvents lstManAtMachine_signed_in As ListBox
    Friend WithEvents GroupBox5 As GroupBox
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents lblCurrently_signed_in_at_machine_header As Label
    Friend WithEvents gpbMan_at_machine As GroupBox
    Friend WithEvents lblFirst_name_last_name As Label
    Friend WithEvents lblEmployee_id As Label
    Friend WithEvents txtMan_at_machine_id As TextBox
    Friend WithEvents btnMan_at_machine_key_0 As Button
    Friend WithEvents btnMan_at_machine_key_3 As Button
    Friend WithEvents btnMan_at_machine_key_2 As Button
    Friend WithEvents btnMan_at_machine_key_1 As Button
    Friend WithEvents btnMan_at_machine_key_6 As Button
    Friend WithEvents btnMan_at_machine_key_5 As Button
    Friend WithEvents btnMan_at_machine_key_4 As Button
    Friend WithEvents btnMan_at_machine_key_9 As Button
    Friend WithEvents btnMan_at_machine_key_8 As Button
    Friend WithEvents btnMan_at_machine_key_7 As Button
    Friend WithEvents btnMan_at_machine_key_C As Button
End Class
