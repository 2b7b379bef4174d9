' Stand-in for DevExpress XtraReports.UI (not served by any registry): the report itself, its
' bands and their collections. A report keeps its bands, controls, DataSource/DataMember, fields
' and styles; GetCurrentColumnValue reads the current row of its data source. CreateDocument and
' Print lay nothing out; ExportToPdf writes a plain PDF of the report's texts and rows (PlainPdf.vb),
' an export to Excel an empty file to a path.
Imports System.Drawing.Printing
Imports DevExpress.XtraPrinting

Namespace Global.DevExpress.XtraReports

    Public Enum ScriptLanguage
        CSharp = 0
        VisualBasic = 1
        JScript = 2
    End Enum

End Namespace

Namespace Global.DevExpress.XtraReports.UI

    Public Enum PageBreak
        None = 0
        BeforeBand = 1
        AfterBand = 2
        BeforeBandExceptFirstEntry = 3
        AfterBandExceptLastEntry = 4
    End Enum

    Public Enum GroupUnion
        None = 0
        WholePage = 1
        WithFirstDetail = 2
    End Enum

    Public Enum GroupFooterUnion
        None = 0
        WithLastDetail = 1
    End Enum

    Public Enum XRColumnSortOrder
        None = 0
        Ascending = 1
        Descending = 2
    End Enum

    Public Enum ReportUnit
        HundredthsOfAnInch = 0
        TenthsOfAMillimeter = 1
        Pixels = 2
    End Enum

    Public Class GroupField
        Public Sub New()
        End Sub

        Public Sub New(fieldName As String)
            Me.FieldName = fieldName
        End Sub

        Public Sub New(fieldName As String, sortOrder As XRColumnSortOrder)
            Me.FieldName = fieldName
            Me.SortOrder = sortOrder
        End Sub

        Public Property FieldName As String = ""
        Public Property SortOrder As XRColumnSortOrder = XRColumnSortOrder.Ascending
    End Class

    Public Class GroupFieldCollection
        Inherits CollectionBase

        Default Public ReadOnly Property Item(index As Integer) As GroupField
            Get
                Return CType(List(index), GroupField)
            End Get
        End Property

        Public Function Add(field As GroupField) As Integer
            Return List.Add(field)
        End Function

        Public Sub AddRange(fields As GroupField())
            For Each f In fields
                List.Add(f)
            Next
        End Sub

        Public Sub Remove(field As GroupField)
            List.Remove(field)
        End Sub
    End Class

    Public Class HierarchyPrintOptions
        Public Property Indent As Single
    End Class

    ''' <summary>A horizontal strip of a report; its Controls are the elements it holds.</summary>
    Public Class Band
        Inherits XRControl

        Public Property PageBreak As PageBreak
        Public Property Level As Integer
        Public ReadOnly Property SubBands As New SubBandCollection(Me)
    End Class

    Public Class SubBand
        Inherits Band
    End Class

    Public Class SubBandCollection
        Inherits CollectionBase

        Private ReadOnly _owner As Band

        Public Sub New(owner As Band)
            _owner = owner
        End Sub

        Default Public ReadOnly Property Item(index As Integer) As SubBand
            Get
                Return CType(List(index), SubBand)
            End Get
        End Property

        Public Function Add(band As SubBand) As Integer
            band.Parent = _owner
            Return List.Add(band)
        End Function

        Public Sub AddRange(bands As SubBand())
            For Each b In bands
                Add(b)
            Next
        End Sub
    End Class

    Public Class DetailBand
        Inherits Band

        Public ReadOnly Property SortFields As New GroupFieldCollection()
        Public ReadOnly Property HierarchyPrintOptions As New HierarchyPrintOptions()
        Public Property KeepTogetherWithDetailReports As Boolean
    End Class

    Public Class TopMarginBand
        Inherits Band
    End Class

    Public Class BottomMarginBand
        Inherits Band
    End Class

    Public Class PageHeaderBand
        Inherits Band
    End Class

    Public Class PageFooterBand
        Inherits Band
    End Class

    Public Class ReportHeaderBand
        Inherits Band
    End Class

    Public Class ReportFooterBand
        Inherits Band

        Public Property PrintAtBottom As Boolean
    End Class

    Public Class GroupHeaderBand
        Inherits Band

        Public ReadOnly Property GroupFields As New GroupFieldCollection()
        Public Property RepeatEveryPage As Boolean
        Public Property GroupUnion As GroupUnion
        Public Property SortingSummary As New XRGroupSortingSummary()

        Public Event SortingSummaryRowChanged As EventHandler(Of GroupSortingSummaryRowChangedEventArgs)
        Public Event SortingSummaryReset As EventHandler
        Public Event SortingSummaryGetResult As EventHandler(Of GroupSortingSummaryGetResultEventArgs)
    End Class

    Public Class GroupFooterBand
        Inherits Band

        Public Property RepeatEveryPage As Boolean
        Public Property GroupUnion As GroupFooterUnion
        Public Property PrintAtBottom As Boolean
    End Class

    Public Class BandCollection
        Inherits CollectionBase

        Private ReadOnly _owner As XtraReportBase

        Public Sub New(owner As XtraReportBase)
            _owner = owner
        End Sub

        Default Public ReadOnly Property Item(index As Integer) As Band
            Get
                Return CType(List(index), Band)
            End Get
        End Property

        Default Public ReadOnly Property Item(name As String) As Band
            Get
                For Each b As Band In List
                    If b.Name = name Then Return b
                Next
                Return Nothing
            End Get
        End Property

        Public Function Add(band As Band) As Integer
            band.Parent = _owner
            Return List.Add(band)
        End Function

        Public Sub AddRange(bands As Band())
            For Each b In bands
                Add(b)
            Next
        End Sub

        Public Sub Remove(band As Band)
            List.Remove(band)
        End Sub

        Public Function Contains(band As Band) As Boolean
            Return List.Contains(band)
        End Function

        Public Function IndexOf(band As Band) As Integer
            Return List.IndexOf(band)
        End Function
    End Class

    ''' <summary>A report or detail report: holds bands and reads rows from its data source.</summary>
    Public Class XtraReportBase
        Inherits Band

        Private _bands As BandCollection

        Public Sub New()
            _bands = New BandCollection(Me)
        End Sub

        Public ReadOnly Property Bands As BandCollection
            Get
                Return _bands
            End Get
        End Property

        Public Property DataSource As Object
        Public Property DataMember As String = ""
        Public Property FilterString As String = ""

        ''' <summary>The row the report is at; 0 while no engine moves through the rows.</summary>
        Public ReadOnly Property CurrentRowIndex As Integer
            Get
                Return 0
            End Get
        End Property

        Public Event DataSourceRowChanged As DataSourceRowEventHandler

        ''' <summary>The rows this report reads: its DataSource (or the parent report's) narrowed by DataMember.</summary>
        Protected Function GetRows() As IList
            Dim src As Object = DataSource
            If src Is Nothing Then
                Dim owner = TryCast(Parent, XtraReportBase)
                While src Is Nothing AndAlso owner IsNot Nothing
                    src = owner.DataSource
                    owner = TryCast(owner.Parent, XtraReportBase)
                End While
            End If
            If src Is Nothing Then Return Nothing

            Dim ds = TryCast(src, DataSet)
            If ds IsNot Nothing Then
                Dim table As DataTable = Nothing
                If String.IsNullOrEmpty(DataMember) Then
                    If ds.Tables.Count > 0 Then table = ds.Tables(0)
                ElseIf ds.Tables.Contains(DataMember) Then
                    table = ds.Tables(DataMember)
                Else
                    ' A path "table.relation": the relation's child table holds the rows.
                    Dim last = DataMember.Substring(DataMember.LastIndexOf("."c) + 1)
                    If ds.Relations.Contains(last) Then
                        table = ds.Relations(last).ChildTable
                    ElseIf ds.Tables.Contains(last) Then
                        table = ds.Tables(last)
                    End If
                End If
                Return If(table Is Nothing, Nothing, CType(table.DefaultView, IList))
            End If

            Dim dt = TryCast(src, DataTable)
            If dt IsNot Nothing Then Return dt.DefaultView
            Dim listSource = TryCast(src, IListSource)
            If listSource IsNot Nothing Then Return listSource.GetList()
            Return TryCast(src, IList)
        End Function

        Public ReadOnly Property RowCount As Integer
            Get
                Dim rows = GetRows()
                Return If(rows Is Nothing, 0, rows.Count)
            End Get
        End Property

        Public Function GetCurrentRow() As Object
            Dim rows = GetRows()
            If rows Is Nothing OrElse CurrentRowIndex >= rows.Count Then Return Nothing
            Return rows(CurrentRowIndex)
        End Function

        Public Function GetCurrentColumnValue(columnName As String) As Object
            Dim row = GetCurrentRow()
            If row Is Nothing Then Return Nothing
            Return ColumnValue(row, columnName)
        End Function

        ''' <summary>The row's value of the column (a DataRowView's column or the object's property); Nothing without one.</summary>
        Protected Shared Function ColumnValue(row As Object, columnName As String) As Object
            Dim drv = TryCast(row, DataRowView)
            If drv IsNot Nothing Then
                If drv.Row.Table.Columns.Contains(columnName) Then Return drv(columnName)
                Return Nothing
            End If
            Dim prop = TypeDescriptor.GetProperties(row).Find(columnName, True)
            Return If(prop Is Nothing, Nothing, prop.GetValue(row))
        End Function

        Public Function GetCurrentColumnValue(Of T)(columnName As String) As T
            Return CType(GetCurrentColumnValue(columnName), T)
        End Function
    End Class

    Public Class DetailReportBand
        Inherits XtraReportBase
    End Class

    Public Class XRControlStyleSheet
        Inherits CollectionBase

        Default Public ReadOnly Property Item(index As Integer) As XRControlStyle
            Get
                Return CType(List(index), XRControlStyle)
            End Get
        End Property

        Default Public ReadOnly Property Item(name As String) As XRControlStyle
            Get
                For Each s As XRControlStyle In List
                    If s.Name = name Then Return s
                Next
                Return Nothing
            End Get
        End Property

        Public Function Add(style As XRControlStyle) As Integer
            Return List.Add(style)
        End Function

        Public Sub AddRange(styles As XRControlStyle())
            For Each s In styles
                List.Add(s)
            Next
        End Sub
    End Class

    Public Class XRControlStyle
        Inherits System.ComponentModel.Component

        Public Property Name As String = ""
        Public Property BackColor As Color = Color.Empty
        Public Property ForeColor As Color = Color.Empty
        Public Property BorderColor As Color = Color.Empty
        Public Property BorderWidth As Single = 1
        Public Property Borders As BorderSide
        Public Property Font As Font
        Public Property Padding As PaddingInfo
        Public Property TextAlignment As TextAlignment
    End Class

    Public Class FormattingRule
        Inherits System.ComponentModel.Component

        Public Property Name As String = ""
        Public Property Condition As String = ""
        Public Property DataMember As String = ""
        Public Property DataSource As Object
    End Class

    Public Class FormattingRuleSheet
        Inherits CollectionBase

        Public Sub AddRange(rules As FormattingRule())
            For Each r In rules
                List.Add(r)
            Next
        End Sub

        Public Function Add(rule As FormattingRule) As Integer
            Return List.Add(rule)
        End Function
    End Class

    Public Class ComponentStorage
        Inherits CollectionBase

        Public Sub AddRange(components As IComponent())
            For Each c In components
                List.Add(c)
            Next
        End Sub

        Public Function Add(component As IComponent) As Integer
            Return List.Add(component)
        End Function
    End Class

    ''' <summary>The report: page settings, fields, styles and parameters it keeps; a PDF export writes its texts and rows, an Excel export an empty file to a path.</summary>
    Public Class XtraReport
        Inherits XtraReportBase

        Private _layout As Byte()
        Private _disposed As Boolean

        Public Property Margins As New Margins(100, 100, 100, 100)
        Public Property PageWidth As Integer = 850
        Public Property PageHeight As Integer = 1100
        Public Property PaperKind As PaperKind = PaperKind.Letter
        Public Property Landscape As Boolean
        Public Property Version As String = ""
        Public Property DataSourceSchema As String = ""
        Public Property ScriptLanguage As ScriptLanguage
        Public Property ReportUnit As ReportUnit
        Public Property SnapGridSize As Single
        Public Property DisplayName As String = ""
        Public ReadOnly Property CalculatedFields As New CalculatedFieldCollection()
        Public ReadOnly Property StyleSheet As New XRControlStyleSheet()
        Public ReadOnly Property FormattingRuleSheet As New FormattingRuleSheet()
        Public ReadOnly Property ComponentStorage As New ComponentStorage()
        Public ReadOnly Property Parameters As New DevExpress.XtraReports.Parameters.ParameterCollection()
        Public ReadOnly Property ExportOptions As New ExportOptions()
        Public ReadOnly Property PrintingSystem As New PrintingSystem()

        Public ReadOnly Property IsDisposed As Boolean
            Get
                Return _disposed
            End Get
        End Property

        Protected Overrides Sub Dispose(disposing As Boolean)
            _disposed = True
            MyBase.Dispose(disposing)
        End Sub

        ''' <summary>Every control in the report's bands (and their sub-bands) that is a T.</summary>
        Public Iterator Function AllControls(Of T As XRControl)() As IEnumerable(Of T)
            For Each b As Band In Bands
                For Each c In BandControls(b)
                    If TypeOf c Is T Then Yield CType(c, T)
                Next
            Next
        End Function

        Private Iterator Function BandControls(b As Band) As IEnumerable(Of XRControl)
            For Each c In b.Descendants()
                Yield c
            Next
            For Each s As SubBand In b.SubBands
                For Each c In BandControls(s)
                    Yield c
                Next
            Next
            Dim detail = TryCast(b, XtraReportBase)
            If detail IsNot Nothing Then
                For Each inner As Band In detail.Bands
                    For Each c In BandControls(inner)
                        Yield c
                    Next
                Next
            End If
        End Function

        ''' <summary>Keeps the layout read from the stream; the bands built in code stay as they are.</summary>
        Public Sub LoadLayout(stream As IO.Stream)
            Using ms As New IO.MemoryStream()
                stream.CopyTo(ms)
                _layout = ms.ToArray()
            End Using
        End Sub

        Public Sub LoadLayout(fileName As String)
            _layout = IO.File.ReadAllBytes(fileName)
        End Sub

        ''' <summary>Writes back the layout that was loaded, if any.</summary>
        Public Sub SaveLayout(stream As IO.Stream)
            If _layout IsNot Nothing Then stream.Write(_layout, 0, _layout.Length)
        End Sub

        Public Sub SaveLayout(fileName As String)
            IO.File.WriteAllBytes(fileName, If(_layout, New Byte() {}))
        End Sub

        Public Sub CreateDocument()
        End Sub

        Public Sub CreateDocument(buildPagesInBackground As Boolean)
        End Sub

        Public Sub ExportToPdf(path As String)
            Using fs As New IO.FileStream(path, IO.FileMode.Create, IO.FileAccess.Write)
                ExportToPdf(fs)
            End Using
        End Sub

        Public Sub ExportToPdf(path As String, options As PdfExportOptions)
            ExportToPdf(path)
        End Sub

        ''' <summary>Writes a plain PDF of the report's texts (TextLines), pages as large as PageWidth/PageHeight.</summary>
        Public Sub ExportToPdf(stream As IO.Stream)
            PlainPdf.Write(stream, TextLines(), PageWidth * 0.72F, PageHeight * 0.72F)
        End Sub

        Public Sub ExportToPdf(stream As IO.Stream, options As PdfExportOptions)
            ExportToPdf(stream)
        End Sub

        ' Bands in the order they print.
        Private Shared ReadOnly s_bandOrder As Type() = {GetType(TopMarginBand), GetType(ReportHeaderBand), GetType(PageHeaderBand), GetType(GroupHeaderBand),
            GetType(DetailBand), GetType(DetailReportBand), GetType(GroupFooterBand), GetType(ReportFooterBand), GetType(PageFooterBand), GetType(BottomMarginBand)}

        ''' <summary>The report's texts, a line per band: the detail band once per row of the data
        ''' source, its controls bound to a field ("Text" binding or a "[field]" expression) showing
        ''' the row's value; the other bands' controls their Text.</summary>
        Friend Function TextLines() As List(Of String)
            Dim lines As New List(Of String)
            Dim rows = GetRows()
            For Each b In Bands.Cast(Of Band)().OrderBy(Function(x) Array.FindIndex(s_bandOrder, Function(t) t.IsInstanceOfType(x)))
                If TypeOf b Is DetailBand AndAlso rows IsNot Nothing Then
                    For Each row In rows
                        lines.Add(String.Join("  ", BandControls(b).Select(Function(c) ControlText(c, row)).Where(Function(t) t <> "")))
                    Next
                Else
                    lines.Add(String.Join("  ", BandControls(b).Select(Function(c) ControlText(c, Nothing)).Where(Function(t) t <> "")))
                End If
            Next
            lines.RemoveAll(Function(l) l = "")
            Return lines
        End Function

        Private Shared Function ControlText(c As XRControl, row As Object) As String
            If Not c.Visible Then Return ""
            If row IsNot Nothing Then
                For Each b As XRBinding In c.DataBindings
                    If b.PropertyName = "Text" Then Return FieldText(row, b.DataMember, b.FormatString)
                Next
                For Each e As ExpressionBinding In c.ExpressionBindings
                    Dim m = System.Text.RegularExpressions.Regex.Match(e.Expression, "^\[([^\]]+)\]$")
                    If e.PropertyName = "Text" AndAlso m.Success Then Return FieldText(row, m.Groups(1).Value, c.TextFormatString)
                Next
            End If
            Return If(c.Text, "")
        End Function

        ' The row's value of the field (the last part of "table.field"), formatted as a "{0:...}" format says.
        Private Shared Function FieldText(row As Object, member As String, format As String) As String
            Dim value = ColumnValue(row, member.Substring(member.LastIndexOf("."c) + 1))
            If value Is Nothing OrElse value Is DBNull.Value Then Return ""
            Return If(String.IsNullOrEmpty(format), value.ToString(), String.Format(format, value))
        End Function

        Public Sub ExportToXls(path As String)
            IO.File.WriteAllBytes(path, New Byte() {})
        End Sub

        Public Sub ExportToXls(stream As IO.Stream, options As XlsExportOptions)
        End Sub

        Public Sub ExportToXlsx(path As String)
            IO.File.WriteAllBytes(path, New Byte() {})
        End Sub

        Public Sub ExportToXlsx(stream As IO.Stream, options As XlsxExportOptions)
        End Sub
    End Class

    ''' <summary>Shows a report's preview or prints it; here nothing is shown or printed.</summary>
    Public Class ReportPrintTool
        Implements IDisposable

        Public Sub New(report As XtraReport)
            Me.Report = report
        End Sub

        Public Sub New(report As XtraReport, createDocument As Boolean)
            Me.Report = report
        End Sub

        Public ReadOnly Property Report As XtraReport

        Public ReadOnly Property PrintingSystem As PrintingSystem
            Get
                Return Report.PrintingSystem
            End Get
        End Property

        Public Sub ShowRibbonPreview()
        End Sub

        Public Sub ShowRibbonPreview(lookAndFeel As DevExpress.LookAndFeel.UserLookAndFeel)
        End Sub

        Public Sub Print()
        End Sub

        Public Sub Print(printerName As String)
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class

End Namespace
