Partial Class frmetouch
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents ro_panel2 As System.Windows.Forms.Panel
    Friend WithEvents po_panel5 As Panel
    Friend WithEvents po_Panel4 As Panel
    Friend WithEvents po_Panel3 As Panel
    Friend WithEvents po_Panel2 As Panel
    Friend WithEvents po_panel1 As Panel
    Friend WithEvents p_today As Label
    Friend WithEvents p_plan_start_1 As Label
    Friend WithEvents p_plan_start_3 As Label
    Friend WithEvents p_plan_start_5 As Label
    Friend WithEvents lblOrder_coming_goods As Label
    Friend WithEvents lblPlan_goods1 As Label
    Friend WithEvents lblPlan_goods5 As Label
    Friend WithEvents order_down As Button
    Friend WithEvents order_up As Button
    Friend WithEvents p_porder_1 As Label
    Friend WithEvents p_partno_1 As Label
    Friend WithEvents p_planqty_1 As Label
    Friend WithEvents p_porder_2 As Label
    Friend WithEvents p_partno_2 As Label
    Friend WithEvents p_planqty_2 As Label
    Friend WithEvents p_plan_start_2 As Label
    Friend WithEvents lblPlan_goods2 As Label
    Friend WithEvents p_planqty_3 As Label
    Friend WithEvents p_porder_3 As Label
    Friend WithEvents p_partno_3 As Label
    Friend WithEvents lblPlan_goods3 As Label
    Friend WithEvents p_planqty_5 As Label
    Friend WithEvents p_porder_5 As Label
    Friend WithEvents p_partno_5 As Label
    Friend WithEvents r_remainingqty_1 As Label
    Friend WithEvents r_scrapqty_1 As Label
    Friend WithEvents r_runqty_1 As Label
    Friend WithEvents r_planqty_1 As Label
    Friend WithEvents r_porder_1 As Label
    Friend WithEvents r_partno_1 As Label
    Friend WithEvents r_remainingqty_2 As Label
    Friend WithEvents r_scrapqty_2 As Label
    Friend WithEvents r_runqty_2 As Label
    Friend WithEvents r_planqty_2 As Label
    Friend WithEvents r_partno_2 As Label
    Friend WithEvents r_porder_2 As Label
    Friend WithEvents start_torder As Button
    Friend WithEvents stop_torder As Button
End Class
