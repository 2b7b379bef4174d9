' Stand-in for DevExpress XtraReports.UI XRChart (not served by any registry): a chart placed on a
' report, holding the XtraCharts diagram, legend, series template and series that the designer
' gives it. Nothing is drawn.
Imports DevExpress.XtraCharts

Namespace Global.DevExpress.XtraReports.UI

    Public Class XRChart
        Inherits XRControl

        Public Property Diagram As Diagram
        Public Property Legend As New Legend()
        Public Property SeriesTemplate As New SeriesBase()
        Public Property SeriesDataMember As String = ""
        Public Property DataSource As Object
        Public Property DataMember As String = ""
        Public ReadOnly Property Series As New List(Of Series)()

        ''' <summary>The designer's way of giving the chart its series.</summary>
        Public Property SeriesSerializable As Series()
            Get
                Return Series.ToArray()
            End Get
            Set(value As Series())
                Series.Clear()
                If value IsNot Nothing Then Series.AddRange(value)
            End Set
        End Property

        Public Event CustomDrawSeriesPoint As CustomDrawSeriesPointEventHandler
    End Class

End Namespace
