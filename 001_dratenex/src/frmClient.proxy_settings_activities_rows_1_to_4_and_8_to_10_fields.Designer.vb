Partial Class frmClient
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Because these fields are declared WithEvents, any Handles clauses bind to the field, so
    ''' assigning a new instance to a field moves its handlers to the new control.
    ''' </summary>
    Friend WithEvents lblProxy_settings_IP_address As System.Windows.Forms.Label
    Friend WithEvents txtProxy_settings_password As System.Windows.Forms.TextBox
    Friend WithEvents lblProxy_settings_password As System.Windows.Forms.Label
    Friend WithEvents txtProxy_settings_user As System.Windows.Forms.TextBox
    Friend WithEvents lblProxy_settings_user As System.Windows.Forms.Label
    Friend WithEvents tsmiReport_shift As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents lblProxy_settings_on_off As System.Windows.Forms.Label
    Friend WithEvents cbxProxy_settings_on_off As System.Windows.Forms.CheckBox
    Friend WithEvents tabpActivities As System.Windows.Forms.TabPage
    Friend WithEvents gpbActivities As System.Windows.Forms.GroupBox
    Friend WithEvents picActivities As System.Windows.Forms.PictureBox
    Friend WithEvents lblActivities As System.Windows.Forms.Label
    Friend WithEvents pnlActivities_head As System.Windows.Forms.Panel
    ''' <summary>
    ''' The seven header labels match the seven kinds of controls in each row (machine, order ready,
    ''' status, planned quantity, remaining quantity, remaining time, part order), so a new column
    ''' needs a header label and a control in every row.
    ''' </summary>
    Friend WithEvents lblActivities_head6 As System.Windows.Forms.Label
    Friend WithEvents lblActivities_head4 As System.Windows.Forms.Label
    Friend WithEvents lblActivities_head5 As System.Windows.Forms.Label
    Friend WithEvents lblActivities_head7 As System.Windows.Forms.Label
    Friend WithEvents lblActivities_head3 As System.Windows.Forms.Label
    Friend WithEvents lblActivities_head2 As System.Windows.Forms.Label
    Friend WithEvents lblActivities_head1 As System.Windows.Forms.Label
    ''' <summary>
    ''' Each activity row from 1 to 10 is a panel holding the same kinds of controls, told apart
    ''' only by the trailing row number, so a row that is added or renamed has to keep the same
    ''' suffix on every control.
    ''' </summary>
    Friend WithEvents pnlActivities1 As System.Windows.Forms.Panel
    Friend WithEvents lblActivities_remain_time1 As System.Windows.Forms.Label
    Friend WithEvents lblActivities_remain_qty1 As System.Windows.Forms.Label
    Friend WithEvents lblActivities_plan_qty1 As System.Windows.Forms.Label
    ''' <summary>
    ''' Despite the pic prefix, the status is a Panel, not a PictureBox, so it has no Image property
    ''' and can only show status through panel properties such as its back color or child controls.
    ''' </summary>
    Friend WithEvents picActivities_status1 As System.Windows.Forms.Panel
    Friend WithEvents lblActivities_order_ready1 As System.Windows.Forms.Label
    Friend WithEvents lblActivities_machine1 As System.Windows.Forms.Label
    Friend WithEvents pnlActivities10 As System.Windows.Forms.Panel
    Friend WithEvents lblActivities_part_order10 As System.Windows.Forms.Label
    Friend WithEvents lblActivities_remain_time10 As System.Windows.Forms.Label
    Friend WithEvents lblActivities_remain_qty10 As System.Windows.Forms.Label
    Friend WithEvents lblActivities_plan_qty10 As System.Windows.Forms.Label
    Friend WithEvents picActivities_status10 As System.Windows.Forms.Panel
    Friend WithEvents lblActivities_order_ready10 As System.Windows.Forms.Label
    Friend WithEvents lblActivities_machine10 As System.Windows.Forms.Label
    Friend WithEvents pnlActivities9 As System.Windows.Forms.Panel
    Friend WithEvents lblActivities_part_order9 As System.Windows.Forms.Label
    Friend WithEvents lblActivities_remain_time9 As System.Windows.Forms.Label
    Friend WithEvents lblActivities_remain_qty9 As System.Windows.Forms.Label
    Friend WithEvents lblActivities_plan_qty9 As System.Windows.Forms.Label
    Friend WithEvents picActivities_status9 As System.Windows.Forms.Panel
    Friend WithEvents lblActivities_order_ready9 As System.Windows.Forms.Label
    Friend WithEvents lblActivities_machine9 As System.Windows.Forms.Label
    Friend WithEvents pnlActivities8 As System.Windows.Forms.Panel
    Friend WithEvents lblActivities_part_order8 As System.Windows.Forms.Label
    Friend WithEvents lblActivities_remain_time8 As System.Windows.Forms.Label
    Friend WithEvents lblActivities_remain_qty8 As System.Windows.Forms.Label
    Friend WithEvents lblActivities_plan_qty8 As System.Windows.Forms.Label
    Friend WithEvents picActivities_status8 As System.Windows.Forms.Panel
    Friend WithEvents lblActivities_order_ready8 As System.Windows.Forms.Label
    Friend WithEvents lblActivities_machine8 As System.Windows.Forms.Label
    Friend WithEvents pnlActivities2 As System.Windows.Forms.Panel
    Friend WithEvents lblActivities_part_order2 As System.Windows.Forms.Label
    Friend WithEvents lblActivities_remain_time2 As System.Windows.Forms.Label
    Friend WithEvents lblActivities_remain_qty2 As System.Windows.Forms.Label
    Friend WithEvents lblActivities_plan_qty2 As System.Windows.Forms.Label
    Friend WithEvents picActivities_status2 As System.Windows.Forms.Panel
    Friend WithEvents lblActivities_order_ready2 As System.Windows.Forms.Label
    Friend WithEvents lblActivities_machine2 As System.Windows.Forms.Label
    Friend WithEvents pnlActivities3 As System.Windows.Forms.Panel
    Friend WithEvents lblActivities_part_order3 As System.Windows.Forms.Label
    Friend WithEvents lblActivities_remain_time3 As System.Windows.Forms.Label
    Friend WithEvents lblActivities_remain_qty3 As System.Windows.Forms.Label
    Friend WithEvents lblActivities_plan_qty3 As System.Windows.Forms.Label
    Friend WithEvents picActivities_status3 As System.Windows.Forms.Panel
    Friend WithEvents lblActivities_order_ready3 As System.Windows.Forms.Label
    Friend WithEvents lblActivities_machine3 As System.Windows.Forms.Label
    Friend WithEvents pnlActivities4 As System.Windows.Forms.Panel
    Friend WithEvents lblActivities_part_order4 As System.Windows.Forms.Label
    Friend WithEvents lblActivities_remain_time4 As System.Windows.Forms.Label
End Class
