' Declares the controls of a DevExpress production report: labels for a stop list with part,
' description, stop time and from/to columns, a group footer with stop sums, and a nested detail
' report whose group headers show per-shift percentages, speed and run time. Because the class is
' partial, every field declared here is also visible to the other part of the class. Four Double
' fields give that code room for stop-time and run-time totals.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class fensavo_report_production_report_detailed
    Inherits DevExpress.XtraReports.UI.XtraReport

    'Required by the Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' These are Friend WithEvents fields. Other code in the same assembly can reach them, and
    ''' methods can handle their events through Handles clauses.
    ''' </summary>
    Friend WithEvents lbLStopListPartNo As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblStopListStop_description As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblStopListStopp_time As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblStopListFrom As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblStopListTom As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel105 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel112 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel113 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel114 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel115 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel116 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel117 As DevExpress.XtraReports.UI.XRLabel
    ''' <summary>
    ''' This footer band holds a line and two sum labels for the stop list.
    ''' </summary>
    Friend WithEvents GroupFooter19 As DevExpress.XtraReports.UI.GroupFooterBand
    Friend WithEvents XrLine53 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents lblStop_part_sum As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblStopListSum As DevExpress.XtraReports.UI.XRLabel
    ''' <summary>
    ''' This nested report band has its own detail band and two group headers. This lets the shift
    ''' production data repeat separately from the main rows.
    ''' </summary>
    Friend WithEvents DetailReport2 As DevExpress.XtraReports.UI.DetailReportBand
    Friend WithEvents Detail21 As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents GroupHeader30 As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents lblProductionDataShiftShift As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine54 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine55 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents lblProductionDataShiftTAKPercent As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel132 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine56 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLabel133 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblProductionDataShiftKPercent As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel136 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblProductionDataShiftAPercent As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel138 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblProductionDataShiftTPercent As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblProductionDataShiftSpeed As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel143 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblProductionDataShiftRunTime As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel145 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents GroupHeader31 As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents lblProductionDataShiftHeader As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine57 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLabel118 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel48 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblScarp_hours_excluded_from_q As DevExpress.XtraReports.UI.XRLabel



    ''' <summary>
    ''' A class-level Dim is Private and a Double starts at zero. These values last for the life of
    ''' the report instance and keep running sums across band events unless code resets them.
    ''' </summary>
    Dim stop_time As Double
    Dim total_stop_time As Double
    Dim total_stop_time_excluding_shift0 As Double
    Dim total_run_time As Double

End Class
