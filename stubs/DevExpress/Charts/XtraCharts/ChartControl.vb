' Stand-in for DevExpress XtraCharts (not served by any registry): the chart control.
' It keeps its series, diagram, legend, titles and data source and hands them back;
' drawing is not rebuilt (the control paints nothing of its own). ExportToImage writes a
' blank image of the chart's size, ExportToPdf a blank page; SaveToFile/SaveToStream write
' the series set-up as XML and LoadFromFile/LoadFromStream read it back.
Imports System.ComponentModel
Imports System.Drawing
Imports System.IO
Imports System.Windows.Forms
Imports System.Xml.Linq
Imports DevExpress.Utils

Namespace DevExpress.XtraCharts

    Public Class ChartControl
        Inherits Control
        Implements ISupportInitialize, ICloneable

        Private diagramValue As Diagram
        Private dataSourceValue As Object

        Public Sub New()
            Series = New SeriesCollection(Me)
        End Sub

        Public ReadOnly Property Series As SeriesCollection
        Public Property SeriesTemplate As New SeriesBase
        Public Property Legend As New Legend
        Public Property Legends As New List(Of Legend)
        Public Property Titles As New ChartTitleCollection
        Public Property CrosshairOptions As New CrosshairOptions
        Public Property ToolTipOptions As New ToolTipOptions
        Public Property OptionsPrint As New ChartOptionsPrint
        Public Property BorderOptions As New BorderOptions
        Public Property PivotGridDataSourceOptions As New PivotGridDataSourceOptions
        Public Property PaletteRepository As New PaletteRepository
        Public Property PaletteName As String
        Public Property AppearanceNameSerializable As String
        Public Property ToolTipEnabled As DefaultBoolean
        Public Property CrosshairEnabled As DefaultBoolean
        Public Property RuntimeHitTesting As Boolean
        Public Property SeriesSelectionMode As SeriesSelectionMode
        Public Property SelectionMode As ElementSelectionMode
        Public Property SeriesSorting As SortingMode
        Public Property SeriesDataMember As String = ""
        Public Property ToolTipController As ToolTipController
        Public Property AutoLayout As Boolean
        Public Property BackImage As New BackgroundImage
        Public Property AnimationStartMode As ChartAnimationMode

        ' Settable, as the designer clears it; the control's own WinForms bindings are apart.
        Public Shadows Property DataBindings As ControlBindingsCollection

        ' The series that a designer wrote out.
        Public Property SeriesSerializable As Series()
            Get
                Return Series.ToArray()
            End Get
            Set(value As Series())
                Series.Clear()
                If value IsNot Nothing Then Series.AddRange(value)
            End Set
        End Property

        ' The diagram; when none is set, one that fits the first series' view is made.
        Public Property Diagram As Diagram
            Get
                If diagramValue Is Nothing AndAlso Series.Count > 0 Then diagramValue = Diagram.ForView(Series(0).View)
                Return diagramValue
            End Get
            Set(value As Diagram)
                diagramValue = value
            End Set
        End Property

        Public Property DataSource As Object
            Get
                Return dataSourceValue
            End Get
            Set(value As Object)
                dataSourceValue = value
                RefreshData()
            End Set
        End Property

        ' Re-reads the data source: bound series rebuild their points, and with a
        ' SeriesDataMember one series per distinct value is made from the template.
        Public Sub RefreshData()
            For Each s As Series In Series
                s.Unbind()
            Next
            If dataSourceValue IsNot Nothing AndAlso SeriesDataMember <> "" AndAlso SeriesTemplate.ArgumentDataMember <> "" Then
                For Each s As Series In Series.Where(Function(x) x.Tag Is SeriesTemplate).ToList()
                    Series.Remove(s)
                Next
                Dim names As New List(Of String)
                For Each row As Object In DataRows.Rows(dataSourceValue)
                    Dim n As String = Convert.ToString(DataRows.Field(row, SeriesDataMember))
                    If Not names.Contains(n) Then names.Add(n)
                Next
                For Each n As String In names
                    Dim rows As New List(Of Object)
                    For Each row As Object In DataRows.Rows(dataSourceValue)
                        If Convert.ToString(DataRows.Field(row, SeriesDataMember)) = n Then rows.Add(row)
                    Next
                    Dim s As New Series With {.Name = n, .View = SeriesTemplate.View, .Tag = SeriesTemplate, .DataSource = rows,
                        .ArgumentDataMember = SeriesTemplate.ArgumentDataMember, .ArgumentScaleType = SeriesTemplate.ArgumentScaleType,
                        .ValueScaleType = SeriesTemplate.ValueScaleType}
                    s.ValueDataMembers.AddRange(SeriesTemplate.ValueDataMembers)
                    Series.Add(s)
                Next
            End If
            RaiseEvent BoundDataChanged(Me, EventArgs.Empty)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        ' Nothing is drawn, so a point is never under the mouse.
        Public Function CalcHitInfo(x As Integer, y As Integer) As ChartHitInfo
            Return New ChartHitInfo
        End Function

        Public Function CalcHitInfo(pt As Point) As ChartHitInfo
            Return New ChartHitInfo
        End Function

        Public Sub ExportToImage(filePath As String, format As Imaging.ImageFormat)
            Using bmp As New Bitmap(Math.Max(1, Width), Math.Max(1, Height))
                Using g As Graphics = Graphics.FromImage(bmp)
                    g.Clear(Color.White)
                End Using
                bmp.Save(filePath, format)
            End Using
        End Sub

        Public Sub ExportToPdf(filePath As String)
            BlankPdf.Write(filePath, Math.Max(1, Width), Math.Max(1, Height))
        End Sub

        ' Printing is not rebuilt.
        Public Sub Print()
        End Sub

        Public Sub SaveToFile(path As String)
            Using fs As New FileStream(path, FileMode.Create)
                SaveToStream(fs)
            End Using
        End Sub

        Public Sub LoadFromFile(path As String)
            Using fs As New FileStream(path, FileMode.Open, FileAccess.Read)
                LoadFromStream(fs)
            End Using
        End Sub

        Public Sub SaveToStream(stream As Stream)
            Dim x As New XElement("ChartLayout", New XAttribute("PaletteName", If(PaletteName, "")),
                New XElement("Titles", Titles.Select(Function(t) New XElement("Title", If(t.Text, "")))),
                New XElement("Series", Series.Select(Function(s) New XElement("Item",
                    New XAttribute("Name", s.Name), New XAttribute("View", Native.SeriesViewFactory.GetViewType(s.View).ToString()),
                    New XAttribute("ArgumentDataMember", s.ArgumentDataMember), New XAttribute("ValueDataMembers", s.ValueDataMembersSerializable),
                    New XAttribute("Visible", s.Visible)))))
            Dim bytes As Byte() = System.Text.Encoding.UTF8.GetBytes(x.ToString())
            stream.Write(bytes, 0, bytes.Length)
        End Sub

        Public Sub LoadFromStream(stream As Stream)
            Dim x As XElement = XElement.Load(stream)
            ' Only what SaveToStream wrote is read; any other layout leaves the chart as it is.
            If x.Name.LocalName <> "ChartLayout" Then Return
            PaletteName = CStr(x.Attribute("PaletteName"))
            Titles.Clear()
            For Each t As XElement In x.Element("Titles").Elements()
                Titles.Add(New ChartTitle With {.Text = t.Value})
            Next
            Series.Clear()
            For Each e As XElement In x.Element("Series").Elements()
                Dim s As New Series(CStr(e.Attribute("Name")), CType([Enum].Parse(GetType(ViewType), CStr(e.Attribute("View"))), ViewType))
                s.ArgumentDataMember = CStr(e.Attribute("ArgumentDataMember"))
                s.ValueDataMembersSerializable = CStr(e.Attribute("ValueDataMembers"))
                s.Visible = CBool(e.Attribute("Visible"))
                Series.Add(s)
            Next
            diagramValue = Nothing
        End Sub

        Public Function Clone() As Object Implements ICloneable.Clone
            Dim c As New ChartControl With {.PaletteName = PaletteName, .Size = Size, .SeriesDataMember = SeriesDataMember, .SeriesTemplate = SeriesTemplate,
                .Legend = Legend, .CrosshairOptions = CrosshairOptions, .diagramValue = diagramValue, .dataSourceValue = dataSourceValue}
            For Each s As Series In Series
                c.Series.Add(DirectCast(s.Clone(), Series))
            Next
            For Each t As ChartTitle In Titles
                c.Titles.Add(t)
            Next
            Return c
        End Function

        Public Event CustomDrawSeriesPoint As CustomDrawSeriesPointEventHandler
        Public Event BoundDataChanged As BoundDataChangedEventHandler
        Public Event LegendItemChecked As LegendItemCheckedEventHandler
        Public Event ObjectSelected As HotTrackEventHandler
        Public Event ObjectHotTracked As HotTrackEventHandler
        Public Event Zoom As ChartZoomEventHandler
        Public Event CustomDrawCrosshair As CustomDrawCrosshairEventHandler
        Public Event SelectedItemsChanged As SelectedItemsChangedEventHandler
    End Class

    Public Delegate Sub CustomDrawSeriesPointEventHandler(sender As Object, e As CustomDrawSeriesPointEventArgs)
    Public Delegate Sub BoundDataChangedEventHandler(sender As Object, e As EventArgs)
    Public Delegate Sub LegendItemCheckedEventHandler(sender As Object, e As LegendItemCheckedEventArgs)
    Public Delegate Sub HotTrackEventHandler(sender As Object, e As HotTrackEventArgs)
    Public Delegate Sub ChartZoomEventHandler(sender As Object, e As ChartZoomEventArgs)
    Public Delegate Sub CustomDrawCrosshairEventHandler(sender As Object, e As CustomDrawCrosshairEventArgs)
    Public Delegate Sub SelectedItemsChangedEventHandler(sender As Object, e As SelectedItemsChangedEventArgs)

    Public Class DrawOptions
        Public Property Color As Color
    End Class

    Public Class PieDrawOptions
        Inherits DrawOptions
        Public Property FillStyle As New FillStyle2D
    End Class

    Public Class CustomDrawSeriesEventArgsBase
        Inherits EventArgs
        Public Property Series As Series
        Public Property LegendText As String
        Public Property LegendDrawOptions As New DrawOptions
        Public Property SeriesDrawOptions As New DrawOptions
    End Class

    Public Class CustomDrawSeriesPointEventArgs
        Inherits CustomDrawSeriesEventArgsBase
        Public Property SeriesPoint As SeriesPoint
        Public Property LabelText As String
    End Class

    Public Class LegendItemCheckedEventArgs
        Inherits EventArgs
        Public Property CheckedElement As Object
        Public Property NewCheckState As Boolean
    End Class

    Public Class HotTrackEventArgs
        Inherits EventArgs
        Public Property [Object] As Object
        Public Property AdditionalObject As Object
        Public Property Cancel As Boolean
        Public Property HitInfo As New ChartHitInfo
    End Class

    Public Class ChartZoomEventArgs
        Inherits EventArgs
    End Class

    Public Class CustomDrawCrosshairEventArgs
        Inherits EventArgs
    End Class

    Public Class SelectedItemsChangedEventArgs
        Inherits EventArgs
    End Class

    Public Enum ChartHitTest
        None
        Chart
        Diagram
        Series
        SeriesPoint
        Legend
        ChartTitle
        Axis
    End Enum

    Public Class ChartHitInfo
        Public Property HitTest As ChartHitTest
        Public Property SeriesPoint As SeriesPoint
        Public Property Series As Object
    End Class

    Friend Module BlankPdf
        ' One empty page of w x h points.
        Sub Write(path As String, w As Integer, h As Integer)
            Dim objs As String() = {
                "<< /Type /Catalog /Pages 2 0 R >>",
                "<< /Type /Pages /Kids [3 0 R] /Count 1 >>",
                "<< /Type /Page /Parent 2 0 R /MediaBox [0 0 " & w & " " & h & "] >>"}
            Dim sb As New System.Text.StringBuilder("%PDF-1.4" & vbLf)
            Dim offsets As New List(Of Integer)
            For i As Integer = 0 To objs.Length - 1
                offsets.Add(sb.Length)
                sb.Append((i + 1) & " 0 obj" & vbLf & objs(i) & vbLf & "endobj" & vbLf)
            Next
            Dim xref As Integer = sb.Length
            sb.Append("xref" & vbLf & "0 " & (objs.Length + 1) & vbLf & "0000000000 65535 f " & vbLf)
            For Each o As Integer In offsets
                sb.Append(o.ToString("0000000000") & " 00000 n " & vbLf)
            Next
            sb.Append("trailer" & vbLf & "<< /Size " & (objs.Length + 1) & " /Root 1 0 R >>" & vbLf & "startxref" & vbLf & xref & vbLf & "%%EOF" & vbLf)
            File.WriteAllText(path, sb.ToString(), System.Text.Encoding.ASCII)
        End Sub
    End Module

End Namespace

Namespace DevExpress.XtraCharts.Wizard
    ' The chart designer dialog is not rebuilt: ShowDialog shows nothing and changes nothing.
    Public Class ChartWizard
        Public Sub New(chart As Object)
            Me.Chart = chart
        End Sub
        Public ReadOnly Property Chart As Object
        Public Function ShowDialog() As DialogResult
            Return DialogResult.Cancel
        End Function
    End Class
End Namespace
