' Declares the designer-generated portion of a DevExpress XtraReport partial class, holding its
' labels and a picture box as WithEvents fields plus two public Boolean flags that code outside
' the class can set.
Imports DevExpress.XtraReports.UI

<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class fensavo_report_production_report_work_order
    Inherits DevExpress.XtraReports.UI.XtraReport

    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods attach to these controls' events through Handles clauses.
    ''' </summary>
    Friend WithEvents XrLabel35 As XRLabel
    Friend WithEvents XrLabel36 As XRLabel
    Friend WithEvents lblOverview_planned_quantity As XRLabel
    Friend WithEvents lblTool As XRLabel
    Friend WithEvents XrLabel33 As XRLabel
    Friend WithEvents XrLabel31 As XRLabel
    Friend WithEvents lblProduced_per_hour As XRLabel
    Friend WithEvents lblManning_efficiency As XRLabel
    Friend WithEvents XrLabel47 As XRLabel
    Friend WithEvents XrPictureBox1 As XRPictureBox
    Friend WithEvents lblOverview_planned_runtime As XRLabel
    Friend WithEvents XrLabel45 As XRLabel

    ''' <summary>
    ''' Both public flags start as False until assigned.
    ''' </summary>
    Public bolShowManningData As Boolean
    Public bolShowStopReason As Boolean
End Class
