Partial Class frmClient
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents lblHist_per_day_c2_16 As Label
    Friend WithEvents lblHist_per_day_c2_15 As Label
    Friend WithEvents lblHist_per_day_c2_14 As Label
    Friend WithEvents lblHist_per_day_c2_13 As Label
    Friend WithEvents lblHist_per_day_c2_12 As Label
    Friend WithEvents lblHist_per_day_c2_11 As Label
    Friend WithEvents lblHist_per_day_c2_8 As Label
    Friend WithEvents lblHist_per_day_c2_10 As Label
    Friend WithEvents lblHist_per_day_c2_9 As Label
    Friend WithEvents lblHist_per_hour_c2_20 As Label
    Friend WithEvents lblHist_per_hour_c2_19 As Label
    Friend WithEvents lblHist_per_hour_c2_18 As Label
    Friend WithEvents lblHist_per_hour_c2_17 As Label
    Friend WithEvents lblHist_per_hour_c2_16 As Label
    Friend WithEvents lblHist_per_hour_c2_15 As Label
    Friend WithEvents lblHist_per_hour_c2_14 As Label
    Friend WithEvents lblHist_per_hour_c2_13 As Label
    Friend WithEvents lblHist_per_hour_c2_12 As Label
    Friend WithEvents lblHist_per_hour_c2_11 As Label
    Friend WithEvents lblHist_per_hour_c2_10 As Label
    Friend WithEvents lblHist_per_hour_c2_9 As Label
    Friend WithEvents lblHist_per_hour_c2_8 As Label
    Friend WithEvents lblHist_per_hour_c2_7 As Label
    Friend WithEvents lblHist_per_hour_c2_6 As Label
    Friend WithEvents lblHist_per_hour_c2_5 As Label
    Friend WithEvents lblHist_per_hour_c2_4 As Label
    Friend WithEvents lblHist_per_hour_c2_3 As Label
    Friend WithEvents lblHist_per_hour_c2_2 As Label
    Friend WithEvents lblHist_per_hour_c2_1 As Label
    Friend WithEvents lblHist_per_hour_head8 As Label
    Friend WithEvents lblOverview_parts_prod_manual_qty17 As Label
    Friend WithEvents lblOverview_parts_prod_manual_qty16 As Label
    Friend WithEvents lblOverview_parts_prod_manual_qty15 As Label
    Friend WithEvents lblOverview_parts_prod_manual_qty14 As Label
    Friend WithEvents lblOverview_parts_prod_manual_qty13 As Label
    Friend WithEvents lblOverview_parts_prod_manual_qty12 As Label
    Friend WithEvents lblOverview_parts_prod_manual_qty11 As Label
    Friend WithEvents lblOverview_parts_prod_manual_qty10 As Label
    Friend WithEvents lblOverview_parts_prod_manual_qty9 As Label
    Friend WithEvents lblOverview_parts_prod_manual_qty8 As Label
End Class
