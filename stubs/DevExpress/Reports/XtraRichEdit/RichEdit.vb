' Stand-in for DevExpress XtraRichEdit (not served by any registry): the rich-text control and
' document server keep the text or document they were given; nothing is laid out or printed.
Namespace Global.DevExpress.XtraRichEdit

    Public Enum DocumentFormat
        Undefined = 0
        PlainText = 1
        Rtf = 2
        Html = 3
        OpenXml = 4
        Mht = 5
        WordML = 6
        OpenDocument = 7
        ePub = 8
        Doc = 9
    End Enum

    Public Enum DocumentLayoutUnit
        Document = 0
        Twip = 1
        Pixel = 2
        Point = 3
    End Enum

    Public Enum DocumentViewDirection
        Auto = 0
        Vertical = 1
        Horizontal = 2
    End Enum

    Public Enum RichEditScrollbarVisibility
        Auto = 0
        Visible = 1
        Hidden = 2
    End Enum

    Public Enum RichEditViewType
        Simple = 0
        Draft = 1
        PrintLayout = 2
    End Enum

    Public Class ScrollbarOptions
        Public Property Visibility As RichEditScrollbarVisibility
    End Class

    Public Class RichEditControlOptions
        Public ReadOnly Property VerticalScrollbar As New ScrollbarOptions()
        Public ReadOnly Property HorizontalScrollbar As New ScrollbarOptions()
    End Class

    ''' <summary>Keeps its text and HTML text as they were set.</summary>
    Public Class RichEditControl
        Inherits Control

        Private _html As String = ""

        Public ReadOnly Property Options As New RichEditControlOptions()
        Public Property LayoutUnit As DocumentLayoutUnit
        Public Property DocumentViewDirection As DocumentViewDirection
        Public Property ActiveViewType As RichEditViewType

        Public Property HtmlText As String
            Get
                Return _html
            End Get
            Set(value As String)
                _html = value
                OnTextChanged(EventArgs.Empty)
            End Set
        End Property
    End Class

    ''' <summary>A document without a control: keeps the bytes it loaded.</summary>
    Public Class RichEditDocumentServer
        Inherits Component

        Public ReadOnly Property DocumentBytes As Byte()
        Public ReadOnly Property DocumentFormat As DocumentFormat

        ''' <summary>Printing goes through a PrintableComponentLink, which prints nothing here.</summary>
        Public ReadOnly Property IsPrintingAvailable As Boolean
            Get
                Return True
            End Get
        End Property

        Public Function LoadDocument(stream As IO.Stream, format As DocumentFormat) As Boolean
            Using ms As New IO.MemoryStream()
                stream.CopyTo(ms)
                _DocumentBytes = ms.ToArray()
            End Using
            _DocumentFormat = format
            Return True
        End Function

        Public Function LoadDocument(path As String, format As DocumentFormat) As Boolean
            _DocumentBytes = IO.File.ReadAllBytes(path)
            _DocumentFormat = format
            Return True
        End Function
    End Class

End Namespace
