' Stand-in for the dotnetCHARTING WinForms chart library (not served by any registry).
' A chart keeps the series and elements the code adds and hands them back; drawing is not
' rebuilt: the control paints nothing of its own, and FileManager.SaveImage writes a blank
' image of the chart's size. Visual settings are plain properties that keep their value.
Imports System.Drawing
Imports System.Windows.Forms

Namespace dotnetCHARTING.WinForms

    Public Class Chart
        Inherits UserControl
        Implements System.ComponentModel.ISupportInitialize

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub

        Public Sub New()
            FileManager = New FileManager(Me)
        End Sub

        Public Property Application As String
        Public Property SeriesCollection As New SeriesCollection
        Public Property ChartArea As New ChartArea
        Public Property ExtraChartAreas As New List(Of ChartArea)
        Public Property ExtraLegendBoxes As New List(Of LegendBox)
        Public Property XAxis As Axis
            Get
                Return ChartArea.XAxis
            End Get
            Set(value As Axis)
                ChartArea.XAxis = value
            End Set
        End Property
        Public Property YAxis As Axis
            Get
                Return ChartArea.YAxis
            End Get
            Set(value As Axis)
                ChartArea.YAxis = value
            End Set
        End Property
        Public Property LegendBox As LegendBox
            Get
                Return ChartArea.LegendBox
            End Get
            Set(value As LegendBox)
                ChartArea.LegendBox = value
            End Set
        End Property
        Public Property TitleBox As TitleBox
            Get
                Return ChartArea.TitleBox
            End Get
            Set(value As TitleBox)
                ChartArea.TitleBox = value
            End Set
        End Property
        Public Property Title As String
            Get
                Return ChartArea.Title
            End Get
            Set(value As String)
                ChartArea.Title = value
            End Set
        End Property
        Public Property DefaultElement As Element
            Get
                Return ChartArea.DefaultElement
            End Get
            Set(value As Element)
                ChartArea.DefaultElement = value
            End Set
        End Property
        Public Property DefaultSeries As Series
            Get
                Return ChartArea.DefaultSeries
            End Get
            Set(value As Series)
                ChartArea.DefaultSeries = value
            End Set
        End Property
        Public Property Background As Background
            Get
                Return ChartArea.Background
            End Get
            Set(value As Background)
                ChartArea.Background = value
            End Set
        End Property
        Public Property DefaultLegendBox As New LegendBox
        Public Property DefaultTitleBox As New TitleBox
        Public Property DefaultShadow As New Shadow
        Public Property Box As Box = New Box
        Public Property Type As ChartType
        Public Property TempDirectory As String
        Public Property Debug As Boolean
        Public Property Use3D As Boolean
        Public Property ShadingEffect As Boolean
        Public Property ShadingEffectMode As ShadingEffectMode
        Public Property Palette As Color()
        Public Property FileName As String
        Public Property ImageFormat As ImageFormat
        Public Property FileManager As FileManager
        Public Property DataGrid As Object
        Public Property LegacyMode As Boolean
        Public Property NoDataLabel As New Label
        Public Property StartDateOfYear As Date
        Public Property View3D As New View3D
        Public Property DateGrouping As TimeInterval
        Public Property ChartAreaSpacing As Integer
        ' The chart's margin as text (the code sets "-1"); the control's own Margin is apart.
        Public Shadows Property Margin As String
        Public Property MarginTop As Integer
        Public Property MarginBottom As Integer
        Public Property MarginLeft As Integer
        Public Property MarginRight As Integer

        ' Nothing is drawn: a blank image of the chart's size.
        Public Function GetChartBitmap() As Bitmap
            Dim bmp As New Bitmap(Math.Max(1, Width), Math.Max(1, Height))
            Using g As Graphics = Graphics.FromImage(bmp)
                g.Clear(Color.White)
            End Using
            Return bmp
        End Function

        ' The element under the mouse; nothing is drawn, so no element is ever hit.
        Public ReadOnly Property HitTest As HitTestInfo
            Get
                Return New HitTestInfo
            End Get
        End Property

        ' Drawing is not rebuilt: a refresh only repaints the empty control.
        Public Sub RefreshChart()
            Invalidate()
        End Sub
    End Class

    ' Saves the chart's image: a blank image of the chart's size in the chosen format.
    Public Class FileManager
        Private ReadOnly owner As Chart

        Friend Sub New(chart As Chart)
            owner = chart
        End Sub

        Public Property TempDirectory As String

        Public Function SaveImage() As String
            Dim folder As String = If(String.IsNullOrEmpty(TempDirectory), owner.TempDirectory, TempDirectory)
            If String.IsNullOrEmpty(folder) Then folder = IO.Directory.GetCurrentDirectory()
            IO.Directory.CreateDirectory(folder)
            Dim name As String = If(String.IsNullOrEmpty(owner.FileName), "chart", owner.FileName)
            Dim ext As String = owner.ImageFormat.ToString().ToLowerInvariant()
            If ext = "jpg" Then ext = "jpeg"
            If Not IO.Path.HasExtension(name) Then name &= "." & If(ext = "jpeg", "jpg", ext)
            Dim path As String = IO.Path.Combine(folder, name)
            Dim w As Integer = Math.Max(1, owner.Width), h As Integer = Math.Max(1, owner.Height)
            If owner.ImageFormat = ImageFormat.Pdf Then
                WriteBlankPdf(path, w, h)
            Else
                Using bmp As New Bitmap(w, h)
                    Using g As Graphics = Graphics.FromImage(bmp)
                        g.Clear(Color.White)
                    End Using
                    bmp.Save(path, ToDrawingFormat(owner.ImageFormat))
                End Using
            End If
            Return path
        End Function

        Private Shared Function ToDrawingFormat(f As ImageFormat) As Imaging.ImageFormat
            Select Case f
                Case ImageFormat.Jpg : Return Imaging.ImageFormat.Jpeg
                Case ImageFormat.Gif : Return Imaging.ImageFormat.Gif
                Case ImageFormat.Bmp : Return Imaging.ImageFormat.Bmp
                Case Else : Return Imaging.ImageFormat.Png
            End Select
        End Function

        ' One empty page of the chart's size (1 pixel = 1 point).
        Private Shared Sub WriteBlankPdf(path As String, w As Integer, h As Integer)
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
            IO.File.WriteAllText(path, sb.ToString(), System.Text.Encoding.ASCII)
        End Sub
    End Class

    Public Class HitTestInfo
        Public Property [Object] As Object
    End Class

    Public Class ChartArea
        Public Sub New()
        End Sub
        Public Sub New(title As String)
            Me.Title = title
        End Sub
        Public Property Title As String
        Public Property XAxis As New Axis
        Public Property YAxis As New Axis
        Public Property LegendBox As New LegendBox
        Public Property TitleBox As New TitleBox
        Public Property DefaultElement As New Element
        Public Property DefaultSeries As New Series
        Public Property SeriesCollection As New SeriesCollection
        Public Property Background As New Background
        Public Property InteriorLine As New Line
        Public Property Line As New Line
        Public Property Shadow As New Shadow
        Public Property Label As New Label
        Public Property CornerTopLeft As BoxCorner
        Public Property CornerBottomRight As BoxCorner
        Public Property StartDateOfYear As Date
        Public Property Padding As Integer

        ' Drops the colours set on the area's default element.
        Public Sub ClearColors()
            DefaultElement.Color = Color.Empty
        End Sub
    End Class

    Public Class View3D
    End Class

End Namespace
