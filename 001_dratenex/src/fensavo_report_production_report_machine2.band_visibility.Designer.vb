Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraCharts
Imports dotnetCHARTING
Imports DevExpress.XtraCharts.Native

Partial Public Class fensavo_report_production_report_machine2
    Inherits DevExpress.XtraReports.UI.XtraReport

    ''' <summary>
    ''' These fields are declared WithEvents because the Handles clauses below can only attach to
    ''' WithEvents fields.
    ''' </summary>
    Friend WithEvents GroupHeader9 As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents lblShift_information As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents ghShift_information As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents ghShft_headers As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents drParts_summary As DevExpress.XtraReports.UI.DetailReportBand
    Friend WithEvents Detail8 As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents ghParts_header As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents lblPart_summary As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents ghParts_row_headers As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents lblParts As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblPart_desc As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblAvailable_time As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblRun_time As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblAverage_speed_alt_unit As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents ghParts_information As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents XrLabel7 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel8 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel9 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel10 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel12 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents GroupHeader8 As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents XrTable13 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow13 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell16 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell30 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell31 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell33 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell5 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTable12 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow12 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents lblShift_shift As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents lblAvailable_time_h As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents lblRun_time_h As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents lblShift_average_speed As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents lblShift_average_speed_8h As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents GroupFooter2 As DevExpress.XtraReports.UI.GroupFooterBand
    Friend WithEvents GroupFooter3 As DevExpress.XtraReports.UI.GroupFooterBand
    Friend WithEvents XrTable14 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow14 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents cellSum As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell8 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell10 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell11 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell12 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrLine4 As DevExpress.XtraReports.UI.XRLine

    ''' <summary>
    ''' Each BeforePrint handler maps one band to one flag. Setting e.Cancel to True suppresses that
    ''' band and everything nested in it. The handler never sets Cancel back to False, so a True
    ''' flag simply leaves the band to print as it normally would.
    ''' </summary>
    Private Sub drParts_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles drParts.BeforePrint
        If bolShow_parts_production = False Then e.Cancel = True

    End Sub

    Private Sub drEfficiency_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles drEfficiency.BeforePrint
        If bolShow_efficiency_production = False Then e.Cancel = True
    End Sub

    Private Sub drDeviations_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles drDeviations.BeforePrint
        If bolShow_n_top_deviations = False Then e.Cancel = True
    End Sub

    ''' <summary>
    ''' The MTBF band is driven by bolShow_statistics_production, not by a flag named after MTBF.
    ''' </summary>
    Private Sub drMTBF_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles drMTBF.BeforePrint
        If bolShow_statistics_production = False Then e.Cancel = True
    End Sub

    Private Sub drScrap_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles drScrap.BeforePrint
        If bolShow_n_scrap_reasons = False Then e.Cancel = True
    End Sub


    ''' <summary>
    ''' This shift band is driven by bolShow_shift_alternative. Check that flag, not a shift-named
    ''' one, when the shift table does not appear.
    ''' </summary>
    Private Sub drShift_infortmation_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles drShift_infortmation.BeforePrint
        If bolShow_shift_alternative = False Then e.Cancel = True
    End Sub

    ''' <summary>
    ''' The parts summary band uses bolShow_parts_alternative, while drParts uses
    ''' bolShow_parts_production. The two parts sections can be switched on independently.
    ''' </summary>
    Private Sub drParts_summary_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles drParts_summary.BeforePrint
        If bolShow_parts_alternative = False Then e.Cancel = True
    End Sub


End Class
