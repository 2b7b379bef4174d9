' Stand-in for DevExpress XtraPrinting (not served by any registry): the printing and export
' types that 001's reports, grids, pivots and charts use. No document is laid out or printed:
' a PrintingSystem keeps its settings, and an export to a path writes an empty file there (a PDF
' export, the file its component's own ExportToPdf writes).
Imports System.ComponentModel
Imports System.Drawing.Printing

Namespace Global.DevExpress.XtraPrinting

    Public Enum TextAlignment
        TopLeft = 1
        TopCenter = 2
        TopRight = 4
        MiddleLeft = 16
        MiddleCenter = 32
        MiddleRight = 64
        BottomLeft = 256
        BottomCenter = 512
        BottomRight = 1024
        TopJustify = 8
        MiddleJustify = 128
        BottomJustify = 2048
    End Enum

    <Flags>
    Public Enum BorderSide
        None = 0
        Left = 1
        Top = 2
        Right = 4
        Bottom = 8
        All = 15
    End Enum

    Public Enum ImageSizeMode
        Normal = 0
        StretchImage = 1
        AutoSize = 2
        ZoomImage = 3
        CenterImage = 4
        Squeeze = 5
        Cover = 6
    End Enum

    Public Enum ImageAlignment
        [Default] = 0
        TopLeft = 1
        TopCenter = 2
        TopRight = 3
        MiddleLeft = 4
        MiddleCenter = 5
        MiddleRight = 6
        BottomLeft = 7
        BottomCenter = 8
        BottomRight = 9
    End Enum

    ''' <summary>Padding of a report element: four sides and the dpi they are given in.</summary>
    Public Structure PaddingInfo
        Public Property Left As Integer
        Public Property Right As Integer
        Public Property Top As Integer
        Public Property Bottom As Integer
        Public Property Dpi As Single

        Public Sub New(left As Integer, right As Integer, top As Integer, bottom As Integer, dpi As Single)
            Me.Left = left
            Me.Right = right
            Me.Top = top
            Me.Bottom = bottom
            Me.Dpi = dpi
        End Sub

        Public Sub New(left As Integer, right As Integer, top As Integer, bottom As Integer)
            Me.New(left, right, top, bottom, 100.0F)
        End Sub
    End Structure

    Public Class PdfExportOptions
    End Class

    Public Class XlsExportOptions
        Public Property RawDataMode As Boolean
    End Class

    Public Class XlsxExportOptions
        Public Property RawDataMode As Boolean
    End Class

    ''' <summary>The export settings a report or printing system keeps per format.</summary>
    Public Class ExportOptions
        Public ReadOnly Property Pdf As New PdfExportOptions()
        Public ReadOnly Property Xls As New XlsExportOptions()
        Public ReadOnly Property Xlsx As New XlsxExportOptions()
    End Class

    Public Class XtraPageSettings
        Public Property Landscape As Boolean
        Public Property PaperKind As PaperKind = PaperKind.A4
        Public Property Margins As New Margins(100, 100, 100, 100)
    End Class

    ''' <summary>Holds a document's settings; exports write an empty file (or the component's PDF) to the given path.</summary>
    Public Class PrintingSystem
        Inherits Component

        Public Property ShowPrintStatusDialog As Boolean = True
        Public Property ShowMarginsWarning As Boolean = True
        Public ReadOnly Property PageSettings As New XtraPageSettings()
        Public ReadOnly Property ExportOptions As New ExportOptions()
        ''' <summary>The component a link last created its document from.</summary>
        Public Property Source As Object

        Friend Shared Sub WriteEmptyFile(path As String)
            IO.File.WriteAllBytes(path, New Byte() {})
        End Sub

        ' A component with a PDF export of its own (a grid: its rows) writes its file itself.
        Public Sub ExportToPdf(path As String)
            If Source IsNot Nothing AndAlso Source.GetType().GetMethod("ExportToPdf", {GetType(String)}) IsNot Nothing Then
                Source.ExportToPdf(path)
            Else
                WriteEmptyFile(path)
            End If
        End Sub

        Public Sub ExportToPdf(path As String, options As PdfExportOptions)
            WriteEmptyFile(path)
        End Sub

        Public Sub ExportToPdf(stream As IO.Stream)
        End Sub

        Public Sub ExportToPdf(stream As IO.Stream, options As PdfExportOptions)
        End Sub

        Public Sub ExportToXls(path As String)
            WriteEmptyFile(path)
        End Sub

        Public Sub ExportToXlsx(path As String)
            WriteEmptyFile(path)
        End Sub
    End Class

    ''' <summary>Prints or exports a component through a PrintingSystem; keeps its settings.</summary>
    Public Class PrintableComponentLink
        Inherits Component

        Public Sub New()
            Me.New(New PrintingSystem())
        End Sub

        Public Sub New(ps As PrintingSystem)
            PrintingSystem = ps
        End Sub

        Public Property PrintingSystem As PrintingSystem
        Public Property Component As Object
        Public Property Landscape As Boolean
        Public Property PaperKind As PaperKind = PaperKind.A4
        Public Property Margins As New Margins(100, 100, 100, 100)

        Public Sub CreateDocument()
            CreateDocument(PrintingSystem)
        End Sub

        Public Sub CreateDocument(ps As PrintingSystem)
            PrintingSystem = ps
            ps.Source = Component
            ps.PageSettings.Landscape = Landscape
            ps.PageSettings.PaperKind = PaperKind
            ps.PageSettings.Margins = Margins
        End Sub

        Public Sub Print()
        End Sub

        Public Sub Print(printerName As String)
        End Sub
    End Class

End Namespace

Namespace Global.DevExpress.XtraPrinting.BarCode

    Public MustInherit Class BarCodeGeneratorBase
        Public Property CalcCheckSum As Boolean = True
    End Class

    Public Class Code39ExtendedGenerator
        Inherits BarCodeGeneratorBase
        Public Property WideNarrowRatio As Single = 3.0F
    End Class

End Namespace

Namespace Global.DevExpress.XtraPrinting.Drawing

    ''' <summary>An image given to a report control, kept as its format name and data text.</summary>
    Public Class ImageSource
        Public Sub New(imageType As String, data As String)
            Me.ImageType = imageType
            Me.Data = data
        End Sub

        Public Sub New(image As System.Drawing.Image)
            Me.Image = image
        End Sub

        Public ReadOnly Property ImageType As String
        Public ReadOnly Property Data As String
        Public ReadOnly Property Image As System.Drawing.Image
    End Class

End Namespace
