Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraCharts

Partial Public Class fensavo_report_data_machine_hour_3
    Inherits DevExpress.XtraReports.UI.XtraReport

    Friend WithEvents lblReal_p_report As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblReal_oee_report As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblReal_oee As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrTable9 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow9 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents T0_Avg As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents m_avg As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents p_avg As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents q_avg As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents oee_avg As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents lblSum_average As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrTable10 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow10 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents cellPerformance_loss As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cfSort_A As DevExpress.XtraReports.UI.CalculatedField
    Friend WithEvents cfSort_P As DevExpress.XtraReports.UI.CalculatedField
    Friend WithEvents cfSort_Q As DevExpress.XtraReports.UI.CalculatedField
    Friend WithEvents cfSort_OEE As DevExpress.XtraReports.UI.CalculatedField
    Friend WithEvents XrPictureBox1 As DevExpress.XtraReports.UI.XRPictureBox
    Friend WithEvents cfScrapWithoutExludedScrap As DevExpress.XtraReports.UI.CalculatedField
    Friend WithEvents cfScrapHoursMinusExludedScrap As DevExpress.XtraReports.UI.CalculatedField
    Friend WithEvents ghSorting_sum As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents XrLine6 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents lblSummation_label As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel6 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents gfSorting_sum As DevExpress.XtraReports.UI.GroupFooterBand
    Friend WithEvents XrTable11 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow11 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTable12 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow12 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrLine5 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLabel9 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel10 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel11 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblA_loss_part_summation As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel13 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel14 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrTable13 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow13 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents T0_part_summation_avg As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents M_part_summation_avg As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents P_part_summation_avg As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Q_part_summation_avg As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Oee_part_summation_avg As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents lblPart_summation_average As DevExpress.XtraReports.UI.XRLabel
End Class
