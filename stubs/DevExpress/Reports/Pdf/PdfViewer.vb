' Stand-in for DevExpress Pdf and XtraPdfViewer (not served by any registry): the PDF viewer keeps
' the document it was given (path or bytes), its page position and zoom; it draws no page and
' Print prints nothing. PageCount counts the page objects in the document's bytes.
Imports System.Text.RegularExpressions

Namespace Global.DevExpress.Pdf

    Public Enum PdfPrintPageOrientation
        Auto = 0
        Portrait = 1
        Landscape = 2
    End Enum

    Public Class PdfPrinterSettings
        Public Sub New()
        End Sub

        Public Sub New(settings As System.Drawing.Printing.PrinterSettings)
            Settings = settings
        End Sub

        Public Property Settings As New System.Drawing.Printing.PrinterSettings()
        Public Property PageOrientation As PdfPrintPageOrientation
        Public Property PrintingDpi As Integer
    End Class

End Namespace

Namespace Global.DevExpress.XtraPdfViewer

    Public Enum PdfZoomMode
        Custom = 0
        ActualSize = 1
        PageLevel = 2
        FitToWidth = 3
        FitToVisible = 4
    End Enum

    Public Enum PdfNavigationPaneVisibility
        [Default] = 0
        Hidden = 1
        Collapsed = 2
        Visible = 3
        Expanded = 4
    End Enum

    Public Enum PdfCursorMode
        SelectTool = 0
        HandTool = 1
        MarqueeZoom = 2
    End Enum

    Public Enum PdfContentMarginMode
        Auto = 0
        [Static] = 1
    End Enum

    Public Enum PdfTextSearchStatus
        NotFound = 0
        Found = 1
        Finished = 2
    End Enum

    Public Class PdfTextSearchResults
        Friend Sub New(status As PdfTextSearchStatus, pageNumber As Integer)
            Me.Status = status
            Me.PageNumber = pageNumber
        End Sub

        Public ReadOnly Property Status As PdfTextSearchStatus
        Public ReadOnly Property PageNumber As Integer
    End Class

    Public Class PdfZoomChangedEventArgs
        Inherits EventArgs

        Public Sub New(zoomFactor As Single, zoomMode As PdfZoomMode)
            Me.ZoomFactor = zoomFactor
            Me.ZoomMode = zoomMode
        End Sub

        Public ReadOnly Property ZoomFactor As Single
        Public ReadOnly Property ZoomMode As PdfZoomMode
    End Class

    Public Delegate Sub PdfZoomChangedEventHandler(sender As Object, e As PdfZoomChangedEventArgs)

    ''' <summary>Holds a PDF document and the viewer's position in it.</summary>
    Public Class PdfViewer
        Inherits UserControl

        Private _document As Byte()
        Private _zoom As Single = 100
        Private _page As Integer = 1

        Public Property DocumentFilePath As String = ""
        Public Property ShowPrintStatusDialog As Boolean = True
        Public Property MaxPrintingDpi As Integer
        Public Property NavigationPaneInitialVisibility As PdfNavigationPaneVisibility
        Public Property DetachStreamAfterLoadComplete As Boolean
        Public Property RenderPageContentWithDirectX As Boolean
        Public Property CursorMode As PdfCursorMode
        Public Property ContentMarginMode As PdfContentMarginMode
        Public Property ZoomMode As PdfZoomMode = PdfZoomMode.Custom
        Public Property HorizontalScrollPosition As Single
        Public Property VerticalScrollPosition As Single

        Public Event ZoomChanged As PdfZoomChangedEventHandler

        Public ReadOnly Property IsDocumentOpened As Boolean
            Get
                Return _document IsNot Nothing
            End Get
        End Property

        ''' <summary>The document's bytes as they were loaded.</summary>
        Public ReadOnly Property DocumentBytes As Byte()
            Get
                Return _document
            End Get
        End Property

        Public Property ZoomFactor As Single
            Get
                Return _zoom
            End Get
            Set(value As Single)
                If _zoom <> value Then
                    _zoom = value
                    ZoomMode = PdfZoomMode.Custom
                    RaiseEvent ZoomChanged(Me, New PdfZoomChangedEventArgs(value, ZoomMode))
                End If
            End Set
        End Property

        ''' <summary>The number of page objects ("/Type /Page") in the document.</summary>
        Public ReadOnly Property PageCount As Integer
            Get
                If _document Is Nothing Then Return 0
                Dim text = System.Text.Encoding.ASCII.GetString(_document)
                Return Regex.Matches(text, "/Type\s*/Page(?![A-Za-z])").Count
            End Get
        End Property

        Public Property CurrentPageNumber As Integer
            Get
                Return If(IsDocumentOpened, _page, 0)
            End Get
            Set(value As Integer)
                _page = Math.Max(1, Math.Min(value, Math.Max(1, PageCount)))
            End Set
        End Property

        Public Sub LoadDocument(path As String)
            _document = IO.File.ReadAllBytes(path)
            DocumentFilePath = path
            _page = 1
        End Sub

        Public Sub LoadDocument(stream As IO.Stream)
            Using ms As New IO.MemoryStream()
                stream.CopyTo(ms)
                _document = ms.ToArray()
            End Using
            DocumentFilePath = ""
            _page = 1
        End Sub

        Public Sub CloseDocument()
            _document = Nothing
            DocumentFilePath = ""
            _page = 1
        End Sub

        Public Sub SaveDocument(path As String)
            IO.File.WriteAllBytes(path, If(_document, New Byte() {}))
        End Sub

        Public Sub ScrollVertical(amount As Integer)
            VerticalScrollPosition += amount
        End Sub

        Public Sub ScrollHorizontal(amount As Integer)
            HorizontalScrollPosition += amount
        End Sub

        ''' <summary>No text is read out of the pages here, so a search finds nothing.</summary>
        Public Function FindText(text As String) As PdfTextSearchResults
            Return New PdfTextSearchResults(PdfTextSearchStatus.NotFound, 0)
        End Function

        Public Sub Print()
        End Sub

        Public Sub Print(settings As DevExpress.Pdf.PdfPrinterSettings)
        End Sub
    End Class

End Namespace

Namespace Global.DevExpress.XtraPdfViewer.Commands

    Public Class PdfNextPageCommand
        Private ReadOnly _viewer As PdfViewer

        Public Sub New(viewer As PdfViewer)
            _viewer = viewer
        End Sub

        Public Sub Execute()
            _viewer.CurrentPageNumber += 1
        End Sub
    End Class

    Public Class PdfPreviousPageCommand
        Private ReadOnly _viewer As PdfViewer

        Public Sub New(viewer As PdfViewer)
            _viewer = viewer
        End Sub

        Public Sub Execute()
            _viewer.CurrentPageNumber -= 1
        End Sub
    End Class

End Namespace

Namespace Global.DevExpress.XtraPdfViewer.Bars

    Public Class PdfFileOpenBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class

    Public Class PdfBarController
        Inherits Component
        Implements ISupportInitialize

        Public Sub New()
        End Sub

        Public Sub New(container As IContainer)
            container?.Add(Me)
        End Sub

        Public Property Control As PdfViewer
        Public ReadOnly Property BarItems As New List(Of DevExpress.XtraBars.BarItem)()

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
