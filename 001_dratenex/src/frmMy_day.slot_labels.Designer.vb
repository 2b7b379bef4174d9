Partial Class frmMy_day
    Inherits System.Windows.Forms.Form

    Friend WithEvents lblMy_day8_50_48 As System.Windows.Forms.Label
    Friend WithEvents lblMy_day8_40_47 As System.Windows.Forms.Label
    Friend WithEvents lblMy_day8_30_46 As System.Windows.Forms.Label
    Friend WithEvents lblMy_day8_20_45 As System.Windows.Forms.Label
    Friend WithEvents lblMy_day8_00_43 As System.Windows.Forms.Label
    Friend WithEvents lblMy_day7_10_38 As System.Windows.Forms.Label
    Friend WithEvents lblMy_day7_50_42 As System.Windows.Forms.Label
    Friend WithEvents lblMy_day7_40_41 As System.Windows.Forms.Label
    Friend WithEvents lblMy_day7_30_40 As System.Windows.Forms.Label
    Friend WithEvents lblMy_day7_20_39 As System.Windows.Forms.Label
    Friend WithEvents lblMy_day7_00_37 As System.Windows.Forms.Label
    Friend WithEvents lblMy_day6_10_32 As System.Windows.Forms.Label
    Friend WithEvents lblMy_day6_50_36 As System.Windows.Forms.Label
    Friend WithEvents lblMy_day6_40_35 As System.Windows.Forms.Label
    Friend WithEvents lblMy_day6_30_34 As System.Windows.Forms.Label
    Friend WithEvents lblMy_day6_20_33 As System.Windows.Forms.Label
    Friend WithEvents lblMy_day6_00_31 As System.Windows.Forms.Label
    Friend WithEvents lblMy_day5_10_26 As System.Windows.Forms.Label
    Friend WithEvents lblMy_day5_30 As System.Windows.Forms.Label
    Friend WithEvents lblMy_day5_40_29 As System.Windows.Forms.Label
    Friend WithEvents lblMy_day5_30_28 As System.Windows.Forms.Label
    Friend WithEvents lblMy_day5_20_27 As System.Windows.Forms.Label
    Friend WithEvents lblMy_day5_00_25 As System.Windows.Forms.Label
    Friend WithEvents lblMy_day4_10_20 As System.Windows.Forms.Label
    Friend WithEvents lblMy_day4_50_24 As System.Windows.Forms.Label
    Friend WithEvents lblMy_day4_40_23 As System.Windows.Forms.Label
    Friend WithEvents lblMy_day4_30_22 As System.Windows.Forms.Label
    Friend WithEvents lblMy_day4_20_21 As System.Windows.Forms.Label
    Friend WithEvents lblMy_day4_00_19 As System.Windows.Forms.Label
    Friend WithEvents lblMy_day3_10_14 As System.Windows.Forms.Label
    Friend WithEvents lblMy_day3_50_18 As System.Windows.Forms.Label
    Friend WithEvents lblMy_day3_40_17 As System.Windows.Forms.Label
    Friend WithEvents lblMy_day3_30_16 As System.Windows.Forms.Label
    Friend WithEvents lblMy_day3_20_15 As System.Windows.Forms.Label
    Friend WithEvents lblMy_day3_00_13 As System.Windows.Forms.Label
    Friend WithEvents lblMy_day2_10_8 As System.Windows.Forms.Label
    Friend WithEvents lblMy_day2_50_12 As System.Windows.Forms.Label
    Friend WithEvents lblMy_day2_40_11 As System.Windows.Forms.Label
    Friend WithEvents lblMy_day2_30_10 As System.Windows.Forms.Label
    Friend WithEvents lblMy_day2_20_9 As System.Windows.Forms.Label
    Friend WithEvents lblMy_day2_00_7 As System.Windows.Forms.Label
    Friend WithEvents lblMy_day1_10_2 As System.Windows.Forms.Label
End Class
