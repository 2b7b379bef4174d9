Partial Class frmMy_day
    Inherits System.Windows.Forms.Form

    Friend WithEvents chxMy_day3_30_16 As System.Windows.Forms.CheckBox
    Friend WithEvents chxMy_day3_20_15 As System.Windows.Forms.CheckBox
    Friend WithEvents chxMy_day3_10_14 As System.Windows.Forms.CheckBox
    Friend WithEvents chxMy_day3_00_13 As System.Windows.Forms.CheckBox
    Friend WithEvents lblMy_day_time3 As System.Windows.Forms.Label
    Friend WithEvents pnlMy_day_status3_10 As System.Windows.Forms.Panel
    Friend WithEvents pnlMy_day_status3_50 As System.Windows.Forms.Panel
    Friend WithEvents pnlMy_day_status3_40 As System.Windows.Forms.Panel
    Friend WithEvents pnlMy_day_status3_30 As System.Windows.Forms.Panel
    Friend WithEvents pnlMy_day_status3_20 As System.Windows.Forms.Panel
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents pnlMy_day_status3_00 As System.Windows.Forms.Panel
    Friend WithEvents pnlMy_day2 As System.Windows.Forms.Panel
    Friend WithEvents chxMy_day2_50_12 As System.Windows.Forms.CheckBox
    Friend WithEvents chxMy_day2_40_11 As System.Windows.Forms.CheckBox
    Friend WithEvents chxMy_day2_30_10 As System.Windows.Forms.CheckBox
    Friend WithEvents chxMy_day2_20_9 As System.Windows.Forms.CheckBox
    Friend WithEvents chxMy_day2_10_8 As System.Windows.Forms.CheckBox
    Friend WithEvents chxMy_day2_00_7 As System.Windows.Forms.CheckBox
    Friend WithEvents lblMy_day_time2 As System.Windows.Forms.Label
    Friend WithEvents pnlMy_day_status2_10 As System.Windows.Forms.Panel
    Friend WithEvents pnlMy_day_status2_50 As System.Windows.Forms.Panel
    Friend WithEvents pnlMy_day_status2_40 As System.Windows.Forms.Panel
    Friend WithEvents pnlMy_day_status2_30 As System.Windows.Forms.Panel
    Friend WithEvents pnlMy_day_status2_20 As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents pnlMy_day_status2_00 As System.Windows.Forms.Panel
    Friend WithEvents pnlMy_day9 As System.Windows.Forms.Panel
    Friend WithEvents chxMy_day9_50_54 As System.Windows.Forms.CheckBox
    Friend WithEvents chxMy_day9_40_53 As System.Windows.Forms.CheckBox
    Friend WithEvents chxMy_day9_30_52 As System.Windows.Forms.CheckBox
    Friend WithEvents chxMy_day9_20_51 As System.Windows.Forms.CheckBox
    Friend WithEvents chxMy_day9_10_50 As System.Windows.Forms.CheckBox
    Friend WithEvents chxMy_day9_00_49 As System.Windows.Forms.CheckBox
    Friend WithEvents lblMy_day_time9 As System.Windows.Forms.Label
    Friend WithEvents pnlMy_day_status9_10 As System.Windows.Forms.Panel
    Friend WithEvents pnlMy_day_status9_40 As System.Windows.Forms.Panel
    Friend WithEvents pnlMy_day_status9_30 As System.Windows.Forms.Panel
    Friend WithEvents pnlMy_day_status9_20 As System.Windows.Forms.Panel
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents pnlMy_day_status9_00 As System.Windows.Forms.Panel
    Friend WithEvents lblMy_day1_00_1 As System.Windows.Forms.Label
    Friend WithEvents pnlMy_day_status9_50 As System.Windows.Forms.Panel
    Friend WithEvents pnlMy_day_status8_50 As System.Windows.Forms.Panel
    Friend WithEvents pnlMy_day_status1_20 As System.Windows.Forms.Panel
    Friend WithEvents lblMy_day9_10_50 As System.Windows.Forms.Label
    Friend WithEvents lblMy_day9_50_54 As System.Windows.Forms.Label
    Friend WithEvents lblMy_day9_40_53 As System.Windows.Forms.Label
    Friend WithEvents lblMy_day9_30_52 As System.Windows.Forms.Label
    Friend WithEvents lblMy_day9_20_51 As System.Windows.Forms.Label
    Friend WithEvents lblMy_day9_00_49 As System.Windows.Forms.Label
    Friend WithEvents lblMy_day8_10_44 As System.Windows.Forms.Label

End Class
