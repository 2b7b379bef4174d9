Imports DevExpress.XtraCharts
Imports DevExpress.Utils
Namespace DXSample

''' <summary>
''' Tooltips for a chart's series points: for a mouse position over a point, GetObjectInfo gives
''' the tooltip with the text the derived class makes for that point (GetToolTipText), the icon
''' type and whether the text may hold HTML.
''' </summary>
Public MustInherit Class ChartControlToolTipHelperBase
    Protected ReadOnly chart As ChartControl
    Protected ReadOnly useInitialDelay As Boolean
    Protected ReadOnly iconType As ToolTipIconType
    Protected ReadOnly allowHtmlText As DefaultBoolean

    Public Sub New(ByVal chart As ChartControl, ByVal useInitialDelay As Boolean, ByVal iconType As ToolTipIconType, ByVal allowHtmlText As DefaultBoolean)
        Me.chart = chart
        Me.useInitialDelay = useInitialDelay
        Me.iconType = iconType
        Me.allowHtmlText = allowHtmlText
    End Sub
    Public Sub New(ByVal chart As ChartControl, ByVal useInitialDelay As Boolean, ByVal iconType As ToolTipIconType)
        Me.New(chart, useInitialDelay, iconType, DefaultBoolean.Default)
    End Sub
    Public Sub New(ByVal chart As ChartControl, ByVal useInitialDelay As Boolean)
        Me.New(chart, useInitialDelay, ToolTipIconType.None)
    End Sub
    Public Sub New(ByVal chart As ChartControl)
        Me.New(chart, True)
    End Sub

    Protected MustOverride Function GetToolTipText(ByVal point As SeriesPoint) As String

    Public ReadOnly Property ShowToolTips As Boolean
        Get
            Return True
        End Get
    End Property

    ''' <summary>
    ''' Nothing when the position is not over a series point.
    ''' </summary>
    Public Function GetObjectInfo(ByVal controlMousePosition As Point) As ToolTipControlInfo
        Dim hitInfo As ChartHitInfo = chart.CalcHitInfo(controlMousePosition)
        If hitInfo Is Nothing OrElse hitInfo.SeriesPoint Is Nothing Then Return Nothing
        Dim info As New ToolTipControlInfo(hitInfo.SeriesPoint, GetToolTipText(hitInfo.SeriesPoint))
        info.IconType = iconType
        If Not useInitialDelay Then info.Interval = 0
        Return info
    End Function
End Class
End Namespace
