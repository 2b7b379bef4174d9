' Holds the designer-declared controls of a DevExpress XtraReport, a set of table cells and one
' label, along with two private fields for report state; the Imports lets members of SharedSubs be
' used without qualification.
Imports dratenex.fensavo.SharedSubs
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class fensavo_report_data_machine_hour_3
    Inherits DevExpress.XtraReports.UI.XtraReport

    'Required by the Report Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each cell is declared WithEvents, so a method with a Handles clause naming the cell can
    ''' receive that cell's events.
    ''' </summary>
    Private WithEvents XrTableCell21 As DevExpress.XtraReports.UI.XRTableCell
    Private WithEvents XrTableCell22 As DevExpress.XtraReports.UI.XRTableCell
    Private WithEvents XrTableCell23 As DevExpress.XtraReports.UI.XRTableCell
    Private WithEvents XrTableCell24 As DevExpress.XtraReports.UI.XRTableCell
    Private WithEvents XrTableCell25 As DevExpress.XtraReports.UI.XRTableCell
    Private WithEvents XrTableCell26 As DevExpress.XtraReports.UI.XRTableCell
    Private WithEvents XrTableCell10 As DevExpress.XtraReports.UI.XRTableCell
    Private WithEvents XrTableCell11 As DevExpress.XtraReports.UI.XRTableCell
    Private WithEvents XrTableCell2 As DevExpress.XtraReports.UI.XRTableCell
    Private WithEvents XrTableCell12 As DevExpress.XtraReports.UI.XRTableCell
    Private WithEvents XrTableCell13 As DevExpress.XtraReports.UI.XRTableCell
    Private WithEvents XrTableCell14 As DevExpress.XtraReports.UI.XRTableCell
    Private WithEvents XrTableCell15 As DevExpress.XtraReports.UI.XRTableCell
    Private WithEvents XrTableCell16 As DevExpress.XtraReports.UI.XRTableCell
    Private WithEvents XrTableCell17 As DevExpress.XtraReports.UI.XRTableCell
    Private WithEvents XrTableCell18 As DevExpress.XtraReports.UI.XRTableCell
    Private WithEvents XrTableCell27 As DevExpress.XtraReports.UI.XRTableCell
    Private WithEvents XrTableCell28 As DevExpress.XtraReports.UI.XRTableCell
    Private WithEvents XrTableCell29 As DevExpress.XtraReports.UI.XRTableCell
    Private WithEvents XrTableCell30 As DevExpress.XtraReports.UI.XRTableCell
    Private WithEvents XrTableCell31 As DevExpress.XtraReports.UI.XRTableCell
    ''' <summary>
    ''' Unlike the cells, this label is Friend, so other code in the same assembly can reach it, for
    ''' example to set its text.
    ''' </summary>
    Friend WithEvents lblPart_summation_label As DevExpress.XtraReports.UI.XRLabel

    ''' <summary>
    ''' A Dim at class level makes this a private field, and it stays False until something sets it.
    ''' </summary>
    Dim bolShow_extra_information As Boolean

    ''' <summary>
    ''' It has no initializer, so it holds Nothing until assigned.
    ''' </summary>
    Dim group_id As String

End Class
