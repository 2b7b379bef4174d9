Partial Class fensavo_report_data_machine_hour_3
    Inherits DevExpress.XtraReports.UI.XtraReport

    ' NOTE: The following procedure is required by the Report Designer
    ' It can be modified using the Report Designer.  If modified using the
    ' Code Editor, it is likely to be removed by the Report Designer.

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fensavo_report_data_machine_hour_3))
        Dim XrSummary1 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary2 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary3 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary4 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary5 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary6 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary7 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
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
        T0_part_summation_avg.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        T0_part_summation_avg.Name = "T0_part_summation_avg"
        T0_part_summation_avg.StylePriority.UseFont = False
        T0_part_summation_avg.StylePriority.UseTextAlignment = False
        XrSummary1.FormatString = "{0:0.0}"
        XrSummary1.Func = DevExpress.XtraReports.UI.SummaryFunc.Custom
        XrSummary1.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        T0_part_summation_avg.Summary = XrSummary1
        T0_part_summation_avg.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        T0_part_summation_avg.Weight = 1.0R
        '
        'M_part_summation_avg
        '
        M_part_summation_avg.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "sumCount()")})
        M_part_summation_avg.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        M_part_summation_avg.Name = "M_part_summation_avg"
        M_part_summation_avg.StylePriority.UseFont = False
        M_part_summation_avg.StylePriority.UseTextAlignment = False
        XrSummary2.Func = DevExpress.XtraReports.UI.SummaryFunc.Custom
        XrSummary2.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        M_part_summation_avg.Summary = XrSummary2
        M_part_summation_avg.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        M_part_summation_avg.TextFormatString = "{0:0.0}"
        M_part_summation_avg.Weight = 1.0R
        '
        'P_part_summation_avg
        '
        P_part_summation_avg.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "sumCount()")})
        P_part_summation_avg.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        P_part_summation_avg.Name = "P_part_summation_avg"
        P_part_summation_avg.StylePriority.UseFont = False
        P_part_summation_avg.StylePriority.UseTextAlignment = False
        XrSummary3.Func = DevExpress.XtraReports.UI.SummaryFunc.Custom
        XrSummary3.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        P_part_summation_avg.Summary = XrSummary3
        P_part_summation_avg.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        P_part_summation_avg.TextFormatString = "{0:0.0}"
        P_part_summation_avg.Weight = 1.0R
        '
        'Q_part_summation_avg
        '
        Q_part_summation_avg.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "sumCount()")})
        Q_part_summation_avg.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Q_part_summation_avg.Name = "Q_part_summation_avg"
        Q_part_summation_avg.StylePriority.UseFont = False
        Q_part_summation_avg.StylePriority.UseTextAlignment = False
        XrSummary4.Func = DevExpress.XtraReports.UI.SummaryFunc.Custom
        XrSummary4.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Q_part_summation_avg.Summary = XrSummary4
        Q_part_summation_avg.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Q_part_summation_avg.TextFormatString = "{0:0.0}"
        Q_part_summation_avg.Weight = 1.0R
        '
        'Oee_part_summation_avg
        '
        Oee_part_summation_avg.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "sumCount()")})
        Oee_part_summation_avg.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Oee_part_summation_avg.Name = "Oee_part_summation_avg"
        Oee_part_summation_avg.StylePriority.UseFont = False
        Oee_part_summation_avg.StylePriority.UseTextAlignment = False
        XrSummary5.Func = DevExpress.XtraReports.UI.SummaryFunc.Custom
        XrSummary5.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Oee_part_summation_avg.Summary = XrSummary5
        Oee_part_summation_avg.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Oee_part_summation_avg.TextFormatString = "{0:0.0}"
        Oee_part_summation_avg.Weight = 1.0R
        '
        'XrTable11
        '
        XrTable11.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        XrTable11.LocationFloat = New DevExpress.Utils.PointFloat(859.8788!, 2.166684!)
        XrTable11.Name = "XrTable11"
        XrTable11.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {XrTableRow11})
        XrTable11.SizeF = New System.Drawing.SizeF(239.1208!, 25.0!)
        XrTable11.StylePriority.UseFont = False
        '
        'XrTableRow11
        '
        XrTableRow11.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {XrTableCell2, XrTableCell12, XrTableCell13, XrTableCell14, XrTableCell15})
        XrTableRow11.Name = "XrTableRow11"
        XrTableRow11.Weight = 1.0R
        '
        'XrTableCell2
        '
        XrTableCell2.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "Iif(sumAvg([all_report_seconds]) * sumsum([machine_counter])<> 0, " & Global.Microsoft.VisualBasic.ChrW(10) & "sumsum([cfReal_run_time]) / ((sumAvg([all_report_seconds]) * sumsum([machine_counter]))/3600)" & Global.Microsoft.VisualBasic.ChrW(10) & ", 0) * 100" & Global.Microsoft.VisualBasic.ChrW(10) & "  ")})
        XrTableCell2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        XrTableCell2.Name = "XrTableCell2"
        XrTableCell2.StylePriority.UseFont = False
        XrTableCell2.StylePriority.UseTextAlignment = False
        XrSummary6.FormatString = "{0:0.0}"
        XrSummary6.Func = DevExpress.XtraReports.UI.SummaryFunc.Custom
        XrSummary6.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        XrTableCell2.Summary = XrSummary6
        XrTableCell2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        XrTableCell2.Weight = 1.0R
        '
        'XrTableCell12
        '
        XrTableCell12.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "Iif(sumsum([cfPlan_prod_time]) <> 0, (sumsum([cfReal_run_time]) / sumsum([cfPlan_prod_time]))" & Global.Microsoft.VisualBasic.ChrW(160) & " ,0) * 100")})
        XrTableCell12.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        XrTableCell12.Name = "XrTableCell12"
        XrTableCell12.StylePriority.UseFont = False
        XrTableCell12.StylePriority.UseTextAlignment = False
        XrSummary7.Func = DevExpress.XtraReports.UI.SummaryFunc.Custom
        XrSummary7.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        XrTableCell12.Summary = XrSummary7
        XrTableCell12.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        XrTableCell12.TextFormatString = "{0:0.0}"
        XrTableCell12.Weight = 1.0R
        '
        'XrTableCell13
        '
        XrTableCell13.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "Iif(sumsum([cfPerformance_loss]) > 0, (sumsum([earned_hours]) + sumsum([scrap_hours]) - sumsu" & _
                    "m([a_max_100_correction_value]))/sumsum([cfPerformance_loss]), 0) * 100")})
        XrTableCell13.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        XrTableCell13.Name = "XrTableCell13"
        XrTableCell13.StylePriority.UseFont = False
        XrTableCell13.StylePriority.UseTextAlignment = False
        XrSummary8.Func = DevExpress.XtraReports.UI.SummaryFunc.Custom
        XrSummary8.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        XrTableCell13.Summary = XrSummary8
        XrTableCell13.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        XrTableCell13.TextFormatString = "{0:0.0}"
        XrTableCell13.Weight = 1.0R
        '
        'XrTableCell14
        '
        XrTableCell14.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "Iif(sumsum([earned_hours]) + sumsum([cfScrapHoursMinusExludedScrap]) > 0, (sumsum([earne" & _
                    "d_hours]) / (sumsum([earned_hours]) + sumsum([cfScrapHoursMinusExludedScrap])))," & _
                    "0) " & Global.Microsoft.VisualBasic.ChrW(10) & "* 100" & Global.Microsoft.VisualBasic.ChrW(10) & "")})
        XrTableCell14.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        XrTableCell14.Name = "XrTableCell14"
        XrTableCell14.StylePriority.UseFont = False
        XrTableCell14.StylePriority.UseTextAlignment = False
        XrSummary9.Func = DevExpress.XtraReports.UI.SummaryFunc.Custom
        XrSummary9.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        XrTableCell14.Summary = XrSummary9
        XrTableCell14.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        XrTableCell14.TextFormatString = "{0:0.0}"
        XrTableCell14.Weight = 1.0R
        '
        'XrTableCell15
        '
        XrTableCell15.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", resources.GetString("XrTableCell15.ExpressionBindings"))})
        XrTableCell15.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        XrTableCell15.Name = "XrTableCell15"
        XrTableCell15.StylePriority.UseFont = False
        XrTableCell15.StylePriority.UseTextAlignment = False
        XrSummary10.Func = DevExpress.XtraReports.UI.SummaryFunc.Custom
        XrSummary10.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        XrTableCell15.Summary = XrSummary10
        XrTableCell15.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        XrTableCell15.TextFormatString = "{0:0.0}"
        XrTableCell15.Weight = 1.0R
        '
        'XrTable12
        '
        XrTable12.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        XrTable12.LocationFloat = New DevExpress.Utils.PointFloat(176.3171!, 2.166684!)
        XrTable12.Name = "XrTable12"
        XrTable12.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {XrTableRow12})
        XrTable12.SizeF = New System.Drawing.SizeF(683.5618!, 25.0!)
        XrTable12.StylePriority.UseFont = False
        '
        'XrTableRow12
        '
        XrTableRow12.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {XrTableCell16, XrTableCell17, XrTableCell18, XrTableCell27, XrTableCell28, XrTableCell29, XrTableCell30, XrTableCell31})
        XrTableRow12.Name = "XrTableRow12"
        XrTableRow12.Weight = 1.0R
        '
        'XrTableCell16
        '
        XrTableCell16.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "sumSum([earned_hours] / [sum_man_qty])")})
        XrTableCell16.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        XrTableCell16.Name = "XrTableCell16"
        XrTableCell16.StylePriority.UseFont = False
        XrTableCell16.StylePriority.UseTextAlignment = False
        XrSummary11.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        XrTableCell16.Summary = XrSummary11
        XrTableCell16.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        XrTableCell16.TextFormatString = "{0:0.00}"
        XrTableCell16.Weight = 0.87991919891252041R
        '
        'XrTableCell17
        '
        XrTableCell17.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "sumSum([run_time_hours] / [sum_man_qty])")})
        XrTableCell17.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        XrTableCell17.Name = "XrTableCell17"
        XrTableCell17.StylePriority.UseFont = False
        XrTableCell17.StylePriority.UseTextAlignment = False
        XrSummary12.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        XrTableCell17.Summary = XrSummary12
        XrTableCell17.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        XrTableCell17.TextFormatString = "{0:0.00}"
        XrTableCell17.Weight = 1.0R
        '
        'XrTableCell18
        '
        XrTableCell18.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "sumSum([cfReal_stop_time] / [sum_man_qty])")})
        XrTableCell18.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        XrTableCell18.Name = "XrTableCell18"
        XrTableCell18.StylePriority.UseFont = False
        XrTableCell18.StylePriority.UseTextAlignment = False
        XrSummary13.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        XrTableCell18.Summary = XrSummary13
        XrTableCell18.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        XrTableCell18.TextFormatString = "{0:0.00}"
        XrTableCell18.Weight = 1.0R
        '
        'XrTableCell27
        '
        XrTableCell27.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "sumSum([cfPlan_prod_time] / [sum_man_qty])")})
        XrTableCell27.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        XrTableCell27.Name = "XrTableCell27"
        XrTableCell27.StylePriority.UseFont = False
        XrTableCell27.StylePriority.UseTextAlignment = False
        XrSummary14.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        XrTableCell27.Summary = XrSummary14
        XrTableCell27.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        XrTableCell27.TextFormatString = "{0:0.00}"
        XrTableCell27.Weight = 1.0R
        '
        'XrTableCell28
        '
        XrTableCell28.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "Iif( sumsum([cfPlan_prod_time])<>0 , sumsum([earned_hours] / [sum_man_qty]) " & Global.Microsoft.VisualBasic.ChrW(160) & " /" & _
                    "" & Global.Microsoft.VisualBasic.ChrW(160) & " sumsum([cfPlan_prod_time] / [sum_man_qty])," & Global.Microsoft.VisualBasic.ChrW(160) & "0)")})
        XrTableCell28.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        XrTableCell28.Name = "XrTableCell28"
        XrTableCell28.StylePriority.UseFont = False
        XrTableCell28.StylePriority.UseTextAlignment = False
        XrSummary15.FormatString = "{0:0.00}"
        XrSummary15.Func = DevExpress.XtraReports.UI.SummaryFunc.Custom
        XrSummary15.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        XrTableCell28.Summary = XrSummary15
        XrTableCell28.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        XrTableCell28.Weight = 1.0R
        '
        'XrTableCell29
        '
        XrTableCell29.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "sumSum([non_scheduled_hours] / [sum_man_qty])")})
        XrTableCell29.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        XrTableCell29.Name = "XrTableCell29"
        XrTableCell29.StylePriority.UseFont = False
        XrTableCell29.StylePriority.UseTextAlignment = False
        XrSummary16.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        XrTableCell29.Summary = XrSummary16
        XrTableCell29.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        XrTableCell29.TextFormatString = "{0:0.00}"
        XrTableCell29.Weight = 1.0R
        '
        'XrTableCell30
        '
        XrTableCell30.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "sumSum([non_production_hours] / [sum_man_qty])")})
        XrTableCell30.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        XrTableCell30.Name = "XrTableCell30"
        XrTableCell30.StylePriority.UseFont = False
        XrTableCell30.StylePriority.UseTextAlignment = False
        XrSummary17.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        XrTableCell30.Summary = XrSummary17
        XrTableCell30.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        XrTableCell30.TextFormatString = "{0:0.00}"
        XrTableCell30.Weight = 1.0R
        '
        'XrTableCell31
        '
        XrTableCell31.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "sumSum(([scrap_hours]-[scrap_hours_excluded_from_oee]) / [sum_man_qty])")})
        XrTableCell31.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        XrTableCell31.Name = "XrTableCell31"
        XrTableCell31.StylePriority.UseFont = False
        XrTableCell31.StylePriority.UseTextAlignment = False
        XrSummary18.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        XrTableCell31.Summary = XrSummary18
        XrTableCell31.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        XrTableCell31.TextFormatString = "{0:0.00}"
        XrTableCell31.Weight = 1.0R
        '
        'XrLine5
        '
        XrLine5.LineWidth = 2.0!
        XrLine5.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        XrLine5.Name = "XrLine5"
        XrLine5.SizeF = New System.Drawing.SizeF(1109.0!, 2.166684!)
        '
        'XrLabel9
        '
        XrLabel9.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "sumSum([good_qty] / [sum_man_qty])")})
        XrLabel9.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        XrLabel9.LocationFloat = New DevExpress.Utils.PointFloat(339.395!, 27.16668!)
        XrLabel9.Name = "XrLabel9"
        XrLabel9.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        XrLabel9.SizeF = New System.Drawing.SizeF(86.74734!, 19.16665!)
        XrLabel9.StylePriority.UseFont = False
        XrLabel9.StylePriority.UseTextAlignment = False
        XrSummary19.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        XrLabel9.Summary = XrSummary19
        XrLabel9.Text = "cellSum_target_qty"
        XrLabel9.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        XrLabel9.TextFormatString = "{0:0.00}"
        XrLabel9.Visible = False
        '
        'XrLabel10
        '
        XrLabel10.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "sumSum([target_qty] / [sum_man_qty])")})
        XrLabel10.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        XrLabel10.LocationFloat = New DevExpress.Utils.PointFloat(426.1423!, 27.16668!)
        XrLabel10.Name = "XrLabel10"
        XrLabel10.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        XrLabel10.SizeF = New System.Drawing.SizeF(86.74734!, 19.16665!)
        XrLabel10.StylePriority.UseFont = False
        XrLabel10.StylePriority.UseTextAlignment = False
        XrSummary20.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        XrLabel10.Summary = XrSummary20
        XrLabel10.Text = "cellSum_target_qty"
        XrLabel10.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        XrLabel10.TextFormatString = "{0:0.00}"
        XrLabel10.Visible = False
        '
        'XrLabel11
        '
        XrLabel11.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "sumSum([cfDiff_qty] / [sum_man_qty])")})
        XrLabel11.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        XrLabel11.LocationFloat = New DevExpress.Utils.PointFloat(512.8894!, 27.16668!)
        XrLabel11.Name = "XrLabel11"
        XrLabel11.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        XrLabel11.SizeF = New System.Drawing.SizeF(86.74728!, 19.16665!)
        XrLabel11.StylePriority.UseFont = False
        XrLabel11.StylePriority.UseTextAlignment = False
        XrSummary21.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        XrLabel11.Summary = XrSummary21
        XrLabel11.Text = "cellSum_diff_qty"
        XrLabel11.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        XrLabel11.TextFormatString = "{0:0.00}"
        XrLabel11.Visible = False
        '
        'lblA_loss_part_summation
        '
        lblA_loss_part_summation.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "sumSum([performance_loss_stop_time] / [sum_man_qty])")})
        lblA_loss_part_summation.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblA_loss_part_summation.LocationFloat = New DevExpress.Utils.PointFloat(252.6475!, 27.16668!)
        lblA_loss_part_summation.Name = "lblA_loss_part_summation"
        lblA_loss_part_summation.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        lblA_loss_part_summation.SizeF = New System.Drawing.SizeF(86.74734!, 19.16665!)
        lblA_loss_part_summation.StylePriority.UseFont = False
        lblA_loss_part_summation.StylePriority.UseTextAlignment = False
        XrSummary22.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        lblA_loss_part_summation.Summary = XrSummary22
        lblA_loss_part_summation.Text = "cellSum_target_qty"
        lblA_loss_part_summation.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        lblA_loss_part_summation.TextFormatString = "{0:0.00}"
        '
        'XrLabel13
        '
        XrLabel13.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "Iif(sumSum([cfPerformance_loss]) > 0, (sumSum([earned_hours]) + sumSum([scrap_hours]))/sumS" & _
                    "um([cfPerformance_loss]), 0) * 100")})
        XrLabel13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        XrLabel13.LocationFloat = New DevExpress.Utils.PointFloat(955.5266!, 27.16668!)
        XrLabel13.Name = "XrLabel13"
        XrLabel13.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        XrLabel13.SizeF = New System.Drawing.SizeF(47.82416!, 19.16665!)
        XrLabel13.StylePriority.UseFont = False
        XrLabel13.StylePriority.UseTextAlignment = False
        XrSummary23.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        XrLabel13.Summary = XrSummary23
        XrLabel13.Text = "cellSum_target_qty"
        XrLabel13.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        XrLabel13.TextFormatString = "{0:(0.0)}"
        XrLabel13.Visible = False
        '
        'XrLabel14
        '
        XrLabel14.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", resources.GetString("XrLabel14.ExpressionBindings"))})
        XrLabel14.Font = New System.Drawing.Font("Arial", 8.25!)
        XrLabel14.LocationFloat = New DevExpress.Utils.PointFloat(1051.175!, 27.16668!)
        XrLabel14.Name = "XrLabel14"
        XrLabel14.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        XrLabel14.SizeF = New System.Drawing.SizeF(47.82416!, 19.16665!)
        XrLabel14.StylePriority.UseFont = False
        XrLabel14.StylePriority.UseTextAlignment = False
        XrSummary24.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        XrLabel14.Summary = XrSummary24
        XrLabel14.Text = "cellSum_target_qty"
        XrLabel14.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        XrLabel14.TextFormatString = "{0:(0.0)}"
        XrLabel14.Visible = False
        '
        'fensavo_report_data_machine_hour_3
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Detail, TopMargin, BottomMargin, PageHeader, settings, Selection, group_header, shift_footer, ReportFooter, shift_header, GroupFooterBand1, ghSorting_sum, gfSorting_sum})
        Me.CalculatedFields.AddRange(New DevExpress.XtraReports.UI.CalculatedField() {cfEarned_planned, cfPlan_prod_time, cfT0, cfOEE, cfM, cfP, cfQ, cfDiff_qty, cfDiff_time, cfReport_diff_time, cfReport_diff_time_2, cfPerformance_loss, cfReal_stop_time, cfReal_run_time, cfSort_A, cfSort_P, cfSort_Q, cfSort_OEE, cfScrapWithoutExludedScrap, cfScrapHoursMinusExludedScrap})
        Me.DataMember = "report_data_machine_hours_view"
        Me.DataSourceSchema = resources.GetString("$this.DataSourceSchema")
        Me.Landscape = True
        Me.Margins = New System.Drawing.Printing.Margins(30, 30, 30, 33)
        Me.PageHeight = 827
        Me.PageWidth = 1169
        Me.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.ScriptLanguage = DevExpress.XtraReports.ScriptLanguage.VisualBasic
        Me.Version = "20.2"
        CType(XrTable4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(XrTable2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(XrTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(XrTable5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(XrTable9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(XrTable3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(XrTable6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(XrTable10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(XrTable8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(XrTable7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(XrTable13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(XrTable11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(XrTable12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class
