Imports DevExpress.XtraCharts.Wizard
Imports DevExpress.XtraReports
Imports DevExpress.XtraReports.UI
Imports DevExpress.DataAccess.Sql
Imports Bugsnag
Imports System.Drawing.Drawing2D
Imports DevExpress.XtraCharts
Imports DevExpress.XtraCharts.Native
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraPrinting.Drawing
Imports DevExpress.Utils
Imports System.ComponentModel
Imports DevExpress.XtraPivotGrid

Partial Public Class fensavo_report_data_machine_hour_3
    Inherits DevExpress.XtraReports.UI.XtraReport

    'NOTE: The following procedure is required by the report designer
    'It can be modified using the report designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim XrSummary1 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary2 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary8 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary13 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary9 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary10 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary15 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary16 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary29 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary33 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary36 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary37 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fensavo_report_data_machine_hour_3))
        Dim XrSummary31 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim xrSummary5 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim xrSummary6 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim xrSummary7 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim xrSummary11 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim xrSummary4 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary46 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary45 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary44 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary43 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary42 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary41 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary49 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary50 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary39 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary52 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary53 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary3 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary54 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary51 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        '
        'XrLabel5
        '
        Me.XrLabel5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'shift_footer
        '
        Me.shift_footer.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblPerformance_loss_shift, Me.XrTable1, Me.XrTable5, Me.XrLabel3})
        Me.shift_footer.HeightF = 44.16665!
        Me.shift_footer.KeepTogether = True
        Me.shift_footer.Name = "shift_footer"
        '
        'lblPerformance_loss_shift
        '
        Me.lblPerformance_loss_shift.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "sumSum([performance_loss_stop_time] / [sum_man_qty] )")})
        Me.lblPerformance_loss_shift.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPerformance_loss_shift.LocationFloat = New DevExpress.Utils.PointFloat(252.6478!, 25.0!)
        Me.lblPerformance_loss_shift.Name = "lblPerformance_loss_shift"
        Me.lblPerformance_loss_shift.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblPerformance_loss_shift.SizeF = New System.Drawing.SizeF(86.74734!, 19.16665!)
        Me.lblPerformance_loss_shift.StylePriority.UseFont = False
        Me.lblPerformance_loss_shift.StylePriority.UseTextAlignment = False
        XrSummary1.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.lblPerformance_loss_shift.Summary = XrSummary1
        Me.lblPerformance_loss_shift.Text = "cellSum_target_qty"
        Me.lblPerformance_loss_shift.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.lblPerformance_loss_shift.TextFormatString = "{0:0.00}"
        '
        'XrTable1
        '
        Me.XrTable1.LocationFloat = New DevExpress.Utils.PointFloat(165.9002!, 0.0!)
        Me.XrTable1.Name = "XrTable1"
        Me.XrTable1.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow1})
        Me.XrTable1.SizeF = New System.Drawing.SizeF(693.9784!, 25.0!)
        '
        'XrTableRow1
        '
        Me.XrTableRow1.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell3, Me.XrTableCell4, Me.XrTableCell5, Me.XrTableCell6, Me.XrTableCell7, Me.XrTableCell8, Me.XrTableCell9, Me.XrTableCell10})
        Me.XrTableRow1.Name = "XrTableRow1"
        Me.XrTableRow1.Weight = 1.0R
        '
        'XrTableCell3
        '
        Me.XrTableCell3.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "sumSum([earned_hours] / [sum_man_qty])")})
        Me.XrTableCell3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell3.Name = "XrTableCell3"
        Me.XrTableCell3.StylePriority.UseFont = False
        Me.XrTableCell3.StylePriority.UseTextAlignment = False
        XrSummary2.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrTableCell3.Summary = XrSummary2
        Me.XrTableCell3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.XrTableCell3.TextFormatString = "{0:0.00}"
        Me.XrTableCell3.Weight = 1.0R
        '
        'XrTableCell4
        '
        Me.XrTableCell4.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "sumSum([run_time_hours] / [sum_man_qty])")})
        Me.XrTableCell4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell4.Name = "XrTableCell4"
        Me.XrTableCell4.StylePriority.UseFont = False
        Me.XrTableCell4.StylePriority.UseTextAlignment = False
        XrSummary8.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrTableCell4.Summary = XrSummary8
        Me.XrTableCell4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.XrTableCell4.TextFormatString = "{0:0.00}"
        Me.XrTableCell4.Weight = 1.0R
        '
        'XrTableCell5
        '
        Me.XrTableCell5.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "sumSum([cfReal_stop_time] / [sum_man_qty])")})
        Me.XrTableCell5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell5.Name = "XrTableCell5"
        Me.XrTableCell5.StylePriority.UseFont = False
        Me.XrTableCell5.StylePriority.UseTextAlignment = False
        XrSummary13.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrTableCell5.Summary = XrSummary13
        Me.XrTableCell5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.XrTableCell5.TextFormatString = "{0:0.00}"
        Me.XrTableCell5.Weight = 1.0R
        '
        'XrTableCell6
        '
        Me.XrTableCell6.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "sumSum([cfPlan_prod_time] / [sum_man_qty])")})
        Me.XrTableCell6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell6.Name = "XrTableCell6"
        Me.XrTableCell6.StylePriority.UseFont = False
        Me.XrTableCell6.StylePriority.UseTextAlignment = False
        XrSummary9.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrTableCell6.Summary = XrSummary9
        Me.XrTableCell6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.XrTableCell6.TextFormatString = "{0:0.00}"
        Me.XrTableCell6.Weight = 1.0R
        '
        'XrTableCell7
        '
        Me.XrTableCell7.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "Iif( sumsum([cfPlan_prod_time])<>0 , sumsum([earned_hours] / [sum_man_qty])  /  sumsum([cfPl" & _
                    "an_prod_time] / [sum_man_qty]), 0)")})
        Me.XrTableCell7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell7.Name = "XrTableCell7"
        Me.XrTableCell7.StylePriority.UseFont = False
        Me.XrTableCell7.StylePriority.UseTextAlignment = False
        XrSummary10.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrTableCell7.Summary = XrSummary10
        Me.XrTableCell7.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.XrTableCell7.TextFormatString = "{0:0.00}"
        Me.XrTableCell7.Weight = 1.0R
        '
        'XrTableCell8
        '
        Me.XrTableCell8.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "sumSum([non_scheduled_hours] / [sum_man_qty])")})
        Me.XrTableCell8.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell8.Name = "XrTableCell8"
        Me.XrTableCell8.StylePriority.UseFont = False
        Me.XrTableCell8.StylePriority.UseTextAlignment = False
        XrSummary15.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrTableCell8.Summary = XrSummary15
        Me.XrTableCell8.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.XrTableCell8.TextFormatString = "{0:0.00}"
        Me.XrTableCell8.Weight = 1.0R
        '
        'XrTableCell9
        '
        Me.XrTableCell9.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "sumSum([non_production_hours] / [sum_man_qty])")})
        Me.XrTableCell9.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell9.Name = "XrTableCell9"
        Me.XrTableCell9.StylePriority.UseFont = False
        Me.XrTableCell9.StylePriority.UseTextAlignment = False
        XrSummary16.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrTableCell9.Summary = XrSummary16
        Me.XrTableCell9.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.XrTableCell9.TextFormatString = "{0:0.00}"
        Me.XrTableCell9.Weight = 1.0R
        '
        'XrTableCell10
        '
        Me.XrTableCell10.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "sumSum(([scrap_hours]-[scrap_hours_excluded_from_oee]) / [sum_man_qty])")})
        Me.XrTableCell10.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell10.Name = "XrTableCell10"
        Me.XrTableCell10.StylePriority.UseFont = False
        Me.XrTableCell10.StylePriority.UseTextAlignment = False
        XrSummary29.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrTableCell10.Summary = XrSummary29
        Me.XrTableCell10.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.XrTableCell10.TextFormatString = "{0:0.00}"
        Me.XrTableCell10.Weight = 1.0R
        '
        'XrTable5
        '
        Me.XrTable5.LocationFloat = New DevExpress.Utils.PointFloat(907.7028!, 0.0!)
        Me.XrTable5.Name = "XrTable5"
        Me.XrTable5.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow5})
        Me.XrTable5.SizeF = New System.Drawing.SizeF(191.2966!, 25.0!)
        '
        'XrTableRow5
        '
        Me.XrTableRow5.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.cellM1, Me.cellP1, Me.cellQ1, Me.XrTableCell11})
        Me.XrTableRow5.Name = "XrTableRow5"
        Me.XrTableRow5.Weight = 1.0R
        '
        'cellM1
        '
        Me.cellM1.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "Iif(sumSum([cfPlan_prod_time]) <> 0, (sumSum([cfReal_run_time]) / sumSum([cfPlan_prod_tim" & _
                    "e])) ,0) * 100")})
        Me.cellM1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellM1.Name = "cellM1"
        Me.cellM1.StylePriority.UseFont = False
        Me.cellM1.StylePriority.UseTextAlignment = False
        XrSummary33.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.cellM1.Summary = XrSummary33
        Me.cellM1.Text = "cellM1"
        Me.cellM1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.cellM1.TextFormatString = "{0:0.0}"
        Me.cellM1.Weight = 1.0R
        '
        'cellP1
        '
        Me.cellP1.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "Iif(sumSum([cfPerformance_loss]) > 0, (sumSum([earned_hours]) + sumSum([scrap_hours]))/" & _
                    "sumSum([cfPerformance_loss]), 0) * 100")})
        Me.cellP1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellP1.Name = "cellP1"
        Me.cellP1.StylePriority.UseFont = False
        Me.cellP1.StylePriority.UseTextAlignment = False
        XrSummary36.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.cellP1.Summary = XrSummary36
        Me.cellP1.Text = "cellP1"
        Me.cellP1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.cellP1.TextFormatString = "{0:0.0}"
        Me.cellP1.Weight = 1.0R
        '
        'cellQ1
        '
        Me.cellQ1.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "Iif(sumsum([earned_hours]) + sumsum([cfScrapHoursMinusExludedScrap]) > 0, (sumsum([earn" & _
                    "ed_hours]) / (sumsum([earned_hours]) + sumsum([cfScrapHoursMinusExludedScrap]))),0) " & Global.Microsoft.VisualBasic.ChrW(10) & "* 100" & Global.Microsoft.VisualBasic.ChrW(10))})
        Me.cellQ1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellQ1.Name = "cellQ1"
        Me.cellQ1.StylePriority.UseFont = False
        Me.cellQ1.StylePriority.UseTextAlignment = False
        XrSummary37.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.cellQ1.Summary = XrSummary37
        Me.cellQ1.Text = "cellQ1"
        Me.cellQ1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.cellQ1.TextFormatString = "{0:0.0}"
        Me.cellQ1.Weight = 1.0R
        '
        'XrTableCell11
        '
        Me.XrTableCell11.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", resources.GetString("XrTableCell11.ExpressionBindings"))})
        Me.XrTableCell11.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell11.Name = "XrTableCell11"
        Me.XrTableCell11.StylePriority.UseFont = False
        Me.XrTableCell11.StylePriority.UseTextAlignment = False
        XrSummary31.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrTableCell11.Summary = XrSummary31
        Me.XrTableCell11.Text = "XrTableCell11"
        Me.XrTableCell11.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.XrTableCell11.TextFormatString = "{0:0.0}"
        Me.XrTableCell11.Weight = 1.0R
        '
        'XrLabel3
        '
        Me.XrLabel3.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[shift]")})
        Me.XrLabel3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.XrLabel3.LocationFloat = New DevExpress.Utils.PointFloat(61.13325!, 0.0!)
        Me.XrLabel3.Name = "XrLabel3"
        Me.XrLabel3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel3.SizeF = New System.Drawing.SizeF(104.767!, 25.0!)
        Me.XrLabel3.StylePriority.UseFont = False
        Me.XrLabel3.StylePriority.UseTextAlignment = False
        Me.XrLabel3.Text = "XrLabel3"
        Me.XrLabel3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'ReportFooter
        '
        Me.ReportFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblSum_average, Me.XrTable9, Me.lblReal_oee_report, Me.lblReal_p_report, Me.lblPerformance_loss_report, Me.cellReport_diff_qty, Me.cellReport_target_qty, Me.cellReport_good_qty, Me.XrLine2, Me.XrTable3, Me.lblSum, Me.XrTable6})
        Me.ReportFooter.HeightF = 80.52!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'lblSum_average
        '
        Me.lblSum_average.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSum_average.LocationFloat = New DevExpress.Utils.PointFloat(3.178914E-05!, 46.33331!)
        Me.lblSum_average.Name = "lblSum_average"
        Me.lblSum_average.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblSum_average.SizeF = New System.Drawing.SizeF(165.8996!, 25.0!)
        Me.lblSum_average.StylePriority.UseFont = False
        Me.lblSum_average.StylePriority.UseTextAlignment = False
        Me.lblSum_average.Text = "lblSum_average"
        Me.lblSum_average.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTable9
        '
        Me.XrTable9.LocationFloat = New DevExpress.Utils.PointFloat(859.8779!, 46.33334!)
        Me.XrTable9.Name = "XrTable9"
        Me.XrTable9.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow9})
        Me.XrTable9.SizeF = New System.Drawing.SizeF(239.1212!, 19.16669!)
        '
        'XrTableRow9
        '
        Me.XrTableRow9.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.T0_Avg, Me.m_avg, Me.p_avg, Me.q_avg, Me.oee_avg})
        Me.XrTableRow9.Name = "XrTableRow9"
        Me.XrTableRow9.Weight = 0.76666778564453125R
        '
        'T0_Avg
        '
        Me.T0_Avg.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T0_Avg.Name = "T0_Avg"
        Me.T0_Avg.StylePriority.UseFont = False
        Me.T0_Avg.StylePriority.UseTextAlignment = False
        xrSummary5.FormatString = "{0:0.0}"
        xrSummary5.Func = DevExpress.XtraReports.UI.SummaryFunc.Custom
        xrSummary5.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.T0_Avg.Summary = xrSummary5
        Me.T0_Avg.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.T0_Avg.Weight = 1.0R
        '
        'm_avg
        '
        Me.m_avg.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.m_avg.Name = "m_avg"
        Me.m_avg.StylePriority.UseFont = False
        Me.m_avg.StylePriority.UseTextAlignment = False
        xrSummary6.Func = DevExpress.XtraReports.UI.SummaryFunc.Custom
        xrSummary6.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.m_avg.Summary = xrSummary6
        Me.m_avg.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.m_avg.TextFormatString = "{0:0.0}"
        Me.m_avg.Weight = 1.0R
        '
        'p_avg
        '
        Me.p_avg.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.p_avg.Name = "p_avg"
        Me.p_avg.StylePriority.UseFont = False
        Me.p_avg.StylePriority.UseTextAlignment = False
        xrSummary7.Func = DevExpress.XtraReports.UI.SummaryFunc.Custom
        xrSummary7.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.p_avg.Summary = xrSummary7
        Me.p_avg.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.p_avg.TextFormatString = "{0:0.0}"
        Me.p_avg.Weight = 1.0R
        '
        'q_avg
        '
        Me.q_avg.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.q_avg.Name = "q_avg"
        Me.q_avg.StylePriority.UseFont = False
        Me.q_avg.StylePriority.UseTextAlignment = False
        xrSummary11.Func = DevExpress.XtraReports.UI.SummaryFunc.Custom
        xrSummary11.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.q_avg.Summary = xrSummary11
        Me.q_avg.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.q_avg.TextFormatString = "{0:0.0}"
        Me.q_avg.Weight = 1.0R
        '
        'oee_avg
        '
        Me.oee_avg.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oee_avg.Name = "oee_avg"
        Me.oee_avg.StylePriority.UseFont = False
        Me.oee_avg.StylePriority.UseTextAlignment = False
        xrSummary4.Func = DevExpress.XtraReports.UI.SummaryFunc.Custom
        xrSummary4.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.oee_avg.Summary = xrSummary4
        Me.oee_avg.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.oee_avg.TextFormatString = "{0:0.0}"
        Me.oee_avg.Weight = 1.0R
        '
        'lblReal_oee_report
        '
        Me.lblReal_oee_report.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", resources.GetString("lblReal_oee_report.ExpressionBindings"))})
        Me.lblReal_oee_report.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.lblReal_oee_report.LocationFloat = New DevExpress.Utils.PointFloat(1051.175!, 27.16668!)
        Me.lblReal_oee_report.Name = "lblReal_oee_report"
        Me.lblReal_oee_report.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblReal_oee_report.SizeF = New System.Drawing.SizeF(47.82416!, 19.16665!)
        Me.lblReal_oee_report.StylePriority.UseFont = False
        Me.lblReal_oee_report.StylePriority.UseTextAlignment = False
        XrSummary46.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.lblReal_oee_report.Summary = XrSummary46
        Me.lblReal_oee_report.Text = "cellSum_target_qty"
        Me.lblReal_oee_report.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.lblReal_oee_report.TextFormatString = "{0:(0.0)}"
        Me.lblReal_oee_report.Visible = False
        '
        'lblReal_p_report
        '
        Me.lblReal_p_report.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "Iif(sumSum([cfPerformance_loss]) > 0, (sumSum([earned_hours]) + sumSum([scrap_hours]))/" & _
                    "sumSum([cfPerformance_loss]), 0) * 100")})
        Me.lblReal_p_report.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblReal_p_report.LocationFloat = New DevExpress.Utils.PointFloat(955.5266!, 27.16668!)
        Me.lblReal_p_report.Name = "lblReal_p_report"
        Me.lblReal_p_report.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblReal_p_report.SizeF = New System.Drawing.SizeF(47.82416!, 19.16665!)
        Me.lblReal_p_report.StylePriority.UseFont = False
        Me.lblReal_p_report.StylePriority.UseTextAlignment = False
        XrSummary45.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.lblReal_p_report.Summary = XrSummary45
        Me.lblReal_p_report.Text = "cellSum_target_qty"
        Me.lblReal_p_report.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.lblReal_p_report.TextFormatString = "{0:(0.0)}"
        Me.lblReal_p_report.Visible = False
        '
        'lblPerformance_loss_report
        '
        Me.lblPerformance_loss_report.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "sumSum([performance_loss_stop_time] / [sum_man_qty])")})
        Me.lblPerformance_loss_report.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPerformance_loss_report.LocationFloat = New DevExpress.Utils.PointFloat(252.6475!, 27.16668!)
        Me.lblPerformance_loss_report.Name = "lblPerformance_loss_report"
        Me.lblPerformance_loss_report.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblPerformance_loss_report.SizeF = New System.Drawing.SizeF(86.74734!, 19.16665!)
        Me.lblPerformance_loss_report.StylePriority.UseFont = False
        Me.lblPerformance_loss_report.StylePriority.UseTextAlignment = False
        XrSummary44.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.lblPerformance_loss_report.Summary = XrSummary44
        Me.lblPerformance_loss_report.Text = "cellSum_target_qty"
        Me.lblPerformance_loss_report.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.lblPerformance_loss_report.TextFormatString = "{0:0.00}"
        '
        'cellReport_diff_qty
        '
        Me.cellReport_diff_qty.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "sumSum([cfDiff_qty] / [sum_man_qty])")})
        Me.cellReport_diff_qty.Font = New System.Drawing.Font("Arial", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellReport_diff_qty.LocationFloat = New DevExpress.Utils.PointFloat(512.8894!, 27.16668!)
        Me.cellReport_diff_qty.Name = "cellReport_diff_qty"
        Me.cellReport_diff_qty.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellReport_diff_qty.SizeF = New System.Drawing.SizeF(86.74728!, 19.16665!)
        Me.cellReport_diff_qty.StylePriority.UseFont = False
        Me.cellReport_diff_qty.StylePriority.UseTextAlignment = False
        XrSummary43.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.cellReport_diff_qty.Summary = XrSummary43
        Me.cellReport_diff_qty.Text = "cellSum_diff_qty"
        Me.cellReport_diff_qty.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.cellReport_diff_qty.TextFormatString = "{0:0.00}"
        Me.cellReport_diff_qty.Visible = False
        '
        'cellReport_target_qty
        '
        Me.cellReport_target_qty.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "sumSum([target_qty] / [sum_man_qty])")})
        Me.cellReport_target_qty.Font = New System.Drawing.Font("Arial", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellReport_target_qty.LocationFloat = New DevExpress.Utils.PointFloat(426.1423!, 27.16668!)
        Me.cellReport_target_qty.Name = "cellReport_target_qty"
        Me.cellReport_target_qty.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellReport_target_qty.SizeF = New System.Drawing.SizeF(86.74734!, 19.16665!)
        Me.cellReport_target_qty.StylePriority.UseFont = False
        Me.cellReport_target_qty.StylePriority.UseTextAlignment = False
        XrSummary42.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.cellReport_target_qty.Summary = XrSummary42
        Me.cellReport_target_qty.Text = "cellSum_target_qty"
        Me.cellReport_target_qty.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.cellReport_target_qty.TextFormatString = "{0:0.00}"
        Me.cellReport_target_qty.Visible = False
        '
        'cellReport_good_qty
        '
        Me.cellReport_good_qty.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "sumSum([good_qty] / [sum_man_qty])")})
        Me.cellReport_good_qty.Font = New System.Drawing.Font("Arial", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellReport_good_qty.LocationFloat = New DevExpress.Utils.PointFloat(339.395!, 27.16668!)
        Me.cellReport_good_qty.Name = "cellReport_good_qty"
        Me.cellReport_good_qty.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellReport_good_qty.SizeF = New System.Drawing.SizeF(86.74734!, 19.16665!)
        Me.cellReport_good_qty.StylePriority.UseFont = False
        Me.cellReport_good_qty.StylePriority.UseTextAlignment = False
        XrSummary41.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.cellReport_good_qty.Summary = XrSummary41
        Me.cellReport_good_qty.Text = "cellSum_target_qty"
        Me.cellReport_good_qty.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.cellReport_good_qty.TextFormatString = "{0:0.00}"
        Me.cellReport_good_qty.Visible = False
        '
        'XrLine2
        '
        Me.XrLine2.LineWidth = 2.0!
        Me.XrLine2.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrLine2.Name = "XrLine2"
        Me.XrLine2.SizeF = New System.Drawing.SizeF(1109.0!, 2.166684!)
        '
        'XrTable3
        '
        Me.XrTable3.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTable3.LocationFloat = New DevExpress.Utils.PointFloat(176.3171!, 2.166684!)
        Me.XrTable3.Name = "XrTable3"
        Me.XrTable3.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow3})
        Me.XrTable3.SizeF = New System.Drawing.SizeF(683.5618!, 25.0!)
        Me.XrTable3.StylePriority.UseFont = False
        '
        'XrTableRow3
        '
        Me.XrTableRow3.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.cellSum_earned_hours, Me.cellSum_run_time, Me.cellSum_stop_time, Me.cellSum_plan_prod, Me.cellSum_earned_plan, Me.cellSum_non_scheduled, Me.cellSum_non_prod, Me.cellSum_scrap})
        Me.XrTableRow3.Name = "XrTableRow3"
        Me.XrTableRow3.Weight = 1.0R
        '
        'cellSum_earned_hours
        '
        Me.cellSum_earned_hours.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "sumSum([earned_hours] / [sum_man_qty])")})
        Me.cellSum_earned_hours.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellSum_earned_hours.Name = "cellSum_earned_hours"
        Me.cellSum_earned_hours.StylePriority.UseFont = False
        Me.cellSum_earned_hours.StylePriority.UseTextAlignment = False
        XrSummary49.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.cellSum_earned_hours.Summary = XrSummary49
        Me.cellSum_earned_hours.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.cellSum_earned_hours.TextFormatString = "{0:0.00}"
        Me.cellSum_earned_hours.Weight = 0.87991919891252037R
        '
        'cellSum_run_time
        '
        Me.cellSum_run_time.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "sumSum([run_time_hours] / [sum_man_qty])")})
        Me.cellSum_run_time.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellSum_run_time.Name = "cellSum_run_time"
        Me.cellSum_run_time.StylePriority.UseFont = False
        Me.cellSum_run_time.StylePriority.UseTextAlignment = False
        XrSummary50.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.cellSum_run_time.Summary = XrSummary50
        Me.cellSum_run_time.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.cellSum_run_time.TextFormatString = "{0:0.00}"
        Me.cellSum_run_time.Weight = 1.0R
        '
        'cellSum_stop_time
        '
        Me.cellSum_stop_time.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "sumSum([cfReal_stop_time] / [sum_man_qty])")})
        Me.cellSum_stop_time.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellSum_stop_time.Name = "cellSum_stop_time"
        Me.cellSum_stop_time.StylePriority.UseFont = False
        Me.cellSum_stop_time.StylePriority.UseTextAlignment = False
        XrSummary39.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.cellSum_stop_time.Summary = XrSummary39
        Me.cellSum_stop_time.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.cellSum_stop_time.TextFormatString = "{0:0.00}"
        Me.cellSum_stop_time.Weight = 1.0R
        '
        'cellSum_plan_prod
        '
        Me.cellSum_plan_prod.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "sumSum([cfPlan_prod_time] / [sum_man_qty])")})
        Me.cellSum_plan_prod.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellSum_plan_prod.Name = "cellSum_plan_prod"
        Me.cellSum_plan_prod.StylePriority.UseFont = False
        Me.cellSum_plan_prod.StylePriority.UseTextAlignment = False
        XrSummary52.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.cellSum_plan_prod.Summary = XrSummary52
        Me.cellSum_plan_prod.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.cellSum_plan_prod.TextFormatString = "{0:0.00}"
        Me.cellSum_plan_prod.Weight = 1.0R
        '
        'cellSum_earned_plan
        '
        Me.cellSum_earned_plan.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "Iif( sumsum([cfPlan_prod_time])<>0 , sumsum([earned_hours] / [sum_man_qty])  /  sumsum([cfPl" & _
                    "an_prod_time] / [sum_man_qty]), 0)")})
        Me.cellSum_earned_plan.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellSum_earned_plan.Name = "cellSum_earned_plan"
        Me.cellSum_earned_plan.StylePriority.UseFont = False
        Me.cellSum_earned_plan.StylePriority.UseTextAlignment = False
        XrSummary53.FormatString = "{0:0.00}"
        XrSummary53.Func = DevExpress.XtraReports.UI.SummaryFunc.Custom
        XrSummary53.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.cellSum_earned_plan.Summary = XrSummary53
        Me.cellSum_earned_plan.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.cellSum_earned_plan.Weight = 1.0R
        '
        'cellSum_non_scheduled
        '
        Me.cellSum_non_scheduled.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "sumSum([non_scheduled_hours] / [sum_man_qty])")})
        Me.cellSum_non_scheduled.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellSum_non_scheduled.Name = "cellSum_non_scheduled"
        Me.cellSum_non_scheduled.StylePriority.UseFont = False
        Me.cellSum_non_scheduled.StylePriority.UseTextAlignment = False
        XrSummary3.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.cellSum_non_scheduled.Summary = XrSummary3
        Me.cellSum_non_scheduled.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.cellSum_non_scheduled.TextFormatString = "{0:0.00}"
        Me.cellSum_non_scheduled.Weight = 1.0R
        '
        'cellSum_non_prod
        '
        Me.cellSum_non_prod.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "sumSum([non_production_hours] / [sum_man_qty])")})
        Me.cellSum_non_prod.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellSum_non_prod.Name = "cellSum_non_prod"
        Me.cellSum_non_prod.StylePriority.UseFont = False
        Me.cellSum_non_prod.StylePriority.UseTextAlignment = False
        XrSummary54.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.cellSum_non_prod.Summary = XrSummary54
        Me.cellSum_non_prod.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.cellSum_non_prod.TextFormatString = "{0:0.00}"
        Me.cellSum_non_prod.Weight = 1.0R
        '
        'cellSum_scrap
        '
        Me.cellSum_scrap.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "sumSum(([scrap_hours]-[scrap_hours_excluded_from_oee]) / [sum_man_qty])")})
        Me.cellSum_scrap.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellSum_scrap.Name = "cellSum_scrap"
        Me.cellSum_scrap.StylePriority.UseFont = False
        Me.cellSum_scrap.StylePriority.UseTextAlignment = False
        XrSummary51.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.cellSum_scrap.Summary = XrSummary51
        Me.cellSum_scrap.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.cellSum_scrap.TextFormatString = "{0:0.00}"
        Me.cellSum_scrap.Weight = 1.0R
        '
        'lblSum
        '
        Me.lblSum.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSum.LocationFloat = New DevExpress.Utils.PointFloat(3.178914E-05!, 2.166684!)
        Me.lblSum.Name = "lblSum"
        Me.lblSum.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblSum.SizeF = New System.Drawing.SizeF(176.317!, 25.0!)
        Me.lblSum.StylePriority.UseFont = False
        Me.lblSum.StylePriority.UseTextAlignment = False
        Me.lblSum.Text = "Summa/beräknade värden"
        Me.lblSum.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTable6
        '
        Me.XrTable6.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTable6.LocationFloat = New DevExpress.Utils.PointFloat(859.8788!, 2.166684!)
        Me.XrTable6.Name = "XrTable6"
        Me.XrTable6.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow6})
        Me.XrTable6.SizeF = New System.Drawing.SizeF(239.1208!, 25.0!)
        Me.XrTable6.StylePriority.UseFont = False
        '
        'XrTableRow6
        '
        Me.XrTableRow6.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.cellT0_rep, Me.cellM_rep, Me.cellP_rep, Me.cellQ_rep, Me.cellOEE_rep})
        Me.XrTableRow6.Name = "XrTableRow6"
        Me.XrTableRow6.Weight = 1.0R
        '
        'cellT0_rep
        '
        Me.cellT0_rep.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "Iif(sumAvg([all_report_seconds]) * sumsum([machine_counter])<> 0, " & Global.Microsoft.VisualBasic.ChrW(10) & "sumsum([cfReal_run_time]) / ((sumAvg([al" & _
                    "l_report_seconds]) * sumsum([machine_counter]))/3600)" & Global.Microsoft.VisualBasic.ChrW(10) & ", " & _
                    "0) * 100" & Global.Microsoft.VisualBasic.ChrW(10) & "  ")})
    End Sub

End Class
