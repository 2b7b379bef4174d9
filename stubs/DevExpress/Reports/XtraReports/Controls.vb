' Stand-in for DevExpress XtraReports.UI (not served by any registry): report controls (XRControl,
' XRLabel, XRTable/Row/Cell, XRLine, XRPanel, XRPictureBox, XRPageInfo, XRSubreport, XRBarCode,
' XRRichText) as plain components that keep what the designer code and 001's code set. Nothing
' is measured or drawn.
Imports System.Drawing.Printing
Imports DevExpress.XtraPrinting
Imports DevExpress.Utils

Namespace Global.DevExpress.XtraReports.UI

    Public Enum HorizontalAnchorStyles
        None = 0
        Left = 1
        Right = 2
        Both = 3
    End Enum

    Public Enum VerticalAnchorStyles
        None = 0
        Top = 1
        Bottom = 2
        Both = 3
    End Enum

    Public Enum TextFitMode
        None = 0
        GrowOnly = 1
        ShrinkOnly = 2
        ShrinkAndGrow = 3
    End Enum

    Public Enum LineDirection
        Horizontal = 0
        Vertical = 1
        Slant = 2
        BackSlant = 3
    End Enum

    ''' <summary>Which StylePriority flags the designer set; kept as plain values.</summary>
    Public Class StylePriority
        Public Property UseFont As Boolean = True
        Public Property UseTextAlignment As Boolean = True
        Public Property UseBorders As Boolean = True
        Public Property UseBorderColor As Boolean = True
        Public Property UseBorderWidth As Boolean = True
        Public Property UseBackColor As Boolean = True
        Public Property UseForeColor As Boolean = True
        Public Property UsePadding As Boolean = True
    End Class

    Public Class XRControlStyles
        Public Property Style As XRControlStyle
        Public Property OddStyle As XRControlStyle
    End Class

    ''' <summary>Base of every report element: keeps its layout, look, bindings and child controls.</summary>
    Public Class XRControl
        Inherits System.ComponentModel.Component
        Implements ISupportInitialize

        Private _controls As XRControlCollection

        Public Sub New()
            _controls = New XRControlCollection(Me)
        End Sub

        Public Property Name As String = ""
        Public Overridable Property Text As String = ""
        Public Property Tag As Object
        Public Property Visible As Boolean = True
        Public Property Font As Font
        Public Property ForeColor As Color = Color.Empty
        Public Property BackColor As Color = Color.Empty
        Public Property BorderColor As Color = Color.Empty
        Public Property BorderWidth As Single = 1
        Public Property Borders As BorderSide = BorderSide.None
        Public Property Padding As PaddingInfo
        Public Property TextAlignment As TextAlignment = TextAlignment.TopLeft
        Public Property Dpi As Single = 100
        Public Property AnchorHorizontal As HorizontalAnchorStyles
        Public Property AnchorVertical As VerticalAnchorStyles
        Public Property CanGrow As Boolean = True
        Public Property CanShrink As Boolean
        Public Property KeepTogether As Boolean
        Public Property Multiline As Boolean
        Public Property WordWrap As Boolean = True
        Public Property TextFormatString As String = ""
        Public Property TextFitMode As TextFitMode
        Public Property OddStyleName As String = ""
        Public ReadOnly Property StylePriority As New StylePriority()
        Public ReadOnly Property Styles As New XRControlStyles()
        Public ReadOnly Property ExpressionBindings As New ExpressionBindingCollection()
        Public ReadOnly Property DataBindings As New XRBindingCollection()

        Public ReadOnly Property Controls As XRControlCollection
            Get
                Return _controls
            End Get
        End Property

        ''' <summary>The control or band this one was added to.</summary>
        Public Property Parent As XRControl

        ''' <summary>The report that holds this control, found through its parents.</summary>
        Public ReadOnly Property Report As XtraReportBase
            Get
                Dim c As XRControl = Me
                While c IsNot Nothing
                    If TypeOf c Is XtraReportBase Then Return CType(c, XtraReportBase)
                    c = c.Parent
                End While
                Return Nothing
            End Get
        End Property

        ' Position and size in report units: LocationFloat/SizeF are the designer's, the F members read them.
        Public Property LocationFloat As New PointFloat(0, 0)
        Public Property SizeF As New SizeF(0, 0)

        Public Property LocationF As PointF
            Get
                Return New PointF(LocationFloat.X, LocationFloat.Y)
            End Get
            Set(value As PointF)
                LocationFloat = New PointFloat(value.X, value.Y)
            End Set
        End Property

        Public Property TopF As Single
            Get
                Return LocationFloat.Y
            End Get
            Set(value As Single)
                LocationFloat = New PointFloat(LocationFloat.X, value)
            End Set
        End Property

        Public Overridable Property WidthF As Single
            Get
                Return SizeF.Width
            End Get
            Set(value As Single)
                SizeF = New SizeF(value, SizeF.Height)
            End Set
        End Property

        Public Overridable Property HeightF As Single
            Get
                Return SizeF.Height
            End Get
            Set(value As Single)
                SizeF = New SizeF(SizeF.Width, value)
            End Set
        End Property

        Public Property Height As Integer
            Get
                Return CInt(HeightF)
            End Get
            Set(value As Integer)
                HeightF = value
            End Set
        End Property

        Public Property Width As Integer
            Get
                Return CInt(WidthF)
            End Get
            Set(value As Integer)
                WidthF = value
            End Set
        End Property

        Public ReadOnly Property BottomF As Single
            Get
                Return TopF + HeightF
            End Get
        End Property

        Public Event BeforePrint As PrintEventHandler
        Public Event TextChanged As EventHandler

        ''' <summary>Raises BeforePrint for this control, as a print engine would before it lays it out.</summary>
        Protected Overridable Sub OnBeforePrint(e As PrintEventArgs)
            RaiseEvent BeforePrint(Me, e)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        ''' <summary>This control's children and all theirs, depth first.</summary>
        Friend Iterator Function Descendants() As IEnumerable(Of XRControl)
            For Each c As XRControl In Controls
                Yield c
                For Each d In c.Descendants()
                    Yield d
                Next
            Next
        End Function
    End Class

    Public Class XRControlCollection
        Inherits CollectionBase

        Private ReadOnly _owner As XRControl

        Public Sub New(owner As XRControl)
            _owner = owner
        End Sub

        Default Public ReadOnly Property Item(index As Integer) As XRControl
            Get
                Return CType(List(index), XRControl)
            End Get
        End Property

        Default Public ReadOnly Property Item(name As String) As XRControl
            Get
                For Each c As XRControl In List
                    If c.Name = name Then Return c
                Next
                Return Nothing
            End Get
        End Property

        Public Function Add(control As XRControl) As Integer
            control.Parent = _owner
            Return List.Add(control)
        End Function

        Public Sub AddRange(controls As XRControl())
            For Each c In controls
                Add(c)
            Next
        End Sub

        Public Sub Remove(control As XRControl)
            List.Remove(control)
        End Sub

        Public Function Contains(control As XRControl) As Boolean
            Return List.Contains(control)
        End Function

        Public Function IndexOf(control As XRControl) As Integer
            Return List.IndexOf(control)
        End Function
    End Class

    ''' <summary>A report control that shows text; keeps its summary settings.</summary>
    Public Class XRFieldEmbeddableControl
        Inherits XRControl
    End Class

    Public Class XRLabel
        Inherits XRFieldEmbeddableControl

        Public Property Summary As New XRSummary()
        Public Property AutoWidth As Boolean

        Public Event SummaryGetResult As SummaryGetResultHandler
        Public Event SummaryReset As EventHandler
        Public Event SummaryRowChanged As EventHandler
        Public Event SummaryCalculated As TextFormatEventHandler
    End Class

    Public Class XRTableCell
        Inherits XRLabel

        Public Property Weight As Double = 1

        Public ReadOnly Property Row As XRTableRow
            Get
                Return TryCast(Parent, XRTableRow)
            End Get
        End Property
    End Class

    Public Class XRTableRow
        Inherits XRControl

        Private _cells As XRTableCellCollection

        Public Sub New()
            _cells = New XRTableCellCollection(Me)
        End Sub

        Public Property Weight As Double = 1

        Public ReadOnly Property Cells As XRTableCellCollection
            Get
                Return _cells
            End Get
        End Property

        Public ReadOnly Property Table As XRTable
            Get
                Return TryCast(Parent, XRTable)
            End Get
        End Property
    End Class

    Public Class XRTableCellCollection
        Inherits CollectionBase

        Private ReadOnly _row As XRTableRow

        Public Sub New(row As XRTableRow)
            _row = row
        End Sub

        Default Public ReadOnly Property Item(index As Integer) As XRTableCell
            Get
                Return CType(List(index), XRTableCell)
            End Get
        End Property

        Public Function Add(cell As XRTableCell) As Integer
            cell.Parent = _row
            _row.Controls.Add(cell)
            Return List.Add(cell)
        End Function

        Public Sub AddRange(cells As XRTableCell())
            For Each c In cells
                Add(c)
            Next
        End Sub

        Public Sub Remove(cell As XRTableCell)
            List.Remove(cell)
            _row.Controls.Remove(cell)
        End Sub

        Public Sub Insert(index As Integer, cell As XRTableCell)
            cell.Parent = _row
            _row.Controls.Add(cell)
            List.Insert(index, cell)
        End Sub

        Public Function Contains(cell As XRTableCell) As Boolean
            Return List.Contains(cell)
        End Function
    End Class

    Public Class XRTable
        Inherits XRControl

        Private _rows As XRTableRowCollection

        Public Sub New()
            _rows = New XRTableRowCollection(Me)
        End Sub

        Public ReadOnly Property Rows As XRTableRowCollection
            Get
                Return _rows
            End Get
        End Property

    End Class

    Public Class XRTableRowCollection
        Inherits CollectionBase

        Private ReadOnly _table As XRTable

        Public Sub New(table As XRTable)
            _table = table
        End Sub

        Default Public ReadOnly Property Item(index As Integer) As XRTableRow
            Get
                Return CType(List(index), XRTableRow)
            End Get
        End Property

        Public Function Add(row As XRTableRow) As Integer
            row.Parent = _table
            _table.Controls.Add(row)
            Return List.Add(row)
        End Function

        Public Sub AddRange(rows As XRTableRow())
            For Each r In rows
                Add(r)
            Next
        End Sub

        Public Sub Remove(row As XRTableRow)
            List.Remove(row)
            _table.Controls.Remove(row)
        End Sub
    End Class

    Public Class XRPanel
        Inherits XRControl
    End Class

    Public Class XRLine
        Inherits XRControl

        Public Property LineWidth As Single = 1
        Public Property LineStyle As System.Drawing.Drawing2D.DashStyle
        Public Property LineDirection As LineDirection
    End Class

    Public Class XRPictureBox
        Inherits XRControl

        Public Property Image As Image
        Public Property ImageUrl As String = ""
        Public Property ImageSource As DevExpress.XtraPrinting.Drawing.ImageSource
        Public Property Sizing As ImageSizeMode
        Public Property ImageAlignment As ImageAlignment
    End Class

    Public Class XRPageInfo
        Inherits XRControl

        Public Property Format As String = ""
        Public Property PageInfo As Integer
    End Class

    Public Class XRRichText
        Inherits XRControl

        Public Property SerializableRtfString As String = ""
    End Class

    Public Class XRBarCode
        Inherits XRControl

        Public Property Symbology As DevExpress.XtraPrinting.BarCode.BarCodeGeneratorBase
        Public Property ShowText As Boolean = True
    End Class

    ''' <summary>Places another report inside this one; keeps the report it was given.</summary>
    Public Class XRSubreport
        Inherits XRControl

        Public Property ReportSource As XtraReport
    End Class

End Namespace
