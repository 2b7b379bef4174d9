Imports DevExpress.XtraReports.UI

Partial Public Class fensavo_report_production_report_detailed
    Inherits DevExpress.XtraReports.UI.XtraReport

    Friend WithEvents XrTableCell26 As XRTableCell
    Friend WithEvents GroupFooter1 As GroupFooterBand
    Friend WithEvents GroupFooterOeeSummary As GroupFooterBand
    Friend WithEvents XrLine12 As XRLine
    Friend WithEvents XrTable1 As XRTable
    Friend WithEvents XrTableRow1 As XRTableRow
    Friend WithEvents XrTableCell1 As XRTableCell
    Friend WithEvents XrTableCell2 As XRTableCell
    Friend WithEvents XrTableCell3 As XRTableCell
    Friend WithEvents XrTableCell8 As XRTableCell
    Friend WithEvents lblOeeSum As XRLabel
    Friend WithEvents XrTable5 As XRTable
    Friend WithEvents XrTableRow5 As XRTableRow
    Friend WithEvents XrTableCell10 As XRTableCell
    Friend WithEvents XrTableCell11 As XRTableCell
    Friend WithEvents XrTableCell12 As XRTableCell
    Friend WithEvents XrTableCell13 As XRTableCell
    Friend WithEvents lblProducedQuantityHeader As XRLabel
    Friend WithEvents XrLine13 As XRLine
    Friend WithEvents lblProductionDataHeader As XRLabel
    Friend WithEvents XrLine14 As XRLine
    Friend WithEvents ghOeePartDataHeader As GroupHeaderBand
    Friend WithEvents XrLine16 As XRLine
    Friend WithEvents lblOeePartDataHeader As XRLabel
    Friend WithEvents DetailReportStopTimeNoProd As DetailReportBand
    Friend WithEvents Detail7 As DetailBand
    Friend WithEvents ghStopReasonNotProdTimeHeader As GroupHeaderBand
    Friend WithEvents XrLine17 As XRLine
    Friend WithEvents lblStopReasonNoProductionHeader As XRLabel
    Friend WithEvents ghStopReasonNoProdTme As GroupHeaderBand
    Friend WithEvents XrLabel26 As XRLabel
    Friend WithEvents XrLabel27 As XRLabel
    Friend WithEvents XrLabel28 As XRLabel
    Friend WithEvents XrLabel29 As XRLabel
    Friend WithEvents ghStopReasonNoProdTimeHeaders As GroupHeaderBand
    Friend WithEvents lblStop_reason_no_prod As XRLabel
    Friend WithEvents lblStop_group_no_prod As XRLabel
    Friend WithEvents lblStop_time_min_no_prod As XRLabel
    Friend WithEvents XrLine18 As XRLine
    Friend WithEvents XrLine11 As XRLine
    Friend WithEvents lblMachineOverview As XRLabel
    Friend WithEvents ghStopReasonHeader As GroupHeaderBand
    Friend WithEvents lblStopReasonHeader As XRLabel
    Friend WithEvents XrLine15 As XRLine
    Friend WithEvents lblProduction_time_speed_loss As XRLabel
    Friend WithEvents XrLabel20 As XRLabel
    Friend WithEvents cfCalculated_stop_time As CalculatedField
    Friend WithEvents cfCalculated_stop_time2 As CalculatedField
    Friend WithEvents cfCalculated_stop_time3 As CalculatedField
    Friend WithEvents cfCalculated_run_time As CalculatedField
    Friend WithEvents DetailReportSpeedLoss As DetailReportBand
    Friend WithEvents Detail8 As DetailBand
    Friend WithEvents GroupHeader1 As GroupHeaderBand
    Friend WithEvents XrLine19 As XRLine
    Friend WithEvents lblStopReasonSpeedLossHeader As XRLabel
    Friend WithEvents GroupHeader2 As GroupHeaderBand
    Friend WithEvents lblStopReasonSpeedLoss As XRLabel
    Friend WithEvents lblStopTypeSpeedLoss As XRLabel
    Friend WithEvents lblStopTimeSpeedLoss As XRLabel
    Friend WithEvents lblStopPercentSpeedLoss As XRLabel
    Friend WithEvents lblProductionPercentSpeedLoss As XRLabel
    Friend WithEvents XrLine20 As XRLine
End Class
