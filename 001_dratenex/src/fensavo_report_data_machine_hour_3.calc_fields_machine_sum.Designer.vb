Partial Class fensavo_report_data_machine_hour_3
    Inherits DevExpress.XtraReports.UI.XtraReport

    'VARNING: Den här proceduren krävs av Designern.
    'Ändra den med Utformningen.
    'Ändra den inte i kodredigeringsprogrammet.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fensavo_report_data_machine_hour_3))
        Dim XrSummary8 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary9 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary10 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary11 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary12 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary13 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary14 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary15 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary16 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary17 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary18 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary19 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary20 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary21 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary22 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary23 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary24 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary25 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary26 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary27 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary28 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary29 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary30 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary31 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        '
        'cellT0_rep
        '
        Me.cellT0_rep.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellT0_rep.Name = "cellT0_rep"
        Me.cellT0_rep.StylePriority.UseFont = False
        Me.cellT0_rep.StylePriority.UseTextAlignment = False
        XrSummary8.FormatString = "{0:0.0}"
        XrSummary8.Func = DevExpress.XtraReports.UI.SummaryFunc.Avg
        XrSummary8.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.cellT0_rep.Summary = XrSummary8
        Me.cellT0_rep.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.cellT0_rep.Weight = 1.0R
        '
        'cellM_rep
        '
        Me.cellM_rep.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "Iif(sumsum([cfPlan_prod_time]) <> 0, (sumsum([cfReal_run_time]) / sumsum([cfPlan_prod_time]" &
                    "))  ,0) * 100")})
        Me.cellM_rep.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellM_rep.Name = "cellM_rep"
        Me.cellM_rep.StylePriority.UseFont = False
        Me.cellM_rep.StylePriority.UseTextAlignment = False
        XrSummary9.Func = DevExpress.XtraReports.UI.SummaryFunc.Avg
        XrSummary9.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.cellM_rep.Summary = XrSummary9
        Me.cellM_rep.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.cellM_rep.TextFormatString = "{0:0.0}"
        Me.cellM_rep.Weight = 1.0R
        '
        'cellP_rep
        '
        Me.cellP_rep.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "Iif(sumsum([cfPerformance_loss]) > 0, (sumsum([earned_hours]) + sumsum([scrap_hours]) - s" &
                    "umsum([a_max_100_correction_value]))/sumsum([cfPerformance_loss]), 0) * 100")})
        Me.cellP_rep.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellP_rep.Name = "cellP_rep"
        Me.cellP_rep.StylePriority.UseFont = False
        Me.cellP_rep.StylePriority.UseTextAlignment = False
        XrSummary10.Func = DevExpress.XtraReports.UI.SummaryFunc.Avg
        XrSummary10.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.cellP_rep.Summary = XrSummary10
        Me.cellP_rep.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.cellP_rep.TextFormatString = "{0:0.0}"
        Me.cellP_rep.Weight = 1.0R
        '
        'cellQ_rep
        '
        Me.cellQ_rep.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "Iif(sumsum([earned_hours]) + sumsum([cfScrapHoursMinusExludedScrap]) > 0, (sumsum([ear" &
                    "ned_hours]) / (sumsum([earned_hours]) + sumsum([cfScrapHoursMinusExludedScrap]))" &
                    "),0) " & Global.Microsoft.VisualBasic.ChrW(10) & "* 100" & Global.Microsoft.VisualBasic.ChrW(10))})
        Me.cellQ_rep.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellQ_rep.Name = "cellQ_rep"
        Me.cellQ_rep.StylePriority.UseFont = False
        Me.cellQ_rep.StylePriority.UseTextAlignment = False
        XrSummary11.Func = DevExpress.XtraReports.UI.SummaryFunc.Avg
        XrSummary11.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.cellQ_rep.Summary = XrSummary11
        Me.cellQ_rep.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.cellQ_rep.TextFormatString = "{0:0.0}"
        Me.cellQ_rep.Weight = 1.0R
        '
        'cellOEE_rep
        '
        Me.cellOEE_rep.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", resources.GetString("cellOEE_rep.ExpressionBindings"))})
        Me.cellOEE_rep.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellOEE_rep.Name = "cellOEE_rep"
        Me.cellOEE_rep.StylePriority.UseFont = False
        Me.cellOEE_rep.StylePriority.UseTextAlignment = False
        XrSummary12.Func = DevExpress.XtraReports.UI.SummaryFunc.Avg
        XrSummary12.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.cellOEE_rep.Summary = XrSummary12
        Me.cellOEE_rep.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.cellOEE_rep.TextFormatString = "{0:0.0}"
        Me.cellOEE_rep.Weight = 1.0R
        '
        'cfEarned_planned
        '
        Me.cfEarned_planned.DataMember = "report_data_machine_hours_view"
        Me.cfEarned_planned.Expression = "Iif( [cfPlan_prod_time]<>0 , [earned_hours]  /  [cfPlan_prod_time], 0)"
        Me.cfEarned_planned.Name = "cfEarned_planned"
        '
        'cfPlan_prod_time
        '
        Me.cfPlan_prod_time.DataMember = "report_data_machine_hours_view"
        Me.cfPlan_prod_time.Expression = " [stop_time_hours] + [run_time_hours]"
        Me.cfPlan_prod_time.Name = "cfPlan_prod_time"
        '
        'cfT0
        '
        Me.cfT0.DataMember = "report_data_machine_hours_view"
        Me.cfT0.Expression = "Iif([cfPlan_prod_time] <> 0, ([run_time_hours]/[cfPlan_prod_time])*100, 0)"
        Me.cfT0.Name = "cfT0"
        '
        'cfOEE
        '
        Me.cfOEE.DataMember = "report_data_machine_hours_view"
        Me.cfOEE.Expression = "Iif([run_time_hours] + [stop_time_hours] = 0, 0, ([cfM] / 100) * ([cfP] / 100) *" &
            " ([cfQ] / 100) * 100) * 1"
        Me.cfOEE.Name = "cfOEE"
        '
        'cfM
        '
        Me.cfM.DataMember = "report_data_machine_hours_view"
        Me.cfM.Expression = "Iif([cfPlan_prod_time] <> 0, ([cfReal_run_time] / [cfPlan_prod_time]) * 100  ,0)"
        Me.cfM.Name = "cfM"
        '
        'cfP
        '
        Me.cfP.DataMember = "report_data_machine_hours_view"
        Me.cfP.Expression = "Iif([cfPerformance_loss] > 0, (([earned_hours] + [scrap_hours])/([cfPerformance_lo" &
            "ss])) * 100,0)"
        Me.cfP.Name = "cfP"
        '
        'cfQ
        '
        Me.cfQ.DataMember = "report_data_machine_hours_view"
        Me.cfQ.Expression = "Iif([earned_hours] > 0, ([earned_hours] / ([earned_hours] + [scrap_hours])) * 100,0" &
            ")"
        Me.cfQ.Name = "cfQ"
        '
        'cfDiff_qty
        '
        Me.cfDiff_qty.DataMember = "report_data_machine_hours_view"
        Me.cfDiff_qty.Expression = "[good_qty]-[target_qty]"
        Me.cfDiff_qty.Name = "cfDiff_qty"
        '
        'cfDiff_time
        '
        Me.cfDiff_time.DataMember = "report_data_machine_hours_view"
        Me.cfDiff_time.Expression = resources.GetString("cfDiff_time.Expression")
        Me.cfDiff_time.Name = "cfDiff_time"
        '
        'cfReport_diff_time
        '
        Me.cfReport_diff_time.DataMember = "report_data_machine_hours_view"
        Me.cfReport_diff_time.Expression = "iif(sum([target_qty]) <> 0, sum([cfDiff_qty])*((sum([run_time_hours])+sum([sto" &
            "p_time_hours]))/sum([target_qty])) , 0)"
        Me.cfReport_diff_time.Name = "cfReport_diff_time"
        '
        'cfReport_diff_time_2
        '
        Me.cfReport_diff_time_2.DataMember = "report_data_machine_hours_view"
        Me.cfReport_diff_time_2.Expression = resources.GetString("cfReport_diff_time_2.Expression")
        Me.cfReport_diff_time_2.Name = "cfReport_diff_time_2"
        '
        'cfPerformance_loss
        '
        Me.cfPerformance_loss.DataMember = "report_data_machine_hours_view"
        Me.cfPerformance_loss.Expression = "[run_time_hours]+[performance_loss_stop_time]"
        Me.cfPerformance_loss.Name = "cfPerformance_loss"
        '
        'cfReal_stop_time
        '
        Me.cfReal_stop_time.DataMember = "report_data_machine_hours_view"
        Me.cfReal_stop_time.Expression = "[stop_time_hours]-[performance_loss_stop_time]"
        Me.cfReal_stop_time.Name = "cfReal_stop_time"
        '
        'cfReal_run_time
        '
        Me.cfReal_run_time.DataMember = "report_data_machine_hours_view"
        Me.cfReal_run_time.Expression = "[run_time_hours]+[performance_loss_stop_time]"
        Me.cfReal_run_time.Name = "cfReal_run_time"
        '
        'shift_header
        '
        Me.shift_header.GroupFields.AddRange(New DevExpress.XtraReports.UI.GroupField() {New DevExpress.XtraReports.UI.GroupField("shift", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending)})
        Me.shift_header.HeightF = 0.0!
        Me.shift_header.Name = "shift_header"
        '
        'GroupFooterBand1
        '
        Me.GroupFooterBand1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable10, Me.lblReal_oee, Me.lblReal_p, Me.XrLabel1, Me.XrTable8, Me.XrLabel2, Me.XrTable7, Me.cellSum_diff_qty, Me.cellSum_target_qty, Me.cellSum_diff_time, Me.cellSum_good_qty})
        Me.GroupFooterBand1.HeightF = 45.9383!
        Me.GroupFooterBand1.Level = 1
        Me.GroupFooterBand1.Name = "GroupFooterBand1"
        '
        'XrTable10
        '
        Me.XrTable10.LocationFloat = New DevExpress.Utils.PointFloat(252.6477!, 19.16669!)
        Me.XrTable10.Name = "XrTable10"
        Me.XrTable10.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow10})
        Me.XrTable10.SizeF = New System.Drawing.SizeF(86.74731!, 19.16669!)
        '
        'XrTableRow10
        '
        Me.XrTableRow10.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.cellPerformance_loss})
        Me.XrTableRow10.Name = "XrTableRow10"
        Me.XrTableRow10.Weight = 0.76666778564453129R
        '
        'cellPerformance_loss
        '
        Me.cellPerformance_loss.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "sumSum([performance_loss_stop_time] / [sum_man_qty])")})
        Me.cellPerformance_loss.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellPerformance_loss.Name = "cellPerformance_loss"
        Me.cellPerformance_loss.StylePriority.UseFont = False
        Me.cellPerformance_loss.StylePriority.UseTextAlignment = False
        XrSummary13.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.cellPerformance_loss.Summary = XrSummary13
        Me.cellPerformance_loss.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.cellPerformance_loss.TextFormatString = "{0:0.00}"
        Me.cellPerformance_loss.Weight = 1.0R
        '
        'lblReal_oee
        '
        Me.lblReal_oee.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", resources.GetString("lblReal_oee.ExpressionBindings"))})
        Me.lblReal_oee.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.lblReal_oee.LocationFloat = New DevExpress.Utils.PointFloat(1051.177!, 19.16669!)
        Me.lblReal_oee.Name = "lblReal_oee"
        Me.lblReal_oee.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblReal_oee.SizeF = New System.Drawing.SizeF(47.82385!, 19.16665!)
        Me.lblReal_oee.StylePriority.UseFont = False
        Me.lblReal_oee.StylePriority.UseTextAlignment = False
        XrSummary14.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.lblReal_oee.Summary = XrSummary14
        Me.lblReal_oee.Text = "cellSum_target_qty"
        Me.lblReal_oee.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.lblReal_oee.TextFormatString = "{0:(0.0)}"
        Me.lblReal_oee.Visible = False
        '
        'lblReal_p
        '
        Me.lblReal_p.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "Iif(sumSum([cfPerformance_loss]) > 0, (sumSum([earned_hours]) + sumSum([scrap_hour" &
                    "s]))/sumSum([cfPerformance_loss]), 0) * 100")})
        Me.lblReal_p.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblReal_p.LocationFloat = New DevExpress.Utils.PointFloat(955.5273!, 19.16669!)
        Me.lblReal_p.Name = "lblReal_p"
        Me.lblReal_p.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblReal_p.SizeF = New System.Drawing.SizeF(47.82385!, 19.16665!)
        Me.lblReal_p.StylePriority.UseFont = False
        Me.lblReal_p.StylePriority.UseTextAlignment = False
        XrSummary15.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.lblReal_p.Summary = XrSummary15
        Me.lblReal_p.Text = "cellSum_target_qty"
        Me.lblReal_p.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.lblReal_p.TextFormatString = "{0:(0.0)}"
        Me.lblReal_p.Visible = False
        '
        'XrLabel1
        '
        Me.XrLabel1.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[group_id]")})
        Me.XrLabel1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel1.LocationFloat = New DevExpress.Utils.PointFloat(9.999954!, 0.0!)
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel1.SizeF = New System.Drawing.SizeF(155.9003!, 19.16669!)
        Me.XrLabel1.StylePriority.UseFont = False
        Me.XrLabel1.StylePriority.UseTextAlignment = False
        Me.XrLabel1.Text = "XrLabel1"
        Me.XrLabel1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTable8
        '
        Me.XrTable8.LocationFloat = New DevExpress.Utils.PointFloat(859.8788!, 0.0!)
        Me.XrTable8.Name = "XrTable8"
        Me.XrTable8.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow8})
        Me.XrTable8.SizeF = New System.Drawing.SizeF(239.1212!, 19.16669!)
        '
        'XrTableRow8
        '
        Me.XrTableRow8.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.cellT0sum_machine, Me.cellMsum_machine, Me.cellPsum_machine, Me.cellQsum_machine, Me.cellOEEsum_machine})
        Me.XrTableRow8.Name = "XrTableRow8"
        Me.XrTableRow8.Weight = 0.76666778564453129R
        '
        'cellT0sum_machine
        '
        Me.cellT0sum_machine.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "Iif(sumAvg([all_report_seconds]) * sumsum([machine_counter])<> 0, " & Global.Microsoft.VisualBasic.ChrW(10) & "sumsum([cfReal_run_time]) / ((sumAvg([all_report_seconds]) * sumsum([machine_counter]" &
                    "))/3600)" & Global.Microsoft.VisualBasic.ChrW(10) & ", 0) * 100" & Global.Microsoft.VisualBasic.ChrW(10) & "  ")})
        Me.cellT0sum_machine.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellT0sum_machine.Name = "cellT0sum_machine"
        Me.cellT0sum_machine.StylePriority.UseFont = False
        Me.cellT0sum_machine.StylePriority.UseTextAlignment = False
        XrSummary16.FormatString = "{0:0.0}"
        XrSummary16.Func = DevExpress.XtraReports.UI.SummaryFunc.Avg
        XrSummary16.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.cellT0sum_machine.Summary = XrSummary16
        Me.cellT0sum_machine.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.cellT0sum_machine.Weight = 1.0R
        '
        'cellMsum_machine
        '
        Me.cellMsum_machine.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "Iif(sumSum([cfPlan_prod_time]) <> 0, (sumSum([cfReal_run_time]) / sumSum([cfPlan_prod" &
                    "_time])) ,0) * 100")})
        Me.cellMsum_machine.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellMsum_machine.Name = "cellMsum_machine"
        Me.cellMsum_machine.StylePriority.UseFont = False
        Me.cellMsum_machine.StylePriority.UseTextAlignment = False
        XrSummary17.Func = DevExpress.XtraReports.UI.SummaryFunc.Avg
        XrSummary17.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.cellMsum_machine.Summary = XrSummary17
        Me.cellMsum_machine.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.cellMsum_machine.TextFormatString = "{0:0.0}"
        Me.cellMsum_machine.Weight = 1.0R
        '
        'cellPsum_machine
        '
        Me.cellPsum_machine.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "Iif(sumSum([cfPerformance_loss]) > 0, (sumSum([earned_hours]) + sumSum([scrap_hou" &
                    "rs]) - sumsum([a_max_100_correction_value]))/sumSum([cfPerformance_loss]), 0) * " &
                    "100")})
        Me.cellPsum_machine.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellPsum_machine.Name = "cellPsum_machine"
        Me.cellPsum_machine.StylePriority.UseFont = False
        Me.cellPsum_machine.StylePriority.UseTextAlignment = False
        XrSummary18.Func = DevExpress.XtraReports.UI.SummaryFunc.Avg
        XrSummary18.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.cellPsum_machine.Summary = XrSummary18
        Me.cellPsum_machine.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.cellPsum_machine.TextFormatString = "{0:0.0}"
        Me.cellPsum_machine.Weight = 1.0R
        '
        'cellQsum_machine
        '
        Me.cellQsum_machine.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "Iif(sumsum([earned_hours]) + sumsum([cfScrapHoursMinusExludedScrap]) > 0, (sum" &
                    "sum([earned_hours]) / (sumsum([earned_hours]) + sumsum([cfScrapHoursMinusExluded" &
                    "Scrap]))),0) * 100")})
        Me.cellQsum_machine.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellQsum_machine.Name = "cellQsum_machine"
        Me.cellQsum_machine.StylePriority.UseFont = False
        Me.cellQsum_machine.StylePriority.UseTextAlignment = False
        XrSummary19.Func = DevExpress.XtraReports.UI.SummaryFunc.Avg
        XrSummary19.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.cellQsum_machine.Summary = XrSummary19
        Me.cellQsum_machine.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.cellQsum_machine.TextFormatString = "{0:0.0}"
        Me.cellQsum_machine.Weight = 1.0R
        '
        'cellOEEsum_machine
        '
        Me.cellOEEsum_machine.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", resources.GetString("cellOEEsum_machine.ExpressionBindings"))})
        Me.cellOEEsum_machine.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellOEEsum_machine.Name = "cellOEEsum_machine"
        Me.cellOEEsum_machine.StylePriority.UseFont = False
        Me.cellOEEsum_machine.StylePriority.UseTextAlignment = False
        XrSummary20.Func = DevExpress.XtraReports.UI.SummaryFunc.Avg
        XrSummary20.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.cellOEEsum_machine.Summary = XrSummary20
        Me.cellOEEsum_machine.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.cellOEEsum_machine.TextFormatString = "{0:0.0}"
        Me.cellOEEsum_machine.Weight = 1.0R
        '
        'XrLabel2
        '
        Me.XrLabel2.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[group_description]")})
        Me.XrLabel2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel2.LocationFloat = New DevExpress.Utils.PointFloat(9.999943!, 19.16669!)
        Me.XrLabel2.Name = "XrLabel2"
        Me.XrLabel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel2.SizeF = New System.Drawing.SizeF(242.6476!, 19.16667!)
        Me.XrLabel2.StylePriority.UseFont = False
        Me.XrLabel2.StylePriority.UseTextAlignment = False
        Me.XrLabel2.Text = "XrLabel2"
        Me.XrLabel2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTable7
        '
        Me.XrTable7.LocationFloat = New DevExpress.Utils.PointFloat(165.9003!, 0.0!)
        Me.XrTable7.Name = "XrTable7"
        Me.XrTable7.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow7})
        Me.XrTable7.SizeF = New System.Drawing.SizeF(693.9785!, 19.16669!)
        '
        'XrTableRow7
        '
        Me.XrTableRow7.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell19, Me.XrTableCell20, Me.XrTableCell21, Me.XrTableCell22, Me.XrTableCell23, Me.XrTableCell24, Me.XrTableCell25, Me.XrTableCell26})
        Me.XrTableRow7.Name = "XrTableRow7"
        Me.XrTableRow7.Weight = 0.76666778564453129R
        '
        'XrTableCell19
        '
        Me.XrTableCell19.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "sumSum([earned_hours] / [sum_man_qty])")})
        Me.XrTableCell19.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell19.Name = "XrTableCell19"
        Me.XrTableCell19.StylePriority.UseFont = False
        Me.XrTableCell19.StylePriority.UseTextAlignment = False
        XrSummary21.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrTableCell19.Summary = XrSummary21
        Me.XrTableCell19.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.XrTableCell19.TextFormatString = "{0:0.00}"
        Me.XrTableCell19.Weight = 1.0R
        '
        'XrTableCell20
        '
        Me.XrTableCell20.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "sumSum([run_time_hours] / [sum_man_qty])")})
        Me.XrTableCell20.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell20.Name = "XrTableCell20"
        Me.XrTableCell20.StylePriority.UseFont = False
        Me.XrTableCell20.StylePriority.UseTextAlignment = False
        XrSummary22.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrTableCell20.Summary = XrSummary22
        Me.XrTableCell20.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.XrTableCell20.TextFormatString = "{0:0.00}"
        Me.XrTableCell20.Weight = 1.0R
        '
        'XrTableCell21
        '
        Me.XrTableCell21.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "sumSum([cfReal_stop_time] / [sum_man_qty])")})
        Me.XrTableCell21.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell21.Name = "XrTableCell21"
        Me.XrTableCell21.StylePriority.UseFont = False
        Me.XrTableCell21.StylePriority.UseTextAlignment = False
        XrSummary23.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrTableCell21.Summary = XrSummary23
        Me.XrTableCell21.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.XrTableCell21.TextFormatString = "{0:0.00}"
        Me.XrTableCell21.Weight = 1.0R
        '
        'XrTableCell22
        '
        Me.XrTableCell22.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "sumSum([cfPlan_prod_time] / [sum_man_qty])")})
        Me.XrTableCell22.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell22.Name = "XrTableCell22"
        Me.XrTableCell22.StylePriority.UseFont = False
        Me.XrTableCell22.StylePriority.UseTextAlignment = False
        XrSummary24.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrTableCell22.Summary = XrSummary24
        Me.XrTableCell22.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.XrTableCell22.TextFormatString = "{0:0.00}"
        Me.XrTableCell22.Weight = 1.0R
        '
        'XrTableCell23
        '
        Me.XrTableCell23.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "Iif( sumsum([cfPlan_prod_time])<>0 , sumsum([earned_hours] / [sum_man_qty])  /  sumsu" &
                    "m([cfPlan_prod_time] / [sum_man_qty]), 0)")})
        Me.XrTableCell23.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell23.Name = "XrTableCell23"
        Me.XrTableCell23.StylePriority.UseFont = False
        Me.XrTableCell23.StylePriority.UseTextAlignment = False
        XrSummary25.FormatString = "{0:0.00}"
        XrSummary25.Func = DevExpress.XtraReports.UI.SummaryFunc.Avg
        XrSummary25.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrTableCell23.Summary = XrSummary25
        Me.XrTableCell23.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.XrTableCell23.Weight = 1.0R
        '
        'XrTableCell24
        '
        Me.XrTableCell24.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "sumSum([non_scheduled_hours] / [sum_man_qty])")})
        Me.XrTableCell24.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell24.Name = "XrTableCell24"
        Me.XrTableCell24.StylePriority.UseFont = False
        Me.XrTableCell24.StylePriority.UseTextAlignment = False
        XrSummary26.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrTableCell24.Summary = XrSummary26
        Me.XrTableCell24.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.XrTableCell24.TextFormatString = "{0:0.00}"
        Me.XrTableCell24.Weight = 1.0R
        '
        'XrTableCell25
        '
        Me.XrTableCell25.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "sumSum([non_production_hours] / [sum_man_qty])")})
        Me.XrTableCell25.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell25.Name = "XrTableCell25"
        Me.XrTableCell25.StylePriority.UseFont = False
        Me.XrTableCell25.StylePriority.UseTextAlignment = False
        XrSummary27.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrTableCell25.Summary = XrSummary27
        Me.XrTableCell25.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.XrTableCell25.TextFormatString = "{0:0.00}"
        Me.XrTableCell25.Weight = 1.0R
        '
        'XrTableCell26
        '
        Me.XrTableCell26.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "sumSum(([scrap_hours]-[scrap_hours_excluded_from_oee]) / [sum_man_qty])")})
        Me.XrTableCell26.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell26.Name = "XrTableCell26"
        Me.XrTableCell26.StylePriority.UseFont = False
        Me.XrTableCell26.StylePriority.UseTextAlignment = False
        XrSummary28.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrTableCell26.Summary = XrSummary28
        Me.XrTableCell26.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.XrTableCell26.TextFormatString = "{0:0.00}"
        Me.XrTableCell26.Weight = 1.0R
        '
        'cellSum_diff_qty
        '
        Me.cellSum_diff_qty.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "sumSum([cfDiff_qty] / [sum_man_qty])")})
        Me.cellSum_diff_qty.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellSum_diff_qty.LocationFloat = New DevExpress.Utils.PointFloat(512.8896!, 19.16669!)
        Me.cellSum_diff_qty.Name = "cellSum_diff_qty"
        Me.cellSum_diff_qty.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellSum_diff_qty.SizeF = New System.Drawing.SizeF(86.74728!, 19.16665!)
        Me.cellSum_diff_qty.StylePriority.UseFont = False
        Me.cellSum_diff_qty.StylePriority.UseTextAlignment = False
        XrSummary29.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.cellSum_diff_qty.Summary = XrSummary29
        Me.cellSum_diff_qty.Text = "cellSum_diff_qty"
        Me.cellSum_diff_qty.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.cellSum_diff_qty.TextFormatString = "{0:0.00}"
        Me.cellSum_diff_qty.Visible = False
        '
        'cellSum_target_qty
        '
        Me.cellSum_target_qty.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "sumSum([target_qty] / [sum_man_qty])")})
        Me.cellSum_target_qty.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellSum_target_qty.LocationFloat = New DevExpress.Utils.PointFloat(426.1424!, 19.16669!)
        Me.cellSum_target_qty.Name = "cellSum_target_qty"
        Me.cellSum_target_qty.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellSum_target_qty.SizeF = New System.Drawing.SizeF(86.74734!, 19.16665!)
        Me.cellSum_target_qty.StylePriority.UseFont = False
        Me.cellSum_target_qty.StylePriority.UseTextAlignment = False
        XrSummary30.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.cellSum_target_qty.Summary = XrSummary30
        Me.cellSum_target_qty.Text = "cellSum_target_qty"
        Me.cellSum_target_qty.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.cellSum_target_qty.TextFormatString = "{0:0.00}"
        Me.cellSum_target_qty.Visible = False
        '
        'cellSum_diff_time
        '
        Me.cellSum_diff_time.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[cfDiff_time] / [sum_man_qty]")})
        Me.cellSum_diff_time.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellSum_diff_time.LocationFloat = New DevExpress.Utils.PointFloat(599.6371!, 19.16669!)
        Me.cellSum_diff_time.Name = "cellSum_diff_time"
        Me.cellSum_diff_time.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellSum_diff_time.SizeF = New System.Drawing.SizeF(86.74719!, 19.16665!)
        Me.cellSum_diff_time.StylePriority.UseFont = False
        Me.cellSum_diff_time.StylePriority.UseTextAlignment = False
        Me.cellSum_diff_time.Text = "cellSum_diff_time"
        Me.cellSum_diff_time.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.cellSum_diff_time.TextFormatString = "{0:0.00}"
        Me.cellSum_diff_time.Visible = False
        '
        'cellSum_good_qty
        '
        Me.cellSum_good_qty.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "sumSum([good_qty] / [sum_man_qty])")})
        Me.cellSum_good_qty.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellSum_good_qty.LocationFloat = New DevExpress.Utils.PointFloat(339.395!, 19.16669!)
        Me.cellSum_good_qty.Name = "cellSum_good_qty"
        Me.cellSum_good_qty.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellSum_good_qty.SizeF = New System.Drawing.SizeF(86.74734!, 19.16665!)
        Me.cellSum_good_qty.StylePriority.UseFont = False
        Me.cellSum_good_qty.StylePriority.UseTextAlignment = False
        XrSummary31.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.cellSum_good_qty.Summary = XrSummary31
        Me.cellSum_good_qty.Text = "cellSum_target_qty"
        Me.cellSum_good_qty.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.cellSum_good_qty.TextFormatString = "{0:0.00}"
        Me.cellSum_good_qty.Visible = False
        '
        'cfSort_A
        '
        Me.cfSort_A.DataMember = "report_data_machine_hours_view"
        Me.cfSort_A.Expression = "Iif(Sum([cfPerformance_loss]) > 0, (Sum([earned_hours]) + Sum([scrap_hours]))/Sum" &
            "([cfPerformance_loss]), 0) * 100"
        Me.cfSort_A.Name = "cfSort_A"
        '
        'cfSort_P
        '
        Me.cfSort_P.DataMember = "report_data_machine_hours_view"
        Me.cfSort_P.Expression = "Iif(Sum([cfPerformance_loss]) > 0, (Sum([earned_hours]) + Sum([scrap_hours]) - s" &
            "um([a_max_100_correction_value]))/Sum([cfPerformance_loss]), 0) * 100"
        Me.cfSort_P.Name = "cfSort_P"
        '
        'cfSort_Q
        '
        Me.cfSort_Q.DataMember = "report_data_machine_hours_view"
        Me.cfSort_Q.Expression = "Iif(sum([earned_hours]) > 0, (sum([earned_hours]) / (sum([earned_hours]) + sum([" &
            "scrap_hours]))),0) * 100"
        Me.cfSort_Q.Name = "cfSort_Q"
        '
        'cfSort_OEE
        '
        Me.cfSort_OEE.DataMember = "report_data_machine_hours_view"
        Me.cfSort_OEE.Expression = resources.GetString("cfSort_OEE.Expression")
        Me.cfSort_OEE.Name = "cfSort_OEE"
        '
        'cfScrapWithoutExludedScrap
        '
        Me.cfScrapWithoutExludedScrap.DataMember = "report_data_machine_hours_view"
        Me.cfScrapWithoutExludedScrap.Expression = "[scrap_hours] "
        Me.cfScrapWithoutExludedScrap.Name = "cfScrapWithoutExludedScrap"
        '
        'cfScrapHoursMinusExludedScrap
        '
        Me.cfScrapHoursMinusExludedScrap.DataMember = "report_data_machine_hours_view"
        Me.cfScrapHoursMinusExludedScrap.Expression = "[scrap_hours]-[scrap_hours_excluded_from_oee]"
        Me.cfScrapHoursMinusExludedScrap.Name = "cfScrapHoursMinusExludedScrap"
        '
        'ghSorting_sum
        '
        Me.ghSorting_sum.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLine6, Me.lblSummation_label, Me.XrLabel6})
        Me.ghSorting_sum.GroupFields.AddRange(New DevExpress.XtraReports.UI.GroupField() {New DevExpress.XtraReports.UI.GroupField("sorting_term", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending)})
        Me.ghSorting_sum.HeightF = 34.66663!
        Me.ghSorting_sum.Level = 2
        Me.ghSorting_sum.Name = "ghSorting_sum"
        Me.ghSorting_sum.Visible = False
        '
        'XrLine6
        '
        Me.XrLine6.LineWidth = 2.0!
        Me.XrLine6.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 32.5833!)
        Me.XrLine6.Name = "XrLine6"
        Me.XrLine6.SizeF = New System.Drawing.SizeF(1109.0!, 2.083336!)
        '
        'lblSummation_label
        '
        Me.lblSummation_label.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lblSummation_label.LocationFloat = New DevExpress.Utils.PointFloat(9.999943!, 13.41661!)
        Me.lblSummation_label.Name = "lblSummation_label"
        Me.lblSummation_label.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblSummation_label.SizeF = New System.Drawing.SizeF(114.8724!, 19.16669!)
        Me.lblSummation_label.StylePriority.UseFont = False
        Me.lblSummation_label.StylePriority.UseTextAlignment = False
        Me.lblSummation_label.Text = "avdelning"
        Me.lblSummation_label.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel6
        '
        Me.XrLabel6.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[sorting_term] + ' - ' + [sorting_description]  ")})
        Me.XrLabel6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.XrLabel6.LocationFloat = New DevExpress.Utils.PointFloat(124.8723!, 13.41661!)
        Me.XrLabel6.Name = "XrLabel6"
        Me.XrLabel6.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel6.SizeF = New System.Drawing.SizeF(551.2697!, 19.16669!)
        Me.XrLabel6.StylePriority.UseFont = False
        Me.XrLabel6.StylePriority.UseTextAlignment = False
        Me.XrLabel6.Text = "XrLabel2"
        Me.XrLabel6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'gfSorting_sum
        '
        Me.gfSorting_sum.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblPart_summation_average, Me.lblPart_summation_label, Me.XrTable13, Me.XrTable11, Me.XrTable12, Me.XrLine5, Me.XrLabel9, Me.XrLabel10, Me.XrLabel11, Me.lblA_loss_part_summation, Me.XrLabel13, Me.XrLabel14})
        Me.gfSorting_sum.HeightF = 73.64197!
        Me.gfSorting_sum.Level = 2
        Me.gfSorting_sum.Name = "gfSorting_sum"
        Me.gfSorting_sum.Visible = False
        '
        'lblPart_summation_average
        '
        Me.lblPart_summation_average.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPart_summation_average.LocationFloat = New DevExpress.Utils.PointFloat(0.00003178914!, 46.33331!)
        Me.lblPart_summation_average.Name = "lblPart_summation_average"
        Me.lblPart_summation_average.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblPart_summation_average.SizeF = New System.Drawing.SizeF(165.8996!, 19.16669!)
        Me.lblPart_summation_average.StylePriority.UseFont = False
        Me.lblPart_summation_average.StylePriority.UseTextAlignment = False
        Me.lblPart_summation_average.Text = "lblSum_average"
        Me.lblPart_summation_average.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblPart_summation_label
        '
        Me.lblPart_summation_label.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPart_summation_label.LocationFloat = New DevExpress.Utils.PointFloat(0.00003178914!, 2.166684!)
        Me.lblPart_summation_label.Name = "lblPart_summation_label"
        Me.lblPart_summation_label.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblPart_summation_label.SizeF = New System.Drawing.SizeF(176.317!, 25.0!)
        Me.lblPart_summation_label.StylePriority.UseFont = False
        Me.lblPart_summation_label.StylePriority.UseTextAlignment = False
        Me.lblPart_summation_label.Text = "delsumma/beräknade värden"
        Me.lblPart_summation_label.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTable13
        '
        Me.XrTable13.LocationFloat = New DevExpress.Utils.PointFloat(859.8779!, 46.33334!)
        Me.XrTable13.Name = "XrTable13"
        Me.XrTable13.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow13})
        Me.XrTable13.SizeF = New System.Drawing.SizeF(239.1212!, 19.16669!)
        '
        'XrTableRow13
        '
        Me.XrTableRow13.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.T0_part_summation_avg, Me.M_part_summation_avg, Me.P_part_summation_avg, Me.Q_part_summation_avg, Me.Oee_part_summation_avg})
        Me.XrTableRow13.Name = "XrTableRow13"
        Me.XrTableRow13.Weight = 0.76666778564453129R
        '
        'T0_part_summation_avg
        '
        Me.T0_part_summation_avg.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "sumCount()")})
    End Sub
End Class
