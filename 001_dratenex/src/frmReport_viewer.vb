' Designer-generated partial of a DevExpress report viewer form that declares its controls and the
' private state it shares with the other part of the class. The controls are a tab control with
' pages for a selection grid, a data grid, a chart, two pivot grids with charts in split
' containers, and a comparison chart, plus layout, export, print and grid buttons. The fields hold
' primary and secondary datasets, a selection dictionary, a secondary layout and title, and visual
' range bounds.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmReport_viewer
    Inherits DevExpress.XtraEditors.XtraForm

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes the base Dispose run even when disposing the component container
        ' throws.
        Try
            ' Components are released only on an explicit Dispose call, not during finalization,
            ' and the field stays Nothing when the form owns no container components.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets event handlers bind to these controls through Handles clauses.
    ''' </summary>
    Friend WithEvents tcMain As TabControl
    Friend WithEvents tbpSelection As TabPage
    Friend WithEvents gcSelection As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvSelection As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents tbpGrid As TabPage
    Friend WithEvents tbpChart As TabPage
    Friend WithEvents ccChart As DevExpress.XtraCharts.ChartControl
    Friend WithEvents btnClose As Button
    Friend WithEvents btnExport As Button
    Friend WithEvents cbxLayouts As ComboBox
    Friend WithEvents btnLoad_layout As Button
    Friend WithEvents btnSave_layout As Button
    Friend WithEvents gcGrid As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvGrid As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents btnUpdate_layout As Button
    Friend WithEvents btnChart_wizard As Button
    Friend WithEvents tbpPivotGrid As TabPage
    Friend WithEvents tbpPivotChart As TabPage
    Friend WithEvents pgGrid As DevExpress.XtraPivotGrid.PivotGridControl
    Friend WithEvents btnDelete_layout As Button
    Friend WithEvents PivotGridField1 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField2 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents scPivot_grid_split As SplitContainer
    Friend WithEvents ccPivotChart As DevExpress.XtraCharts.ChartControl
    Friend WithEvents btnPrint As Button
    Friend WithEvents btnHide_grid As Button
    Friend WithEvents btnShow_grid As Button
    Friend WithEvents btnCreate_unbound As Button
    Friend WithEvents tabpSecondaryPivotGrid As TabPage
    Friend WithEvents scPivot_grid_split2 As SplitContainer
    Friend WithEvents ccPivotChart2 As DevExpress.XtraCharts.ChartControl
    Friend WithEvents pgGrid2 As DevExpress.XtraPivotGrid.PivotGridControl
    Friend WithEvents PivotGridField3 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField4 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents tabpPivotGridComparison As TabPage
    Friend WithEvents ccComaprison_chart As DevExpress.XtraCharts.ChartControl

    ''' <summary>
    ''' Nothing here initializes these fields, so reference fields start as Nothing and
    ''' intSecondary_layout starts at zero until assigned.
    ''' </summary>
    Private dsDatasource As DataSet
    Private dsSecondary_datasource As DataSet
    Private dictSelection As Dictionary(Of String, String)
    Private strName As String
    Private intSecondary_layout As Integer
    Private strSecondary_title As String
    ''' <summary>
    ''' One Y range is packed into a PointF of two Single values, while the X bounds are kept as a
    ''' pair of strings.
    ''' </summary>
    Private pfVisual_range_y As PointF
    Private strVisual_range_x_min As String
    Private strVisual_range_x_max As String
    ''' <summary>
    ''' DataTitle is the only public field, so code outside the form can set it directly.
    ''' </summary>
    Public DataTitle As String
End Class
