<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucClient_report_viewer
    Inherits DevExpress.XtraEditors.XtraUserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim ChartControlCommandGalleryItemGroup2DColumn1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DColumn = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DColumn()
        Dim CreateBarChartItem1 As DevExpress.XtraCharts.UI.CreateBarChartItem = New DevExpress.XtraCharts.UI.CreateBarChartItem()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucClient_report_viewer))
        Dim CreateFullStackedBarChartItem1 As DevExpress.XtraCharts.UI.CreateFullStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedBarChartItem()
        Dim CreateSideBySideFullStackedBarChartItem1 As DevExpress.XtraCharts.UI.CreateSideBySideFullStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateSideBySideFullStackedBarChartItem()
        Dim CreateSideBySideStackedBarChartItem1 As DevExpress.XtraCharts.UI.CreateSideBySideStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateSideBySideStackedBarChartItem()
        Dim CreateStackedBarChartItem1 As DevExpress.XtraCharts.UI.CreateStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateStackedBarChartItem()
        Dim ChartControlCommandGalleryItemGroup3DColumn1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DColumn = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DColumn()
        Dim CreateBar3DChartItem1 As DevExpress.XtraCharts.UI.CreateBar3DChartItem = New DevExpress.XtraCharts.UI.CreateBar3DChartItem()
        Dim CreateFullStackedBar3DChartItem1 As DevExpress.XtraCharts.UI.CreateFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedBar3DChartItem()
        Dim CreateManhattanBarChartItem1 As DevExpress.XtraCharts.UI.CreateManhattanBarChartItem = New DevExpress.XtraCharts.UI.CreateManhattanBarChartItem()
        Dim CreateSideBySideFullStackedBar3DChartItem1 As DevExpress.XtraCharts.UI.CreateSideBySideFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateSideBySideFullStackedBar3DChartItem()
        Dim CreateSideBySideStackedBar3DChartItem1 As DevExpress.XtraCharts.UI.CreateSideBySideStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateSideBySideStackedBar3DChartItem()
        Dim CreateStackedBar3DChartItem1 As DevExpress.XtraCharts.UI.CreateStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateStackedBar3DChartItem()
        Dim ChartControlCommandGalleryItemGroupCylinderColumn1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupCylinderColumn = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupCylinderColumn()
        Dim CreateCylinderBar3DChartItem1 As DevExpress.XtraCharts.UI.CreateCylinderBar3DChartItem = New DevExpress.XtraCharts.UI.CreateCylinderBar3DChartItem()
        Dim CreateCylinderFullStackedBar3DChartItem1 As DevExpress.XtraCharts.UI.CreateCylinderFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateCylinderFullStackedBar3DChartItem()
        Dim CreateCylinderManhattanBarChartItem1 As DevExpress.XtraCharts.UI.CreateCylinderManhattanBarChartItem = New DevExpress.XtraCharts.UI.CreateCylinderManhattanBarChartItem()
        Dim CreateCylinderSideBySideFullStackedBar3DChartItem1 As DevExpress.XtraCharts.UI.CreateCylinderSideBySideFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateCylinderSideBySideFullStackedBar3DChartItem()
        Dim CreateCylinderSideBySideStackedBar3DChartItem1 As DevExpress.XtraCharts.UI.CreateCylinderSideBySideStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateCylinderSideBySideStackedBar3DChartItem()
        Dim CreateCylinderStackedBar3DChartItem1 As DevExpress.XtraCharts.UI.CreateCylinderStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateCylinderStackedBar3DChartItem()
        Dim ChartControlCommandGalleryItemGroupConeColumn1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupConeColumn = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupConeColumn()
        Dim CreateConeBar3DChartItem1 As DevExpress.XtraCharts.UI.CreateConeBar3DChartItem = New DevExpress.XtraCharts.UI.CreateConeBar3DChartItem()
        Dim CreateConeFullStackedBar3DChartItem1 As DevExpress.XtraCharts.UI.CreateConeFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateConeFullStackedBar3DChartItem()
        Dim CreateConeManhattanBarChartItem1 As DevExpress.XtraCharts.UI.CreateConeManhattanBarChartItem = New DevExpress.XtraCharts.UI.CreateConeManhattanBarChartItem()
        Dim CreateConeSideBySideFullStackedBar3DChartItem1 As DevExpress.XtraCharts.UI.CreateConeSideBySideFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateConeSideBySideFullStackedBar3DChartItem()
        Dim CreateConeSideBySideStackedBar3DChartItem1 As DevExpress.XtraCharts.UI.CreateConeSideBySideStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateConeSideBySideStackedBar3DChartItem()
        Dim CreateConeStackedBar3DChartItem1 As DevExpress.XtraCharts.UI.CreateConeStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateConeStackedBar3DChartItem()
        Dim ChartControlCommandGalleryItemGroupPyramidColumn1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPyramidColumn = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPyramidColumn()
        Dim CreatePyramidBar3DChartItem1 As DevExpress.XtraCharts.UI.CreatePyramidBar3DChartItem = New DevExpress.XtraCharts.UI.CreatePyramidBar3DChartItem()
        Dim CreatePyramidFullStackedBar3DChartItem1 As DevExpress.XtraCharts.UI.CreatePyramidFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreatePyramidFullStackedBar3DChartItem()
        Dim CreatePyramidManhattanBarChartItem1 As DevExpress.XtraCharts.UI.CreatePyramidManhattanBarChartItem = New DevExpress.XtraCharts.UI.CreatePyramidManhattanBarChartItem()
        Dim CreatePyramidSideBySideFullStackedBar3DChartItem1 As DevExpress.XtraCharts.UI.CreatePyramidSideBySideFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreatePyramidSideBySideFullStackedBar3DChartItem()
        Dim CreatePyramidSideBySideStackedBar3DChartItem1 As DevExpress.XtraCharts.UI.CreatePyramidSideBySideStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreatePyramidSideBySideStackedBar3DChartItem()
        Dim CreatePyramidStackedBar3DChartItem1 As DevExpress.XtraCharts.UI.CreatePyramidStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreatePyramidStackedBar3DChartItem()
        Dim ChartControlCommandGalleryItemGroup2DLine1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DLine = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DLine()
        Dim CreateLineChartItem1 As DevExpress.XtraCharts.UI.CreateLineChartItem = New DevExpress.XtraCharts.UI.CreateLineChartItem()
        Dim CreateFullStackedLineChartItem1 As DevExpress.XtraCharts.UI.CreateFullStackedLineChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedLineChartItem()
        Dim CreateScatterLineChartItem1 As DevExpress.XtraCharts.UI.CreateScatterLineChartItem = New DevExpress.XtraCharts.UI.CreateScatterLineChartItem()
        Dim CreateSplineChartItem1 As DevExpress.XtraCharts.UI.CreateSplineChartItem = New DevExpress.XtraCharts.UI.CreateSplineChartItem()
        Dim CreateStackedLineChartItem1 As DevExpress.XtraCharts.UI.CreateStackedLineChartItem = New DevExpress.XtraCharts.UI.CreateStackedLineChartItem()
        Dim CreateStepLineChartItem1 As DevExpress.XtraCharts.UI.CreateStepLineChartItem = New DevExpress.XtraCharts.UI.CreateStepLineChartItem()
        Dim ChartControlCommandGalleryItemGroup3DLine1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DLine = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DLine()
        Dim CreateLine3DChartItem1 As DevExpress.XtraCharts.UI.CreateLine3DChartItem = New DevExpress.XtraCharts.UI.CreateLine3DChartItem()
        Dim CreateFullStackedLine3DChartItem1 As DevExpress.XtraCharts.UI.CreateFullStackedLine3DChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedLine3DChartItem()
        Dim CreateSpline3DChartItem1 As DevExpress.XtraCharts.UI.CreateSpline3DChartItem = New DevExpress.XtraCharts.UI.CreateSpline3DChartItem()
        Dim CreateStackedLine3DChartItem1 As DevExpress.XtraCharts.UI.CreateStackedLine3DChartItem = New DevExpress.XtraCharts.UI.CreateStackedLine3DChartItem()
        Dim CreateStepLine3DChartItem1 As DevExpress.XtraCharts.UI.CreateStepLine3DChartItem = New DevExpress.XtraCharts.UI.CreateStepLine3DChartItem()
        Dim ChartControlCommandGalleryItemGroup2DPie1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DPie = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DPie()
        Dim CreatePieChartItem1 As DevExpress.XtraCharts.UI.CreatePieChartItem = New DevExpress.XtraCharts.UI.CreatePieChartItem()
        Dim CreateDoughnutChartItem1 As DevExpress.XtraCharts.UI.CreateDoughnutChartItem = New DevExpress.XtraCharts.UI.CreateDoughnutChartItem()
        Dim CreateNestedDoughnutChartItem1 As DevExpress.XtraCharts.UI.CreateNestedDoughnutChartItem = New DevExpress.XtraCharts.UI.CreateNestedDoughnutChartItem()
        Dim ChartControlCommandGalleryItemGroup3DPie1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DPie = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DPie()
        Dim CreatePie3DChartItem1 As DevExpress.XtraCharts.UI.CreatePie3DChartItem = New DevExpress.XtraCharts.UI.CreatePie3DChartItem()
        Dim CreateDoughnut3DChartItem1 As DevExpress.XtraCharts.UI.CreateDoughnut3DChartItem = New DevExpress.XtraCharts.UI.CreateDoughnut3DChartItem()
        Dim ChartControlCommandGalleryItemGroup2DBar1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DBar = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DBar()
        Dim CreateRotatedBarChartItem1 As DevExpress.XtraCharts.UI.CreateRotatedBarChartItem = New DevExpress.XtraCharts.UI.CreateRotatedBarChartItem()
        Dim CreateRotatedFullStackedBarChartItem1 As DevExpress.XtraCharts.UI.CreateRotatedFullStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateRotatedFullStackedBarChartItem()
        Dim CreateRotatedSideBySideFullStackedBarChartItem1 As DevExpress.XtraCharts.UI.CreateRotatedSideBySideFullStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateRotatedSideBySideFullStackedBarChartItem()
        Dim CreateRotatedSideBySideStackedBarChartItem1 As DevExpress.XtraCharts.UI.CreateRotatedSideBySideStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateRotatedSideBySideStackedBarChartItem()
        Dim CreateRotatedStackedBarChartItem1 As DevExpress.XtraCharts.UI.CreateRotatedStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateRotatedStackedBarChartItem()
        Dim ChartControlCommandGalleryItemGroup2DArea1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DArea = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DArea()
        Dim CreateAreaChartItem1 As DevExpress.XtraCharts.UI.CreateAreaChartItem = New DevExpress.XtraCharts.UI.CreateAreaChartItem()
        Dim CreateFullStackedAreaChartItem1 As DevExpress.XtraCharts.UI.CreateFullStackedAreaChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedAreaChartItem()
        Dim CreateFullStackedSplineAreaChartItem1 As DevExpress.XtraCharts.UI.CreateFullStackedSplineAreaChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedSplineAreaChartItem()
        Dim CreateFullStackedStepAreaChartItem1 As DevExpress.XtraCharts.UI.CreateFullStackedStepAreaChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedStepAreaChartItem()
        Dim CreateSplineAreaChartItem1 As DevExpress.XtraCharts.UI.CreateSplineAreaChartItem = New DevExpress.XtraCharts.UI.CreateSplineAreaChartItem()
        Dim CreateStackedAreaChartItem1 As DevExpress.XtraCharts.UI.CreateStackedAreaChartItem = New DevExpress.XtraCharts.UI.CreateStackedAreaChartItem()
        Dim CreateStackedStepAreaChartItem1 As DevExpress.XtraCharts.UI.CreateStackedStepAreaChartItem = New DevExpress.XtraCharts.UI.CreateStackedStepAreaChartItem()
        Dim CreateStackedSplineAreaChartItem1 As DevExpress.XtraCharts.UI.CreateStackedSplineAreaChartItem = New DevExpress.XtraCharts.UI.CreateStackedSplineAreaChartItem()
        Dim CreateStepAreaChartItem1 As DevExpress.XtraCharts.UI.CreateStepAreaChartItem = New DevExpress.XtraCharts.UI.CreateStepAreaChartItem()
        Dim ChartControlCommandGalleryItemGroup3DArea1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DArea = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DArea()
        Dim CreateArea3DChartItem1 As DevExpress.XtraCharts.UI.CreateArea3DChartItem = New DevExpress.XtraCharts.UI.CreateArea3DChartItem()
        Dim CreateFullStackedArea3DChartItem1 As DevExpress.XtraCharts.UI.CreateFullStackedArea3DChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedArea3DChartItem()
        Dim CreateFullStackedSplineArea3DChartItem1 As DevExpress.XtraCharts.UI.CreateFullStackedSplineArea3DChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedSplineArea3DChartItem()
        Dim CreateSplineArea3DChartItem1 As DevExpress.XtraCharts.UI.CreateSplineArea3DChartItem = New DevExpress.XtraCharts.UI.CreateSplineArea3DChartItem()
        Dim CreateStackedArea3DChartItem1 As DevExpress.XtraCharts.UI.CreateStackedArea3DChartItem = New DevExpress.XtraCharts.UI.CreateStackedArea3DChartItem()
        Dim CreateStackedSplineArea3DChartItem1 As DevExpress.XtraCharts.UI.CreateStackedSplineArea3DChartItem = New DevExpress.XtraCharts.UI.CreateStackedSplineArea3DChartItem()
        Dim CreateStepArea3DChartItem1 As DevExpress.XtraCharts.UI.CreateStepArea3DChartItem = New DevExpress.XtraCharts.UI.CreateStepArea3DChartItem()
        Dim ChartControlCommandGalleryItemGroupPoint1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPoint = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPoint()
        Dim CreatePointChartItem1 As DevExpress.XtraCharts.UI.CreatePointChartItem = New DevExpress.XtraCharts.UI.CreatePointChartItem()
        Dim CreateBubbleChartItem1 As DevExpress.XtraCharts.UI.CreateBubbleChartItem = New DevExpress.XtraCharts.UI.CreateBubbleChartItem()
        Dim ChartControlCommandGalleryItemGroupFunnel1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupFunnel = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupFunnel()
        Dim CreateFunnelChartItem1 As DevExpress.XtraCharts.UI.CreateFunnelChartItem = New DevExpress.XtraCharts.UI.CreateFunnelChartItem()
        Dim CreateFunnel3DChartItem1 As DevExpress.XtraCharts.UI.CreateFunnel3DChartItem = New DevExpress.XtraCharts.UI.CreateFunnel3DChartItem()
        Dim ChartControlCommandGalleryItemGroupFinancial1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupFinancial = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupFinancial()
        Dim CreateStockChartItem1 As DevExpress.XtraCharts.UI.CreateStockChartItem = New DevExpress.XtraCharts.UI.CreateStockChartItem()
        Dim CreateCandleStickChartItem1 As DevExpress.XtraCharts.UI.CreateCandleStickChartItem = New DevExpress.XtraCharts.UI.CreateCandleStickChartItem()
        Dim ChartControlCommandGalleryItemGroupRadar1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupRadar = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupRadar()
        Dim CreateRadarPointChartItem1 As DevExpress.XtraCharts.UI.CreateRadarPointChartItem = New DevExpress.XtraCharts.UI.CreateRadarPointChartItem()
        Dim CreateRadarLineChartItem1 As DevExpress.XtraCharts.UI.CreateRadarLineChartItem = New DevExpress.XtraCharts.UI.CreateRadarLineChartItem()
        Dim CreateRadarAreaChartItem1 As DevExpress.XtraCharts.UI.CreateRadarAreaChartItem = New DevExpress.XtraCharts.UI.CreateRadarAreaChartItem()
        Dim CreateRadarRangeAreaChartItem1 As DevExpress.XtraCharts.UI.CreateRadarRangeAreaChartItem = New DevExpress.XtraCharts.UI.CreateRadarRangeAreaChartItem()
        Dim CreateScatterRadarLineChartItem1 As DevExpress.XtraCharts.UI.CreateScatterRadarLineChartItem = New DevExpress.XtraCharts.UI.CreateScatterRadarLineChartItem()
        Dim ChartControlCommandGalleryItemGroupPolar1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPolar = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPolar()
        Dim CreatePolarPointChartItem1 As DevExpress.XtraCharts.UI.CreatePolarPointChartItem = New DevExpress.XtraCharts.UI.CreatePolarPointChartItem()
        Dim CreatePolarLineChartItem1 As DevExpress.XtraCharts.UI.CreatePolarLineChartItem = New DevExpress.XtraCharts.UI.CreatePolarLineChartItem()
        Dim CreatePolarAreaChartItem1 As DevExpress.XtraCharts.UI.CreatePolarAreaChartItem = New DevExpress.XtraCharts.UI.CreatePolarAreaChartItem()
        Dim CreatePolarRangeAreaChartItem1 As DevExpress.XtraCharts.UI.CreatePolarRangeAreaChartItem = New DevExpress.XtraCharts.UI.CreatePolarRangeAreaChartItem()
        Dim CreateScatterPolarLineChartItem1 As DevExpress.XtraCharts.UI.CreateScatterPolarLineChartItem = New DevExpress.XtraCharts.UI.CreateScatterPolarLineChartItem()
        Dim ChartControlCommandGalleryItemGroupRange1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupRange = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupRange()
        Dim CreateRangeBarChartItem1 As DevExpress.XtraCharts.UI.CreateRangeBarChartItem = New DevExpress.XtraCharts.UI.CreateRangeBarChartItem()
        Dim CreateSideBySideRangeBarChartItem1 As DevExpress.XtraCharts.UI.CreateSideBySideRangeBarChartItem = New DevExpress.XtraCharts.UI.CreateSideBySideRangeBarChartItem()
        Dim CreateRangeAreaChartItem1 As DevExpress.XtraCharts.UI.CreateRangeAreaChartItem = New DevExpress.XtraCharts.UI.CreateRangeAreaChartItem()
        Dim CreateRangeArea3DChartItem1 As DevExpress.XtraCharts.UI.CreateRangeArea3DChartItem = New DevExpress.XtraCharts.UI.CreateRangeArea3DChartItem()
        Dim ChartControlCommandGalleryItemGroupGantt1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupGantt = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupGantt()
        Dim CreateGanttChartItem1 As DevExpress.XtraCharts.UI.CreateGanttChartItem = New DevExpress.XtraCharts.UI.CreateGanttChartItem()
        Dim CreateSideBySideGanttChartItem1 As DevExpress.XtraCharts.UI.CreateSideBySideGanttChartItem = New DevExpress.XtraCharts.UI.CreateSideBySideGanttChartItem()
        Dim SkinPaddingEdges1 As DevExpress.Skins.SkinPaddingEdges = New DevExpress.Skins.SkinPaddingEdges()
        Dim SkinPaddingEdges2 As DevExpress.Skins.SkinPaddingEdges = New DevExpress.Skins.SkinPaddingEdges()
        Me.bgwLoad_data = New System.ComponentModel.BackgroundWorker()
        Me.PivotGridField3 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField4 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.scStop_time = New System.Windows.Forms.SplitContainer()
        Me.ccStop_chart = New DevExpress.XtraCharts.ChartControl()
        Me.pgStop_grid = New DevExpress.XtraPivotGrid.PivotGridControl()
        Me.PivotGridField1 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.PivotGridField2 = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.RibbonControl1 = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.CreateBarBaseItem1 = New DevExpress.XtraCharts.UI.CreateBarBaseItem()
        Me.CommandBarGalleryDropDown1 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown(Me.components)
        Me.CreateLineBaseItem1 = New DevExpress.XtraCharts.UI.CreateLineBaseItem()
        Me.CommandBarGalleryDropDown2 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown(Me.components)
        Me.CreatePieBaseItem1 = New DevExpress.XtraCharts.UI.CreatePieBaseItem()
        Me.CommandBarGalleryDropDown3 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown(Me.components)
        Me.CreateRotatedBarBaseItem1 = New DevExpress.XtraCharts.UI.CreateRotatedBarBaseItem()
        Me.CommandBarGalleryDropDown4 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown(Me.components)
        Me.CreateAreaBaseItem1 = New DevExpress.XtraCharts.UI.CreateAreaBaseItem()
        Me.CommandBarGalleryDropDown5 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown(Me.components)
        Me.CreateOtherSeriesTypesBaseItem1 = New DevExpress.XtraCharts.UI.CreateOtherSeriesTypesBaseItem()
        Me.CommandBarGalleryDropDown6 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown(Me.components)
        Me.ChangePaletteGalleryBaseItem1 = New DevExpress.XtraCharts.UI.ChangePaletteGalleryBaseItem()
        Me.CommandBarGalleryDropDown7 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown(Me.components)
        Me.ChangeAppearanceGalleryBaseItem1 = New DevExpress.XtraCharts.UI.ChangeAppearanceGalleryBaseItem()
        Me.RunDesignerChartItem1 = New DevExpress.XtraCharts.UI.RunDesignerChartItem()
        Me.SaveAsTemplateChartItem1 = New DevExpress.XtraCharts.UI.SaveAsTemplateChartItem()
        Me.LoadTemplateChartItem1 = New DevExpress.XtraCharts.UI.LoadTemplateChartItem()
        Me.PrintPreviewChartItem1 = New DevExpress.XtraCharts.UI.PrintPreviewChartItem()
        Me.PrintChartItem1 = New DevExpress.XtraCharts.UI.PrintChartItem()
        Me.CreateExportBaseItem1 = New DevExpress.XtraCharts.UI.CreateExportBaseItem()
        Me.ExportToPDFChartItem1 = New DevExpress.XtraCharts.UI.ExportToPDFChartItem()
        Me.ExportToHTMLChartItem1 = New DevExpress.XtraCharts.UI.ExportToHTMLChartItem()
        Me.ExportToMHTChartItem1 = New DevExpress.XtraCharts.UI.ExportToMHTChartItem()
        Me.ExportToXLSChartItem1 = New DevExpress.XtraCharts.UI.ExportToXLSChartItem()
        Me.ExportToXLSXChartItem1 = New DevExpress.XtraCharts.UI.ExportToXLSXChartItem()
        Me.ExportToRTFChartItem1 = New DevExpress.XtraCharts.UI.ExportToRTFChartItem()
        Me.CreateExportToImageBaseItem1 = New DevExpress.XtraCharts.UI.CreateExportToImageBaseItem()
        Me.ExportToBMPChartItem1 = New DevExpress.XtraCharts.UI.ExportToBMPChartItem()
        Me.ExportToGIFChartItem1 = New DevExpress.XtraCharts.UI.ExportToGIFChartItem()
        Me.ExportToJPEGChartItem1 = New DevExpress.XtraCharts.UI.ExportToJPEGChartItem()
        Me.ExportToPNGChartItem1 = New DevExpress.XtraCharts.UI.ExportToPNGChartItem()
        Me.ExportToTIFFChartItem1 = New DevExpress.XtraCharts.UI.ExportToTIFFChartItem()
        Me.ChartRibbonPageCategory1 = New DevExpress.XtraCharts.UI.ChartRibbonPageCategory()
        Me.CreateChartOtherRibbonPage1 = New DevExpress.XtraCharts.UI.CreateChartOtherRibbonPage()
        Me.ChartPrintExportRibbonPageGroup1 = New DevExpress.XtraCharts.UI.ChartPrintExportRibbonPageGroup()
        Me.ChartBarController1 = New DevExpress.XtraCharts.UI.ChartBarController(Me.components)
        CType(Me.scStop_time, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.scStop_time.Panel1.SuspendLayout()
        Me.scStop_time.Panel2.SuspendLayout()
        Me.scStop_time.SuspendLayout()
        CType(Me.ccStop_chart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pgStop_grid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChartBarController1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PivotGridField3
        '
        Me.PivotGridField3.AreaIndex = 0
        Me.PivotGridField3.Name = "PivotGridField3"
        '
        'PivotGridField4
        '
        Me.PivotGridField4.AreaIndex = 1
        Me.PivotGridField4.Name = "PivotGridField4"
        '
        'scStop_time
        '
        Me.scStop_time.Dock = System.Windows.Forms.DockStyle.Fill
        Me.scStop_time.Location = New System.Drawing.Point(0, 141)
        Me.scStop_time.Name = "scStop_time"
        Me.scStop_time.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'scStop_time.Panel1
        '
        Me.scStop_time.Panel1.Controls.Add(Me.ccStop_chart)
        '
        'scStop_time.Panel2
        '
        Me.scStop_time.Panel2.Controls.Add(Me.pgStop_grid)
        Me.scStop_time.Size = New System.Drawing.Size(1093, 641)
        Me.scStop_time.SplitterDistance = 298
        Me.scStop_time.TabIndex = 2
        '
        'ccStop_chart
        '
        Me.ccStop_chart.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ccStop_chart.Legend.Name = "Default Legend"
        Me.ccStop_chart.Location = New System.Drawing.Point(0, 0)
        Me.ccStop_chart.Name = "ccStop_chart"
        Me.ccStop_chart.SeriesSerializable = New DevExpress.XtraCharts.Series(-1) {}
        Me.ccStop_chart.Size = New System.Drawing.Size(1093, 298)
        Me.ccStop_chart.TabIndex = 2
        '
        'pgStop_grid
        '
        Me.pgStop_grid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pgStop_grid.Fields.AddRange(New DevExpress.XtraPivotGrid.PivotGridField() {Me.PivotGridField1, Me.PivotGridField2})
        Me.pgStop_grid.Location = New System.Drawing.Point(0, 0)
        Me.pgStop_grid.Name = "pgStop_grid"
        Me.pgStop_grid.OptionsChartDataSource.ProvideColumnCustomTotals = True
        Me.pgStop_grid.OptionsChartDataSource.ProvideColumnTotals = True
        Me.pgStop_grid.OptionsChartDataSource.ProvideRowCustomTotals = True
        Me.pgStop_grid.OptionsChartDataSource.ProvideRowGrandTotals = True
        Me.pgStop_grid.OptionsChartDataSource.ProvideRowTotals = True
        Me.pgStop_grid.OptionsChartDataSource.SelectionOnly = False
        Me.pgStop_grid.Size = New System.Drawing.Size(1093, 339)
        Me.pgStop_grid.TabIndex = 1
        '
        'PivotGridField1
        '
        Me.PivotGridField1.AreaIndex = 0
        Me.PivotGridField1.Name = "PivotGridField1"
        '
        'PivotGridField2
        '
        Me.PivotGridField2.AreaIndex = 1
        Me.PivotGridField2.Name = "PivotGridField2"
        '
        'RibbonControl1
        '
        Me.RibbonControl1.ExpandCollapseItem.Id = 0
        Me.RibbonControl1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl1.ExpandCollapseItem, Me.CreateBarBaseItem1, Me.CreateLineBaseItem1, Me.CreatePieBaseItem1, Me.CreateRotatedBarBaseItem1, Me.CreateAreaBaseItem1, Me.CreateOtherSeriesTypesBaseItem1, Me.ChangePaletteGalleryBaseItem1, Me.ChangeAppearanceGalleryBaseItem1, Me.RunDesignerChartItem1, Me.SaveAsTemplateChartItem1, Me.LoadTemplateChartItem1, Me.PrintPreviewChartItem1, Me.PrintChartItem1, Me.CreateExportBaseItem1, Me.ExportToPDFChartItem1, Me.ExportToHTMLChartItem1, Me.ExportToMHTChartItem1, Me.ExportToXLSChartItem1, Me.ExportToXLSXChartItem1, Me.ExportToRTFChartItem1, Me.ExportToBMPChartItem1, Me.ExportToGIFChartItem1, Me.ExportToJPEGChartItem1, Me.ExportToPNGChartItem1, Me.ExportToTIFFChartItem1, Me.CreateExportToImageBaseItem1})
        Me.RibbonControl1.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl1.MaxItemId = 27
        Me.RibbonControl1.Name = "RibbonControl1"
        Me.RibbonControl1.PageCategories.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageCategory() {Me.ChartRibbonPageCategory1})
        Me.RibbonControl1.Size = New System.Drawing.Size(1093, 141)
        '
        'CreateBarBaseItem1
        '
        Me.CreateBarBaseItem1.DropDownControl = Me.CommandBarGalleryDropDown1
        Me.CreateBarBaseItem1.Id = 1
        Me.CreateBarBaseItem1.Name = "CreateBarBaseItem1"
        '
        'CommandBarGalleryDropDown1
        '
        '
        '
        '
        Me.CommandBarGalleryDropDown1.Gallery.AllowFilter = False
        Me.CommandBarGalleryDropDown1.Gallery.ColumnCount = 4
        CreateBarChartItem1.ImageOptions.Image = CType(resources.GetObject("resource.Image"), System.Drawing.Image)
        CreateFullStackedBarChartItem1.ImageOptions.Image = CType(resources.GetObject("resource.Image1"), System.Drawing.Image)
        CreateSideBySideFullStackedBarChartItem1.ImageOptions.Image = CType(resources.GetObject("resource.Image2"), System.Drawing.Image)
        CreateSideBySideStackedBarChartItem1.ImageOptions.Image = CType(resources.GetObject("resource.Image3"), System.Drawing.Image)
        CreateStackedBarChartItem1.ImageOptions.Image = CType(resources.GetObject("resource.Image4"), System.Drawing.Image)
        ChartControlCommandGalleryItemGroup2DColumn1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateBarChartItem1, CreateFullStackedBarChartItem1, CreateSideBySideFullStackedBarChartItem1, CreateSideBySideStackedBarChartItem1, CreateStackedBarChartItem1})
        CreateBar3DChartItem1.ImageOptions.Image = CType(resources.GetObject("resource.Image5"), System.Drawing.Image)
        CreateFullStackedBar3DChartItem1.ImageOptions.Image = CType(resources.GetObject("resource.Image6"), System.Drawing.Image)
        CreateManhattanBarChartItem1.ImageOptions.Image = CType(resources.GetObject("resource.Image7"), System.Drawing.Image)
        CreateSideBySideFullStackedBar3DChartItem1.ImageOptions.Image = CType(resources.GetObject("resource.Image8"), System.Drawing.Image)
        CreateSideBySideStackedBar3DChartItem1.ImageOptions.Image = CType(resources.GetObject("resource.Image9"), System.Drawing.Image)
        CreateStackedBar3DChartItem1.ImageOptions.Image = CType(resources.GetObject("resource.Image10"), System.Drawing.Image)
        ChartControlCommandGalleryItemGroup3DColumn1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateBar3DChartItem1, CreateFullStackedBar3DChartItem1, CreateManhattanBarChartItem1, CreateSideBySideFullStackedBar3DChartItem1, CreateSideBySideStackedBar3DChartItem1, CreateStackedBar3DChartItem1})
        CreateCylinderBar3DChartItem1.ImageOptions.Image = CType(resources.GetObject("resource.Image11"), System.Drawing.Image)
        CreateCylinderFullStackedBar3DChartItem1.ImageOptions.Image = CType(resources.GetObject("resource.Image12"), System.Drawing.Image)
        CreateCylinderManhattanBarChartItem1.ImageOptions.Image = CType(resources.GetObject("resource.Image13"), System.Drawing.Image)
        CreateCylinderSideBySideFullStackedBar3DChartItem1.ImageOptions.Image = CType(resources.GetObject("resource.Image14"), System.Drawing.Image)
        CreateCylinderSideBySideStackedBar3DChartItem1.ImageOptions.Image = CType(resources.GetObject("resource.Image15"), System.Drawing.Image)
        CreateCylinderStackedBar3DChartItem1.ImageOptions.Image = CType(resources.GetObject("resource.Image16"), System.Drawing.Image)
        ChartControlCommandGalleryItemGroupCylinderColumn1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateCylinderBar3DChartItem1, CreateCylinderFullStackedBar3DChartItem1, CreateCylinderManhattanBarChartItem1, CreateCylinderSideBySideFullStackedBar3DChartItem1, CreateCylinderSideBySideStackedBar3DChartItem1, CreateCylinderStackedBar3DChartItem1})
        CreateConeBar3DChartItem1.ImageOptions.Image = CType(resources.GetObject("resource.Image17"), System.Drawing.Image)
        CreateConeFullStackedBar3DChartItem1.ImageOptions.Image = CType(resources.GetObject("resource.Image18"), System.Drawing.Image)
        CreateConeManhattanBarChartItem1.ImageOptions.Image = CType(resources.GetObject("resource.Image19"), System.Drawing.Image)
        CreateConeSideBySideFullStackedBar3DChartItem1.ImageOptions.Image = CType(resources.GetObject("resource.Image20"), System.Drawing.Image)
        CreateConeSideBySideStackedBar3DChartItem1.ImageOptions.Image = CType(resources.GetObject("resource.Image21"), System.Drawing.Image)
        CreateConeStackedBar3DChartItem1.ImageOptions.Image = CType(resources.GetObject("resource.Image22"), System.Drawing.Image)
        ChartControlCommandGalleryItemGroupConeColumn1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateConeBar3DChartItem1, CreateConeFullStackedBar3DChartItem1, CreateConeManhattanBarChartItem1, CreateConeSideBySideFullStackedBar3DChartItem1, CreateConeSideBySideStackedBar3DChartItem1, CreateConeStackedBar3DChartItem1})
        CreatePyramidBar3DChartItem1.ImageOptions.Image = CType(resources.GetObject("resource.Image23"), System.Drawing.Image)
        CreatePyramidFullStackedBar3DChartItem1.ImageOptions.Image = CType(resources.GetObject("resource.Image24"), System.Drawing.Image)
        CreatePyramidManhattanBarChartItem1.ImageOptions.Image = CType(resources.GetObject("resource.Image25"), System.Drawing.Image)
        CreatePyramidSideBySideFullStackedBar3DChartItem1.ImageOptions.Image = CType(resources.GetObject("resource.Image26"), System.Drawing.Image)
        CreatePyramidSideBySideStackedBar3DChartItem1.ImageOptions.Image = CType(resources.GetObject("resource.Image27"), System.Drawing.Image)
        CreatePyramidStackedBar3DChartItem1.ImageOptions.Image = CType(resources.GetObject("resource.Image28"), System.Drawing.Image)
        ChartControlCommandGalleryItemGroupPyramidColumn1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreatePyramidBar3DChartItem1, CreatePyramidFullStackedBar3DChartItem1, CreatePyramidManhattanBarChartItem1, CreatePyramidSideBySideFullStackedBar3DChartItem1, CreatePyramidSideBySideStackedBar3DChartItem1, CreatePyramidStackedBar3DChartItem1})
        Me.CommandBarGalleryDropDown1.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {ChartControlCommandGalleryItemGroup2DColumn1, ChartControlCommandGalleryItemGroup3DColumn1, ChartControlCommandGalleryItemGroupCylinderColumn1, ChartControlCommandGalleryItemGroupConeColumn1, ChartControlCommandGalleryItemGroupPyramidColumn1})
        Me.CommandBarGalleryDropDown1.Gallery.ImageSize = New System.Drawing.Size(32, 32)
        Me.CommandBarGalleryDropDown1.Gallery.RowCount = 10
        Me.CommandBarGalleryDropDown1.Gallery.ShowScrollBar = DevExpress.XtraBars.Ribbon.Gallery.ShowScrollBar.Hide
        Me.CommandBarGalleryDropDown1.Name = "CommandBarGalleryDropDown1"
        Me.CommandBarGalleryDropDown1.Ribbon = Me.RibbonControl1
        '
        'CreateLineBaseItem1
        '
        Me.CreateLineBaseItem1.DropDownControl = Me.CommandBarGalleryDropDown2
        Me.CreateLineBaseItem1.Id = 2
        Me.CreateLineBaseItem1.Name = "CreateLineBaseItem1"
        '
        'CommandBarGalleryDropDown2
        '
        '
        '
        '
        Me.CommandBarGalleryDropDown2.Gallery.AllowFilter = False
        Me.CommandBarGalleryDropDown2.Gallery.ColumnCount = 3
        CreateLineChartItem1.ImageOptions.Image = CType(resources.GetObject("resource.Image29"), System.Drawing.Image)
        CreateFullStackedLineChartItem1.ImageOptions.Image = CType(resources.GetObject("resource.Image30"), System.Drawing.Image)
        CreateScatterLineChartItem1.ImageOptions.Image = CType(resources.GetObject("resource.Image31"), System.Drawing.Image)
        CreateSplineChartItem1.ImageOptions.Image = CType(resources.GetObject("resource.Image32"), System.Drawing.Image)
        CreateStackedLineChartItem1.ImageOptions.Image = CType(resources.GetObject("resource.Image33"), System.Drawing.Image)
        CreateStepLineChartItem1.ImageOptions.Image = CType(resources.GetObject("resource.Image34"), System.Drawing.Image)
        ChartControlCommandGalleryItemGroup2DLine1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateLineChartItem1, CreateFullStackedLineChartItem1, CreateScatterLineChartItem1, CreateSplineChartItem1, CreateStackedLineChartItem1, CreateStepLineChartItem1})
        CreateLine3DChartItem1.ImageOptions.Image = CType(resources.GetObject("resource.Image35"), System.Drawing.Image)
        CreateFullStackedLine3DChartItem1.ImageOptions.Image = CType(resources.GetObject("resource.Image36"), System.Drawing.Image)
        CreateSpline3DChartItem1.ImageOptions.Image = CType(resources.GetObject("resource.Image37"), System.Drawing.Image)
        CreateStackedLine3DChartItem1.ImageOptions.Image = CType(resources.GetObject("resource.Image38"), System.Drawing.Image)
        CreateStepLine3DChartItem1.ImageOptions.Image = CType(resources.GetObject("resource.Image39"), System.Drawing.Image)
        ChartControlCommandGalleryItemGroup3DLine1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateLine3DChartItem1, CreateFullStackedLine3DChartItem1, CreateSpline3DChartItem1, CreateStackedLine3DChartItem1, CreateStepLine3DChartItem1})
        Me.CommandBarGalleryDropDown2.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {ChartControlCommandGalleryItemGroup2DLine1, ChartControlCommandGalleryItemGroup3DLine1})
        Me.CommandBarGalleryDropDown2.Gallery.ImageSize = New System.Drawing.Size(32, 32)
        Me.CommandBarGalleryDropDown2.Gallery.RowCount = 4
        Me.CommandBarGalleryDropDown2.Gallery.ShowScrollBar = DevExpress.XtraBars.Ribbon.Gallery.ShowScrollBar.Hide
        Me.CommandBarGalleryDropDown2.Name = "CommandBarGalleryDropDown2"
        Me.CommandBarGalleryDropDown2.Ribbon = Me.RibbonControl1
        '
        'CreatePieBaseItem1
        '
        Me.CreatePieBaseItem1.DropDownControl = Me.CommandBarGalleryDropDown3
        Me.CreatePieBaseItem1.Id = 3
        Me.CreatePieBaseItem1.Name = "CreatePieBaseItem1"
        '
        'CommandBarGalleryDropDown3
        '
        '
        '
        '
        Me.CommandBarGalleryDropDown3.Gallery.AllowFilter = False
        Me.CommandBarGalleryDropDown3.Gallery.ColumnCount = 3
        CreatePieChartItem1.ImageOptions.Image = CType(resources.GetObject("resource.Image40"), System.Drawing.Image)
        CreateDoughnutChartItem1.ImageOptions.Image = CType(resources.GetObject("resource.Image41"), System.Drawing.Image)
        CreateNestedDoughnutChartItem1.ImageOptions.Image = CType(resources.GetObject("resource.Image42"), System.Drawing.Image)
        ChartControlCommandGalleryItemGroup2DPie1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreatePieChartItem1, CreateDoughnutChartItem1, CreateNestedDoughnutChartItem1})
        CreatePie3DChartItem1.ImageOptions.Image = CType(resources.GetObject("resource.Image43"), System.Drawing.Image)
        CreateDoughnut3DChartItem1.ImageOptions.Image = CType(resources.GetObject("resource.Image44"), System.Drawing.Image)
        ChartControlCommandGalleryItemGroup3DPie1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreatePie3DChartItem1, CreateDoughnut3DChartItem1})
        Me.CommandBarGalleryDropDown3.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {ChartControlCommandGalleryItemGroup2DPie1, ChartControlCommandGalleryItemGroup3DPie1})
        Me.CommandBarGalleryDropDown3.Gallery.ImageSize = New System.Drawing.Size(32, 32)
        Me.CommandBarGalleryDropDown3.Gallery.RowCount = 2
        Me.CommandBarGalleryDropDown3.Gallery.ShowScrollBar = DevExpress.XtraBars.Ribbon.Gallery.ShowScrollBar.Hide
        Me.CommandBarGalleryDropDown3.Name = "CommandBarGalleryDropDown3"
        Me.CommandBarGalleryDropDown3.Ribbon = Me.RibbonControl1
        '
        'CreateRotatedBarBaseItem1
        '
        Me.CreateRotatedBarBaseItem1.DropDownControl = Me.CommandBarGalleryDropDown4
        Me.CreateRotatedBarBaseItem1.Id = 4
        Me.CreateRotatedBarBaseItem1.Name = "CreateRotatedBarBaseItem1"
        '
        'CommandBarGalleryDropDown4
        '
        '
        '
        '
        Me.CommandBarGalleryDropDown4.Gallery.AllowFilter = False
        Me.CommandBarGalleryDropDown4.Gallery.ColumnCount = 3
        CreateRotatedBarChartItem1.ImageOptions.Image = CType(resources.GetObject("resource.Image45"), System.Drawing.Image)
        CreateRotatedFullStackedBarChartItem1.ImageOptions.Image = CType(resources.GetObject("resource.Image46"), System.Drawing.Image)
        CreateRotatedSideBySideFullStackedBarChartItem1.ImageOptions.Image = CType(resources.GetObject("resource.Image47"), System.Drawing.Image)
        CreateRotatedSideBySideStackedBarChartItem1.ImageOptions.Image = CType(resources.GetObject("resource.Image48"), System.Drawing.Image)
        CreateRotatedStackedBarChartItem1.ImageOptions.Image = CType(resources.GetObject("resource.Image49"), System.Drawing.Image)
        ChartControlCommandGalleryItemGroup2DBar1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateRotatedBarChartItem1, CreateRotatedFullStackedBarChartItem1, CreateRotatedSideBySideFullStackedBarChartItem1, CreateRotatedSideBySideStackedBarChartItem1, CreateRotatedStackedBarChartItem1})
        Me.CommandBarGalleryDropDown4.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {ChartControlCommandGalleryItemGroup2DBar1})
        Me.CommandBarGalleryDropDown4.Gallery.ImageSize = New System.Drawing.Size(32, 32)
        Me.CommandBarGalleryDropDown4.Gallery.RowCount = 2
        Me.CommandBarGalleryDropDown4.Gallery.ShowScrollBar = DevExpress.XtraBars.Ribbon.Gallery.ShowScrollBar.Hide
        Me.CommandBarGalleryDropDown4.Name = "CommandBarGalleryDropDown4"
        Me.CommandBarGalleryDropDown4.Ribbon = Me.RibbonControl1
        '
        'CreateAreaBaseItem1
        '
        Me.CreateAreaBaseItem1.DropDownControl = Me.CommandBarGalleryDropDown5
        Me.CreateAreaBaseItem1.Id = 5
        Me.CreateAreaBaseItem1.Name = "CreateAreaBaseItem1"
        '
        'CommandBarGalleryDropDown5
        '
        '
        '
        '
        Me.CommandBarGalleryDropDown5.Gallery.AllowFilter = False
        Me.CommandBarGalleryDropDown5.Gallery.ColumnCount = 4
        CreateAreaChartItem1.ImageOptions.Image = CType(resources.GetObject("resource.Image50"), System.Drawing.Image)
        CreateFullStackedAreaChartItem1.ImageOptions.Image = CType(resources.GetObject("resource.Image51"), System.Drawing.Image)
        CreateFullStackedSplineAreaChartItem1.ImageOptions.Image = CType(resources.GetObject("resource.Image52"), System.Drawing.Image)
        CreateFullStackedStepAreaChartItem1.ImageOptions.Image = CType(resources.GetObject("resource.Image53"), System.Drawing.Image)
        CreateSplineAreaChartItem1.ImageOptions.Image = CType(resources.GetObject("resource.Image54"), System.Drawing.Image)
        CreateStackedAreaChartItem1.ImageOptions.Image = CType(resources.GetObject("resource.Image55"), System.Drawing.Image)
        CreateStackedStepAreaChartItem1.ImageOptions.Image = CType(resources.GetObject("resource.Image56"), System.Drawing.Image)
        CreateStackedSplineAreaChartItem1.ImageOptions.Image = CType(resources.GetObject("resource.Image57"), System.Drawing.Image)
        CreateStepAreaChartItem1.ImageOptions.Image = CType(resources.GetObject("resource.Image58"), System.Drawing.Image)
        ChartControlCommandGalleryItemGroup2DArea1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateAreaChartItem1, CreateFullStackedAreaChartItem1, CreateFullStackedSplineAreaChartItem1, CreateFullStackedStepAreaChartItem1, CreateSplineAreaChartItem1, CreateStackedAreaChartItem1, CreateStackedStepAreaChartItem1, CreateStackedSplineAreaChartItem1, CreateStepAreaChartItem1})
        CreateArea3DChartItem1.ImageOptions.Image = CType(resources.GetObject("resource.Image59"), System.Drawing.Image)
        CreateFullStackedArea3DChartItem1.ImageOptions.Image = CType(resources.GetObject("resource.Image60"), System.Drawing.Image)
        CreateFullStackedSplineArea3DChartItem1.ImageOptions.Image = CType(resources.GetObject("resource.Image61"), System.Drawing.Image)
        CreateSplineArea3DChartItem1.ImageOptions.Image = CType(resources.GetObject("resource.Image62"), System.Drawing.Image)
        CreateStackedArea3DChartItem1.ImageOptions.Image = CType(resources.GetObject("resource.Image63"), System.Drawing.Image)
        CreateStackedSplineArea3DChartItem1.ImageOptions.Image = CType(resources.GetObject("resource.Image64"), System.Drawing.Image)
        CreateStepArea3DChartItem1.ImageOptions.Image = CType(resources.GetObject("resource.Image65"), System.Drawing.Image)
        ChartControlCommandGalleryItemGroup3DArea1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateArea3DChartItem1, CreateFullStackedArea3DChartItem1, CreateFullStackedSplineArea3DChartItem1, CreateSplineArea3DChartItem1, CreateStackedArea3DChartItem1, CreateStackedSplineArea3DChartItem1, CreateStepArea3DChartItem1})
        Me.CommandBarGalleryDropDown5.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {ChartControlCommandGalleryItemGroup2DArea1, ChartControlCommandGalleryItemGroup3DArea1})
        Me.CommandBarGalleryDropDown5.Gallery.ImageSize = New System.Drawing.Size(32, 32)
        Me.CommandBarGalleryDropDown5.Gallery.RowCount = 5
        Me.CommandBarGalleryDropDown5.Gallery.ShowScrollBar = DevExpress.XtraBars.Ribbon.Gallery.ShowScrollBar.Hide
        Me.CommandBarGalleryDropDown5.Name = "CommandBarGalleryDropDown5"
        Me.CommandBarGalleryDropDown5.Ribbon = Me.RibbonControl1
        '
        'CreateOtherSeriesTypesBaseItem1
        '
        Me.CreateOtherSeriesTypesBaseItem1.DropDownControl = Me.CommandBarGalleryDropDown6
        Me.CreateOtherSeriesTypesBaseItem1.Id = 6
        Me.CreateOtherSeriesTypesBaseItem1.Name = "CreateOtherSeriesTypesBaseItem1"
        '
        'CommandBarGalleryDropDown6
        '
        '
        '
        '
        Me.CommandBarGalleryDropDown6.Gallery.AllowFilter = False
        Me.CommandBarGalleryDropDown6.Gallery.ColumnCount = 4
        CreatePointChartItem1.ImageOptions.Image = CType(resources.GetObject("resource.Image66"), System.Drawing.Image)
        CreateBubbleChartItem1.ImageOptions.Image = CType(resources.GetObject("resource.Image67"), System.Drawing.Image)
        ChartControlCommandGalleryItemGroupPoint1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreatePointChartItem1, CreateBubbleChartItem1})
        CreateFunnelChartItem1.ImageOptions.Image = CType(resources.GetObject("resource.Image68"), System.Drawing.Image)
        CreateFunnel3DChartItem1.ImageOptions.Image = CType(resources.GetObject("resource.Image69"), System.Drawing.Image)
        ChartControlCommandGalleryItemGroupFunnel1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateFunnelChartItem1, CreateFunnel3DChartItem1})
        CreateStockChartItem1.ImageOptions.Image = CType(resources.GetObject("resource.Image70"), System.Drawing.Image)
        CreateCandleStickChartItem1.ImageOptions.Image = CType(resources.GetObject("resource.Image71"), System.Drawing.Image)
        ChartControlCommandGalleryItemGroupFinancial1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateStockChartItem1, CreateCandleStickChartItem1})
        CreateRadarPointChartItem1.ImageOptions.Image = CType(resources.GetObject("resource.Image72"), System.Drawing.Image)
        CreateRadarLineChartItem1.ImageOptions.Image = CType(resources.GetObject("resource.Image73"), System.Drawing.Image)
        CreateRadarAreaChartItem1.ImageOptions.Image = CType(resources.GetObject("resource.Image74"), System.Drawing.Image)
        CreateRadarRangeAreaChartItem1.ImageOptions.Image = CType(resources.GetObject("resource.Image75"), System.Drawing.Image)
        CreateScatterRadarLineChartItem1.ImageOptions.Image = CType(resources.GetObject("resource.Image76"), System.Drawing.Image)
        ChartControlCommandGalleryItemGroupRadar1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateRadarPointChartItem1, CreateRadarLineChartItem1, CreateRadarAreaChartItem1, CreateRadarRangeAreaChartItem1, CreateScatterRadarLineChartItem1})
        CreatePolarPointChartItem1.ImageOptions.Image = CType(resources.GetObject("resource.Image77"), System.Drawing.Image)
        CreatePolarLineChartItem1.ImageOptions.Image = CType(resources.GetObject("resource.Image78"), System.Drawing.Image)
        CreatePolarAreaChartItem1.ImageOptions.Image = CType(resources.GetObject("resource.Image79"), System.Drawing.Image)
        CreatePolarRangeAreaChartItem1.ImageOptions.Image = CType(resources.GetObject("resource.Image80"), System.Drawing.Image)
        CreateScatterPolarLineChartItem1.ImageOptions.Image = CType(resources.GetObject("resource.Image81"), System.Drawing.Image)
        ChartControlCommandGalleryItemGroupPolar1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreatePolarPointChartItem1, CreatePolarLineChartItem1, CreatePolarAreaChartItem1, CreatePolarRangeAreaChartItem1, CreateScatterPolarLineChartItem1})
        CreateRangeBarChartItem1.ImageOptions.Image = CType(resources.GetObject("resource.Image82"), System.Drawing.Image)
        CreateSideBySideRangeBarChartItem1.ImageOptions.Image = CType(resources.GetObject("resource.Image83"), System.Drawing.Image)
        CreateRangeAreaChartItem1.ImageOptions.Image = CType(resources.GetObject("resource.Image84"), System.Drawing.Image)
        CreateRangeArea3DChartItem1.ImageOptions.Image = CType(resources.GetObject("resource.Image85"), System.Drawing.Image)
        ChartControlCommandGalleryItemGroupRange1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateRangeBarChartItem1, CreateSideBySideRangeBarChartItem1, CreateRangeAreaChartItem1, CreateRangeArea3DChartItem1})
        CreateGanttChartItem1.ImageOptions.Image = CType(resources.GetObject("resource.Image86"), System.Drawing.Image)
        CreateSideBySideGanttChartItem1.ImageOptions.Image = CType(resources.GetObject("resource.Image87"), System.Drawing.Image)
        ChartControlCommandGalleryItemGroupGantt1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateGanttChartItem1, CreateSideBySideGanttChartItem1})
        Me.CommandBarGalleryDropDown6.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {ChartControlCommandGalleryItemGroupPoint1, ChartControlCommandGalleryItemGroupFunnel1, ChartControlCommandGalleryItemGroupFinancial1, ChartControlCommandGalleryItemGroupRadar1, ChartControlCommandGalleryItemGroupPolar1, ChartControlCommandGalleryItemGroupRange1, ChartControlCommandGalleryItemGroupGantt1})
        Me.CommandBarGalleryDropDown6.Gallery.ImageSize = New System.Drawing.Size(32, 32)
        Me.CommandBarGalleryDropDown6.Gallery.RowCount = 9
        Me.CommandBarGalleryDropDown6.Gallery.ShowScrollBar = DevExpress.XtraBars.Ribbon.Gallery.ShowScrollBar.Hide
        Me.CommandBarGalleryDropDown6.Name = "CommandBarGalleryDropDown6"
        Me.CommandBarGalleryDropDown6.Ribbon = Me.RibbonControl1
        '
        'ChangePaletteGalleryBaseItem1
        '
        Me.ChangePaletteGalleryBaseItem1.DropDownControl = Me.CommandBarGalleryDropDown7
        Me.ChangePaletteGalleryBaseItem1.Id = 7
        Me.ChangePaletteGalleryBaseItem1.Name = "ChangePaletteGalleryBaseItem1"
        '
        'CommandBarGalleryDropDown7
        '
        '
        '
        '
        Me.CommandBarGalleryDropDown7.Gallery.AllowFilter = False
        Me.CommandBarGalleryDropDown7.Gallery.Appearance.ItemCaptionAppearance.Hovered.Options.UseFont = True
        Me.CommandBarGalleryDropDown7.Gallery.Appearance.ItemCaptionAppearance.Hovered.Options.UseTextOptions = True
        Me.CommandBarGalleryDropDown7.Gallery.Appearance.ItemCaptionAppearance.Hovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.CommandBarGalleryDropDown7.Gallery.Appearance.ItemCaptionAppearance.Normal.Options.UseFont = True
        Me.CommandBarGalleryDropDown7.Gallery.Appearance.ItemCaptionAppearance.Normal.Options.UseTextOptions = True
        Me.CommandBarGalleryDropDown7.Gallery.Appearance.ItemCaptionAppearance.Normal.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.CommandBarGalleryDropDown7.Gallery.Appearance.ItemCaptionAppearance.Pressed.Options.UseFont = True
        Me.CommandBarGalleryDropDown7.Gallery.Appearance.ItemCaptionAppearance.Pressed.Options.UseTextOptions = True
        Me.CommandBarGalleryDropDown7.Gallery.Appearance.ItemCaptionAppearance.Pressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.CommandBarGalleryDropDown7.Gallery.Appearance.ItemDescriptionAppearance.Hovered.Options.UseFont = True
        Me.CommandBarGalleryDropDown7.Gallery.Appearance.ItemDescriptionAppearance.Hovered.Options.UseTextOptions = True
        Me.CommandBarGalleryDropDown7.Gallery.Appearance.ItemDescriptionAppearance.Hovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.CommandBarGalleryDropDown7.Gallery.Appearance.ItemDescriptionAppearance.Normal.Options.UseFont = True
        Me.CommandBarGalleryDropDown7.Gallery.Appearance.ItemDescriptionAppearance.Normal.Options.UseTextOptions = True
        Me.CommandBarGalleryDropDown7.Gallery.Appearance.ItemDescriptionAppearance.Normal.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.CommandBarGalleryDropDown7.Gallery.Appearance.ItemDescriptionAppearance.Pressed.Options.UseFont = True
        Me.CommandBarGalleryDropDown7.Gallery.Appearance.ItemDescriptionAppearance.Pressed.Options.UseTextOptions = True
        Me.CommandBarGalleryDropDown7.Gallery.Appearance.ItemDescriptionAppearance.Pressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.CommandBarGalleryDropDown7.Gallery.ColumnCount = 1
        Me.CommandBarGalleryDropDown7.Gallery.ImageSize = New System.Drawing.Size(160, 10)
        Me.CommandBarGalleryDropDown7.Gallery.ItemImageLayout = DevExpress.Utils.Drawing.ImageLayoutMode.MiddleLeft
        Me.CommandBarGalleryDropDown7.Gallery.ItemImageLocation = DevExpress.Utils.Locations.Right
        SkinPaddingEdges1.Bottom = -3
        SkinPaddingEdges1.Top = -3
        Me.CommandBarGalleryDropDown7.Gallery.ItemImagePadding = SkinPaddingEdges1
        SkinPaddingEdges2.Bottom = -3
        SkinPaddingEdges2.Top = -3
        Me.CommandBarGalleryDropDown7.Gallery.ItemTextPadding = SkinPaddingEdges2
        Me.CommandBarGalleryDropDown7.Gallery.RowCount = 10
        Me.CommandBarGalleryDropDown7.Gallery.ShowGroupCaption = False
        Me.CommandBarGalleryDropDown7.Gallery.ShowItemText = True
        Me.CommandBarGalleryDropDown7.Gallery.ShowScrollBar = DevExpress.XtraBars.Ribbon.Gallery.ShowScrollBar.Hide
        Me.CommandBarGalleryDropDown7.Name = "CommandBarGalleryDropDown7"
        Me.CommandBarGalleryDropDown7.Ribbon = Me.RibbonControl1
        '
        'ChangeAppearanceGalleryBaseItem1
        '
        '
        '
        '
        Me.ChangeAppearanceGalleryBaseItem1.Gallery.ColumnCount = 7
        Me.ChangeAppearanceGalleryBaseItem1.Gallery.ImageSize = New System.Drawing.Size(80, 50)
        Me.ChangeAppearanceGalleryBaseItem1.Gallery.RowCount = 4
        Me.ChangeAppearanceGalleryBaseItem1.Id = 8
        Me.ChangeAppearanceGalleryBaseItem1.Name = "ChangeAppearanceGalleryBaseItem1"
        '
        'RunDesignerChartItem1
        '
        Me.RunDesignerChartItem1.Id = 9
        Me.RunDesignerChartItem1.Name = "RunDesignerChartItem1"
        '
        'SaveAsTemplateChartItem1
        '
        Me.SaveAsTemplateChartItem1.Id = 10
        Me.SaveAsTemplateChartItem1.Name = "SaveAsTemplateChartItem1"
        '
        'LoadTemplateChartItem1
        '
        Me.LoadTemplateChartItem1.Id = 11
        Me.LoadTemplateChartItem1.Name = "LoadTemplateChartItem1"
        '
        'PrintPreviewChartItem1
        '
        Me.PrintPreviewChartItem1.Id = 12
        Me.PrintPreviewChartItem1.Name = "PrintPreviewChartItem1"
        '
        'PrintChartItem1
        '
        Me.PrintChartItem1.Id = 13
        Me.PrintChartItem1.Name = "PrintChartItem1"
        '
        'CreateExportBaseItem1
        '
        Me.CreateExportBaseItem1.Id = 14
        Me.CreateExportBaseItem1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.ExportToPDFChartItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.ExportToHTMLChartItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.ExportToMHTChartItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.ExportToXLSChartItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.ExportToXLSXChartItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.ExportToRTFChartItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.CreateExportToImageBaseItem1)})
        Me.CreateExportBaseItem1.MenuDrawMode = DevExpress.XtraBars.MenuDrawMode.SmallImagesText
        Me.CreateExportBaseItem1.Name = "CreateExportBaseItem1"
        '
        'ExportToPDFChartItem1
        '
        Me.ExportToPDFChartItem1.Id = 15
        Me.ExportToPDFChartItem1.Name = "ExportToPDFChartItem1"
        '
        'ExportToHTMLChartItem1
        '
        Me.ExportToHTMLChartItem1.Id = 16
        Me.ExportToHTMLChartItem1.Name = "ExportToHTMLChartItem1"
        '
        'ExportToMHTChartItem1
        '
        Me.ExportToMHTChartItem1.Id = 17
        Me.ExportToMHTChartItem1.Name = "ExportToMHTChartItem1"
        '
        'ExportToXLSChartItem1
        '
        Me.ExportToXLSChartItem1.Id = 18
        Me.ExportToXLSChartItem1.Name = "ExportToXLSChartItem1"
        '
        'ExportToXLSXChartItem1
        '
        Me.ExportToXLSXChartItem1.Id = 19
        Me.ExportToXLSXChartItem1.Name = "ExportToXLSXChartItem1"
        '
        'ExportToRTFChartItem1
        '
        Me.ExportToRTFChartItem1.Id = 20
        Me.ExportToRTFChartItem1.Name = "ExportToRTFChartItem1"
        '
        'CreateExportToImageBaseItem1
        '
        Me.CreateExportToImageBaseItem1.Id = 26
        Me.CreateExportToImageBaseItem1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.ExportToBMPChartItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.ExportToGIFChartItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.ExportToJPEGChartItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.ExportToPNGChartItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.ExportToTIFFChartItem1)})
        Me.CreateExportToImageBaseItem1.MenuDrawMode = DevExpress.XtraBars.MenuDrawMode.SmallImagesText
        Me.CreateExportToImageBaseItem1.Name = "CreateExportToImageBaseItem1"
        '
        'ExportToBMPChartItem1
        '
        Me.ExportToBMPChartItem1.Id = 21
        Me.ExportToBMPChartItem1.Name = "ExportToBMPChartItem1"
        '
        'ExportToGIFChartItem1
        '
        Me.ExportToGIFChartItem1.Id = 22
        Me.ExportToGIFChartItem1.Name = "ExportToGIFChartItem1"
        '
        'ExportToJPEGChartItem1
        '
        Me.ExportToJPEGChartItem1.Id = 23
        Me.ExportToJPEGChartItem1.Name = "ExportToJPEGChartItem1"
        '
        'ExportToPNGChartItem1
        '
        Me.ExportToPNGChartItem1.Id = 24
        Me.ExportToPNGChartItem1.Name = "ExportToPNGChartItem1"
        '
        'ExportToTIFFChartItem1
        '
        Me.ExportToTIFFChartItem1.Id = 25
        Me.ExportToTIFFChartItem1.Name = "ExportToTIFFChartItem1"
        '
        'ChartRibbonPageCategory1
        '
        Me.ChartRibbonPageCategory1.Control = Me.ccStop_chart
        Me.ChartRibbonPageCategory1.Name = "ChartRibbonPageCategory1"
        Me.ChartRibbonPageCategory1.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.CreateChartOtherRibbonPage1})
        '
        'CreateChartOtherRibbonPage1
        '
        Me.CreateChartOtherRibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.ChartPrintExportRibbonPageGroup1})
        Me.CreateChartOtherRibbonPage1.Name = "CreateChartOtherRibbonPage1"
        '
        'ChartPrintExportRibbonPageGroup1
        '
        Me.ChartPrintExportRibbonPageGroup1.ItemLinks.Add(Me.PrintPreviewChartItem1)
        Me.ChartPrintExportRibbonPageGroup1.ItemLinks.Add(Me.PrintChartItem1)
        Me.ChartPrintExportRibbonPageGroup1.ItemLinks.Add(Me.CreateExportBaseItem1)
        Me.ChartPrintExportRibbonPageGroup1.Name = "ChartPrintExportRibbonPageGroup1"
        '
        'ChartBarController1
        '
        Me.ChartBarController1.BarItems.Add(Me.CreateBarBaseItem1)
        Me.ChartBarController1.BarItems.Add(Me.CreateLineBaseItem1)
        Me.ChartBarController1.BarItems.Add(Me.CreatePieBaseItem1)
        Me.ChartBarController1.BarItems.Add(Me.CreateRotatedBarBaseItem1)
        Me.ChartBarController1.BarItems.Add(Me.CreateAreaBaseItem1)
        Me.ChartBarController1.BarItems.Add(Me.CreateOtherSeriesTypesBaseItem1)
        Me.ChartBarController1.BarItems.Add(Me.ChangePaletteGalleryBaseItem1)
        Me.ChartBarController1.BarItems.Add(Me.ChangeAppearanceGalleryBaseItem1)
        Me.ChartBarController1.BarItems.Add(Me.RunDesignerChartItem1)
        Me.ChartBarController1.BarItems.Add(Me.SaveAsTemplateChartItem1)
        Me.ChartBarController1.BarItems.Add(Me.LoadTemplateChartItem1)
        Me.ChartBarController1.BarItems.Add(Me.PrintPreviewChartItem1)
        Me.ChartBarController1.BarItems.Add(Me.PrintChartItem1)
        Me.ChartBarController1.BarItems.Add(Me.CreateExportBaseItem1)
        Me.ChartBarController1.BarItems.Add(Me.ExportToPDFChartItem1)
        Me.ChartBarController1.BarItems.Add(Me.ExportToHTMLChartItem1)
        Me.ChartBarController1.BarItems.Add(Me.ExportToMHTChartItem1)
        Me.ChartBarController1.BarItems.Add(Me.ExportToXLSChartItem1)
        Me.ChartBarController1.BarItems.Add(Me.ExportToXLSXChartItem1)
        Me.ChartBarController1.BarItems.Add(Me.ExportToRTFChartItem1)
        Me.ChartBarController1.BarItems.Add(Me.CreateExportToImageBaseItem1)
        Me.ChartBarController1.BarItems.Add(Me.ExportToBMPChartItem1)
        Me.ChartBarController1.BarItems.Add(Me.ExportToGIFChartItem1)
        Me.ChartBarController1.BarItems.Add(Me.ExportToJPEGChartItem1)
        Me.ChartBarController1.BarItems.Add(Me.ExportToPNGChartItem1)
        Me.ChartBarController1.BarItems.Add(Me.ExportToTIFFChartItem1)
        Me.ChartBarController1.Control = Me.ccStop_chart
        '
        'ucClient_report_viewer
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.scStop_time)
        Me.Controls.Add(Me.RibbonControl1)
        Me.Name = "ucClient_report_viewer"
        Me.Size = New System.Drawing.Size(1093, 782)
        Me.scStop_time.Panel1.ResumeLayout(False)
        Me.scStop_time.Panel2.ResumeLayout(False)
        CType(Me.scStop_time, System.ComponentModel.ISupportInitialize).EndInit()
        Me.scStop_time.ResumeLayout(False)
        CType(Me.ccStop_chart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pgStop_grid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChartBarController1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents bgwLoad_data As System.ComponentModel.BackgroundWorker
    Friend WithEvents PivotGridField3 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField4 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents scStop_time As System.Windows.Forms.SplitContainer
    Friend WithEvents ccStop_chart As DevExpress.XtraCharts.ChartControl
    Friend WithEvents pgStop_grid As DevExpress.XtraPivotGrid.PivotGridControl
    Friend WithEvents PivotGridField1 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField2 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents RibbonControl1 As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents CreateBarBaseItem1 As DevExpress.XtraCharts.UI.CreateBarBaseItem
    Friend WithEvents CommandBarGalleryDropDown1 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CreateLineBaseItem1 As DevExpress.XtraCharts.UI.CreateLineBaseItem
    Friend WithEvents CommandBarGalleryDropDown2 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CreatePieBaseItem1 As DevExpress.XtraCharts.UI.CreatePieBaseItem
    Friend WithEvents CommandBarGalleryDropDown3 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CreateRotatedBarBaseItem1 As DevExpress.XtraCharts.UI.CreateRotatedBarBaseItem
    Friend WithEvents CommandBarGalleryDropDown4 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CreateAreaBaseItem1 As DevExpress.XtraCharts.UI.CreateAreaBaseItem
    Friend WithEvents CommandBarGalleryDropDown5 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CreateOtherSeriesTypesBaseItem1 As DevExpress.XtraCharts.UI.CreateOtherSeriesTypesBaseItem
    Friend WithEvents CommandBarGalleryDropDown6 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents ChangePaletteGalleryBaseItem1 As DevExpress.XtraCharts.UI.ChangePaletteGalleryBaseItem
    Friend WithEvents CommandBarGalleryDropDown7 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents ChangeAppearanceGalleryBaseItem1 As DevExpress.XtraCharts.UI.ChangeAppearanceGalleryBaseItem
    Friend WithEvents RunDesignerChartItem1 As DevExpress.XtraCharts.UI.RunDesignerChartItem
    Friend WithEvents SaveAsTemplateChartItem1 As DevExpress.XtraCharts.UI.SaveAsTemplateChartItem
    Friend WithEvents LoadTemplateChartItem1 As DevExpress.XtraCharts.UI.LoadTemplateChartItem
    Friend WithEvents PrintPreviewChartItem1 As DevExpress.XtraCharts.UI.PrintPreviewChartItem
    Friend WithEvents PrintChartItem1 As DevExpress.XtraCharts.UI.PrintChartItem
    Friend WithEvents CreateExportBaseItem1 As DevExpress.XtraCharts.UI.CreateExportBaseItem
    Friend WithEvents ExportToPDFChartItem1 As DevExpress.XtraCharts.UI.ExportToPDFChartItem
    Friend WithEvents ExportToHTMLChartItem1 As DevExpress.XtraCharts.UI.ExportToHTMLChartItem
    Friend WithEvents ExportToMHTChartItem1 As DevExpress.XtraCharts.UI.ExportToMHTChartItem
    Friend WithEvents ExportToXLSChartItem1 As DevExpress.XtraCharts.UI.ExportToXLSChartItem
    Friend WithEvents ExportToXLSXChartItem1 As DevExpress.XtraCharts.UI.ExportToXLSXChartItem
    Friend WithEvents ExportToRTFChartItem1 As DevExpress.XtraCharts.UI.ExportToRTFChartItem
    Friend WithEvents CreateExportToImageBaseItem1 As DevExpress.XtraCharts.UI.CreateExportToImageBaseItem
    Friend WithEvents ExportToBMPChartItem1 As DevExpress.XtraCharts.UI.ExportToBMPChartItem
    Friend WithEvents ExportToGIFChartItem1 As DevExpress.XtraCharts.UI.ExportToGIFChartItem
    Friend WithEvents ExportToJPEGChartItem1 As DevExpress.XtraCharts.UI.ExportToJPEGChartItem
    Friend WithEvents ExportToPNGChartItem1 As DevExpress.XtraCharts.UI.ExportToPNGChartItem
    Friend WithEvents ExportToTIFFChartItem1 As DevExpress.XtraCharts.UI.ExportToTIFFChartItem
    Friend WithEvents ChartRibbonPageCategory1 As DevExpress.XtraCharts.UI.ChartRibbonPageCategory
    Friend WithEvents CreateChartOtherRibbonPage1 As DevExpress.XtraCharts.UI.CreateChartOtherRibbonPage
    Friend WithEvents ChartPrintExportRibbonPageGroup1 As DevExpress.XtraCharts.UI.ChartPrintExportRibbonPageGroup
    Friend WithEvents ChartBarController1 As DevExpress.XtraCharts.UI.ChartBarController
End Class
