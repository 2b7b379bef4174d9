' Shows chart tooltips whose text comes from each series point's Tag. The four constructors pass
' their arguments straight to the base helper, and the single override turns a point into its
' tooltip string.
Imports DevExpress.XtraCharts
Imports DevExpress.Utils
Namespace DXSample

Public Class ChartControlToolTipHelper
    Inherits ChartControlToolTipHelperBase

    Public Sub New(ByVal chart As ChartControl, ByVal useInitialDelay As Boolean, ByVal iconType As ToolTipIconType, ByVal allowHtmlText As DefaultBoolean)
        MyBase.New(chart, useInitialDelay, iconType, allowHtmlText)
    End Sub
    Public Sub New(ByVal chart As ChartControl, ByVal useInitialDelay As Boolean, ByVal iconType As ToolTipIconType)
        MyBase.New(chart, useInitialDelay, iconType)
    End Sub
    Public Sub New(ByVal chart As ChartControl, ByVal useInitialDelay As Boolean)
        MyBase.New(chart, useInitialDelay)
    End Sub
    Public Sub New(ByVal chart As ChartControl)
        MyBase.New(chart)
    End Sub

    Protected Overrides Function GetToolTipText(ByVal point As SeriesPoint) As String

        ' The object stored in Tag supplies the text through its own ToString, so a numeric Tag of
        ' 5 shows as "5".
        Return point.Tag.ToString

    End Function

End Class
End Namespace
