Imports DevExpress.XtraCharts
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraSpreadsheet.Commands
Imports Google.Apis.Drive.v3.Data
Imports Newtonsoft.Json.Linq
Imports Okuma.ToolDataSystem.ToolInventorySystem
Imports OpcLabs.BaseLib
Imports OpcLabs.EasyOpc.UA.OperationModel

Partial Public Class frmClient
    Inherits XtraForm

    ''' <summary>
    ''' WithEvents lets handlers in this class bind to these controls with Handles clauses. Removing
    ''' it from a field turns any such clause into a compile error.
    ''' </summary>
    Friend WithEvents cmbOverview_dep As ComboBox
    Friend WithEvents btnHist_scroll_up As Button
    Friend WithEvents btnHist_scroll_down As Button
    Friend WithEvents btnOverview_show_dep As Button
    Friend WithEvents tabpHist_per_hour As TabPage
    ''' <summary>
    ''' Each hour row is a panel plus seven labels, one for each header label head1 to head7, and
    ''' all of them share the row's number suffix.
    ''' </summary>
    Friend WithEvents pnlHist_per_hour1 As Panel
    Friend WithEvents lblHist_per_hour_machine_eff1 As Label
    Friend WithEvents lblHist_per_hour_r_time1 As Label
    Friend WithEvents lblHist_per_hour_number_of_stop1 As Label
    Friend WithEvents lblHist_per_hour_c_time1 As Label
    Friend WithEvents lblHist_per_hour_s_time1 As Label
    Friend WithEvents lblHist_per_hour_cycles1 As Label
    Friend WithEvents lblHist_per_hour_hour1 As Label
    Friend WithEvents Panel2 As Panel
    Friend WithEvents lblHist_per_hour_head7 As Label
    Friend WithEvents lblHist_per_hour_head5 As Label
    Friend WithEvents lblHist_per_hour_head6 As Label
    Friend WithEvents lblHist_per_hour_head4 As Label
    Friend WithEvents lblHist_per_hour_head3 As Label
    Friend WithEvents lblHist_per_hour_head2 As Label
    Friend WithEvents lblHist_per_hour_head1 As Label
    Friend WithEvents gpbHistory_per_hour_head As GroupBox
    Friend WithEvents picHistory_per_hour As PictureBox
    Friend WithEvents lblHist_per_hour As Label
    ''' <summary>
    ''' Rows are told apart only by their numeric suffix, so a row's labels must keep the same
    ''' number as its panel.
    ''' </summary>
    Friend WithEvents pnlHist_per_hour20 As Panel
    Friend WithEvents lblHist_per_hour_machine_eff20 As Label
    Friend WithEvents lblHist_per_hour_r_time20 As Label
    Friend WithEvents lblHist_per_hour_number_of_stop20 As Label
    Friend WithEvents lblHist_per_hour_c_time20 As Label
    Friend WithEvents lblHist_per_hour_s_time20 As Label
    Friend WithEvents lblHist_per_hour_cycles20 As Label
    Friend WithEvents lblHist_per_hour_hour20 As Label
    Friend WithEvents pnlHist_per_hour19 As Panel
    Friend WithEvents lblHist_per_hour_machine_eff19 As Label
    Friend WithEvents lblHist_per_hour_r_time19 As Label
    Friend WithEvents lblHist_per_hour_number_of_stop19 As Label
    Friend WithEvents lblHist_per_hour_c_time19 As Label
    Friend WithEvents lblHist_per_hour_s_time19 As Label
    Friend WithEvents lblHist_per_hour_cycles19 As Label
    Friend WithEvents lblHist_per_hour_hour19 As Label
    Friend WithEvents pnlHist_per_hour18 As Panel
    Friend WithEvents lblHist_per_hour_machine_eff18 As Label
    Friend WithEvents lblHist_per_hour_r_time18 As Label
    Friend WithEvents lblHist_per_hour_number_of_stop18 As Label
End Class
