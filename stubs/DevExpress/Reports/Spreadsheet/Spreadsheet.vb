' Stand-in for DevExpress Spreadsheet (not served by any registry): a workbook of worksheets that
' keeps the cell values the code writes and hands them back (Cells(r, c) or Cells("A1"), Range,
' Search, Import of a DataTable, inserted rows). No formula is calculated; LoadDocument starts an
' empty workbook and keeps the path, SaveDocument writes the cell values as an .xlsx file (EPPlus),
' Print prints nothing.
Imports System.Text.RegularExpressions

Namespace Global.DevExpress.Spreadsheet

    Public Enum DocumentFormat
        Undefined = 0
        Xlsx = 1
        Xls = 2
        Xlsm = 3
        Xltx = 4
        Xltm = 5
        Xlt = 6
        Csv = 7
        Text = 8
        OpenXml = Xlsx
    End Enum

    Public Enum InsertCellsMode
        ShiftCellsDown = 0
        ShiftCellsRight = 1
        EntireRow = 2
        EntireColumn = 3
    End Enum

    ''' <summary>A cell's value: what was written, and its number or text reading.</summary>
    Public Class CellValue
        Private ReadOnly _value As Object

        Public Sub New(value As Object)
            If TypeOf value Is CellValue Then value = CType(value, CellValue)._value
            If TypeOf value Is DBNull Then value = Nothing
            _value = value
        End Sub

        Public Shared ReadOnly Empty As New CellValue(Nothing)

        Public ReadOnly Property IsEmpty As Boolean
            Get
                Return _value Is Nothing OrElse (TypeOf _value Is String AndAlso CStr(_value) = "")
            End Get
        End Property

        Public ReadOnly Property IsNumeric As Boolean
            Get
                Return TypeOf _value Is Double OrElse TypeOf _value Is Single OrElse TypeOf _value Is Decimal OrElse
                    TypeOf _value Is Integer OrElse TypeOf _value Is Long OrElse TypeOf _value Is Short OrElse TypeOf _value Is Byte
            End Get
        End Property

        Public ReadOnly Property NumericValue As Double
            Get
                If IsNumeric Then Return Convert.ToDouble(_value)
                If TypeOf _value Is DateTime Then Return CDate(_value).ToOADate()
                If TypeOf _value Is Boolean Then Return If(CBool(_value), 1, 0)
                Return 0
            End Get
        End Property

        ''' <summary>The value as it was written.</summary>
        Friend ReadOnly Property Raw As Object
            Get
                Return _value
            End Get
        End Property

        Public Overrides Function ToString() As String
            If _value Is Nothing Then Return ""
            Return Convert.ToString(_value, Globalization.CultureInfo.CurrentCulture)
        End Function

        Public Shared Widening Operator CType(value As Double) As CellValue
            Return New CellValue(value)
        End Operator

        Public Shared Widening Operator CType(value As String) As CellValue
            Return New CellValue(value)
        End Operator

        Public Shared Widening Operator CType(value As DateTime) As CellValue
            Return New CellValue(value)
        End Operator

        Public Shared Widening Operator CType(value As Boolean) As CellValue
            Return New CellValue(value)
        End Operator

        Public Shared Narrowing Operator CType(value As CellValue) As String
            Return If(value Is Nothing, Nothing, value.ToString())
        End Operator

        Public Shared Narrowing Operator CType(value As CellValue) As Double
            Return If(value Is Nothing, 0, value.NumericValue)
        End Operator
    End Class

    Public Class SpreadsheetFont
        Public Property Name As String = "Calibri"
        Public Property Size As Double = 11
        Public Property Bold As Boolean
        Public Property Italic As Boolean
        Public Property Color As System.Drawing.Color = System.Drawing.Color.Black
    End Class

    Public Class Borders
    End Class

    Public Class Style
        Public Property Name As String = ""
    End Class

    ''' <summary>A block of cells of one worksheet; Item(i) counts row by row from its top left.</summary>
    Public Class CellRange
        Implements IEnumerable(Of Cell)

        Friend Sub New(sheet As Worksheet, top As Integer, left As Integer, bottom As Integer, right As Integer)
            Worksheet = sheet
            TopRowIndex = top
            LeftColumnIndex = left
            BottomRowIndex = bottom
            RightColumnIndex = right
        End Sub

        Public ReadOnly Property Worksheet As Worksheet
        Public ReadOnly Property TopRowIndex As Integer
        Public ReadOnly Property LeftColumnIndex As Integer
        Public ReadOnly Property BottomRowIndex As Integer
        Public ReadOnly Property RightColumnIndex As Integer

        Public ReadOnly Property RowIndex As Integer
            Get
                Return TopRowIndex
            End Get
        End Property

        Public ReadOnly Property ColumnIndex As Integer
            Get
                Return LeftColumnIndex
            End Get
        End Property

        Default Public ReadOnly Property Item(index As Integer) As Cell
            Get
                Dim width = RightColumnIndex - LeftColumnIndex + 1
                Return Worksheet.Cells(TopRowIndex + index \ width, LeftColumnIndex + index Mod width)
            End Get
        End Property

        Default Public ReadOnly Property Item(row As Integer, column As Integer) As Cell
            Get
                Return Worksheet.Cells(TopRowIndex + row, LeftColumnIndex + column)
            End Get
        End Property

        ''' <summary>The value of the range's top-left cell; setting it writes every cell of the range.</summary>
        Public Overridable Property Value As CellValue
            Get
                Return Item(0).Value
            End Get
            Set(value As CellValue)
                For Each c In Me
                    c.Value = value
                Next
            End Set
        End Property

        Public Sub SetValue(value As Object)
            For Each c In Me
                c.SetValue(value)
            Next
        End Sub

        Public Iterator Function GetEnumerator() As IEnumerator(Of Cell) Implements IEnumerable(Of Cell).GetEnumerator
            For r = TopRowIndex To BottomRowIndex
                For c = LeftColumnIndex To RightColumnIndex
                    Yield Worksheet.Cells(r, c)
                Next
            Next
        End Function

        Private Function GetEnumerator1() As IEnumerator Implements IEnumerable.GetEnumerator
            Return GetEnumerator()
        End Function
    End Class

    ''' <summary>One cell: keeps its value, formula and number format.</summary>
    Public Class Cell
        Inherits CellRange

        Private _value As CellValue = CellValue.Empty

        Friend Sub New(sheet As Worksheet, row As Integer, column As Integer)
            MyBase.New(sheet, row, column, row, column)
        End Sub

        Public Overrides Property Value As CellValue
            Get
                Return _value
            End Get
            Set(value As CellValue)
                _value = If(value, CellValue.Empty)
            End Set
        End Property

        Public Property Formula As String = ""
        Public Property NumberFormat As String = ""
        Public Property Style As Style
        Public ReadOnly Property Font As New SpreadsheetFont()
        Public ReadOnly Property Borders As New Borders()

        Public ReadOnly Property DisplayText As String
            Get
                Dim raw = _value.Raw
                If raw Is Nothing Then Return ""
                If NumberFormat <> "" AndAlso TypeOf raw Is IFormattable Then
                    Try
                        Return CType(raw, IFormattable).ToString(NumberFormat, Globalization.CultureInfo.CurrentCulture)
                    Catch ex As FormatException
                    End Try
                End If
                Return _value.ToString()
            End Get
        End Property

        Public Shadows Sub SetValue(value As Object)
            _value = New CellValue(value)
        End Sub

        ''' <summary>Writes text as a spreadsheet would read it when typed: a number or date if it parses as one.</summary>
        Public Sub SetValueFromText(text As Object)
            Dim s = If(text Is Nothing OrElse TypeOf text Is DBNull, "", text.ToString())
            Dim d As Double
            Dim dt As DateTime
            If Double.TryParse(s, Globalization.NumberStyles.Any, Globalization.CultureInfo.CurrentCulture, d) Then
                _value = New CellValue(d)
            ElseIf DateTime.TryParse(s, dt) Then
                _value = New CellValue(dt)
            Else
                _value = New CellValue(s)
            End If
        End Sub

        Public Sub CopyFrom(source As Cell)
            _value = source.Value
            Formula = source.Formula
            NumberFormat = source.NumberFormat
            Style = source.Style
        End Sub

        Public Overrides Function ToString() As String
            Return _value.ToString()
        End Function
    End Class

    Public Class CellCollection
        Private ReadOnly _sheet As Worksheet

        Friend Sub New(sheet As Worksheet)
            _sheet = sheet
        End Sub

        Default Public ReadOnly Property Item(row As Integer, column As Integer) As Cell
            Get
                Return _sheet.GetCell(row, column)
            End Get
        End Property

        Default Public ReadOnly Property Item(reference As String) As Cell
            Get
                Dim rc = Worksheet.ParseReference(reference)
                Return _sheet.GetCell(rc.Item1, rc.Item2)
            End Get
        End Property
    End Class

    Public Class Row
        Private ReadOnly _sheet As Worksheet

        Friend Sub New(sheet As Worksheet, index As Integer)
            _sheet = sheet
            Me.Index = index
        End Sub

        Public ReadOnly Property Index As Integer
        Public Property Height As Double = 20

        Public Sub Insert()
            _sheet.InsertRow(Index)
        End Sub

        Public Sub Insert(mode As InsertCellsMode)
            _sheet.InsertRow(Index)
        End Sub
    End Class

    Public Class RowCollection
        Private ReadOnly _sheet As Worksheet

        Friend Sub New(sheet As Worksheet)
            _sheet = sheet
        End Sub

        Default Public ReadOnly Property Item(index As Integer) As Row
            Get
                Return New Row(_sheet, index)
            End Get
        End Property

        Public Sub Insert(index As Integer)
            _sheet.InsertRow(index)
        End Sub

        ''' <summary>Height given to every row; kept only.</summary>
        Public Property Height As Double = 20
    End Class

    Public Class Column
        Private ReadOnly _sheet As Worksheet

        Friend Sub New(sheet As Worksheet, index As Integer)
            _sheet = sheet
            Me.Index = index
        End Sub

        Public ReadOnly Property Index As Integer

        ''' <summary>The cells of this column that hold a value, top to bottom.</summary>
        Public ReadOnly Property ExistingCells As IEnumerable(Of Cell)
            Get
                Return _sheet.CellsInColumn(Index)
            End Get
        End Property

        Public Property Width As Double = 64
        Public Property Visible As Boolean = True
    End Class

    Public Class ColumnCollection
        Private ReadOnly _sheet As Worksheet
        Private ReadOnly _columns As New Dictionary(Of Integer, Column)

        Friend Sub New(sheet As Worksheet)
            _sheet = sheet
        End Sub

        Default Public ReadOnly Property Item(index As Integer) As Column
            Get
                If Not _columns.ContainsKey(index) Then _columns(index) = New Column(_sheet, index)
                Return _columns(index)
            End Get
        End Property

        ''' <summary>Width given to every column; kept only.</summary>
        Public Property Width As Double = 64

        Public Sub AutoFit(firstColumn As Integer, lastColumn As Integer)
        End Sub
    End Class

    Public Class SearchOptions
        Public Property MatchCase As Boolean
        Public Property MatchEntireCellContents As Boolean
    End Class

    Public Class WorksheetView
        Public Property Zoom As Integer = 100
    End Class

    Public Class DefinedName
        Public Sub New(name As String, range As CellRange)
            Me.Name = name
            Me.Range = range
        End Sub

        Public Property Name As String
        Public Property Range As CellRange
    End Class

    Public Class DefinedNameCollection
        Implements IEnumerable(Of DefinedName)

        Private ReadOnly _names As New List(Of DefinedName)

        Public Function GetDefinedName(name As String) As DefinedName
            Return _names.FirstOrDefault(Function(n) String.Equals(n.Name, name, StringComparison.OrdinalIgnoreCase))
        End Function

        Public Function Add(name As String, range As CellRange) As DefinedName
            Dim dn As New DefinedName(name, range)
            _names.Add(dn)
            Return dn
        End Function

        Public ReadOnly Property Count As Integer
            Get
                Return _names.Count
            End Get
        End Property

        Public Function GetEnumerator() As IEnumerator(Of DefinedName) Implements IEnumerable(Of DefinedName).GetEnumerator
            Return _names.GetEnumerator()
        End Function

        Private Function GetEnumerator1() As IEnumerator Implements IEnumerable.GetEnumerator
            Return _names.GetEnumerator()
        End Function
    End Class

    ''' <summary>A worksheet: the cells written to it, kept by row and column.</summary>
    Public Class Worksheet
        Private ReadOnly _store As New Dictionary(Of Long, Cell)

        Friend Sub New(workbook As IWorkbook, name As String)
            Me.Workbook = workbook
            Me.Name = name
            Cells = New CellCollection(Me)
            Rows = New RowCollection(Me)
            Columns = New ColumnCollection(Me)
        End Sub

        Public ReadOnly Property Workbook As IWorkbook
        Public Property Name As String
        Public Property Visible As Boolean = True
        Public ReadOnly Property Cells As CellCollection
        Public ReadOnly Property Rows As RowCollection
        Public ReadOnly Property Columns As ColumnCollection
        Public ReadOnly Property ActiveView As New WorksheetView()
        Public ReadOnly Property Charts As New List(Of DevExpress.Spreadsheet.Charts.Chart)()

        Private Shared Function Key(row As Integer, column As Integer) As Long
            Return CLng(row) * 100000L + column
        End Function

        Friend Function GetCell(row As Integer, column As Integer) As Cell
            Dim k = Key(row, column)
            Dim c As Cell = Nothing
            If Not _store.TryGetValue(k, c) Then
                c = New Cell(Me, row, column)
                _store(k) = c
            End If
            Return c
        End Function

        Friend Function UsedCells() As List(Of Cell)
            Return _store.Values.Where(Function(c) Not c.Value.IsEmpty).ToList()
        End Function

        Friend Function CellsInColumn(column As Integer) As List(Of Cell)
            Return _store.Values.Where(Function(c) c.ColumnIndex = column AndAlso Not c.Value.IsEmpty).OrderBy(Function(c) c.RowIndex).ToList()
        End Function

        ''' <summary>Moves every cell at or below the row one row down.</summary>
        Friend Sub InsertRow(index As Integer)
            Dim moved = _store.Values.Where(Function(c) c.RowIndex >= index).ToList()
            For Each c In moved
                _store.Remove(Key(c.RowIndex, c.ColumnIndex))
            Next
            For Each c In moved
                Dim shifted As New Cell(Me, c.RowIndex + 1, c.ColumnIndex)
                shifted.CopyFrom(c)
                _store(Key(shifted.RowIndex, shifted.ColumnIndex)) = shifted
            Next
        End Sub

        ''' <summary>Turns "B3" (or "B3:D5") into zero-based (row, column) of its first cell.</summary>
        Friend Shared Function ParseReference(reference As String) As Tuple(Of Integer, Integer)
            Dim m = Regex.Match(reference.Split(":"c)(0).Replace("$", "").Trim(), "^([A-Za-z]+)([0-9]+)$")
            If Not m.Success Then Throw New ArgumentException("Invalid cell reference: " & reference)
            Dim col = 0
            For Each ch In m.Groups(1).Value.ToUpperInvariant()
                col = col * 26 + (AscW(ch) - AscW("A"c) + 1)
            Next
            Return Tuple.Create(Integer.Parse(m.Groups(2).Value) - 1, col - 1)
        End Function

        Default Public ReadOnly Property Item(row As Integer, column As Integer) As Cell
            Get
                Return GetCell(row, column)
            End Get
        End Property

        Default Public ReadOnly Property Item(reference As String) As Cell
            Get
                Return Cells(reference)
            End Get
        End Property

        Public Function Range(reference As String) As CellRange
            Dim parts = reference.Split(":"c)
            Dim first = ParseReference(parts(0))
            Dim last = If(parts.Length > 1, ParseReference(parts(1)), first)
            Return New CellRange(Me, first.Item1, first.Item2, last.Item1, last.Item2)
        End Function

        Public Function GetCellValue(column As Integer, row As Integer) As CellValue
            Return GetCell(row, column).Value
        End Function

        ''' <summary>Writes the table from the given cell on, with its column names above when asked.</summary>
        Public Sub Import(table As DataTable, addHeader As Boolean, firstRowIndex As Integer, firstColumnIndex As Integer)
            Dim r = firstRowIndex
            If addHeader Then
                For c = 0 To table.Columns.Count - 1
                    GetCell(r, firstColumnIndex + c).SetValue(table.Columns(c).ColumnName)
                Next
                r += 1
            End If
            For Each dr As DataRow In table.Rows
                For c = 0 To table.Columns.Count - 1
                    GetCell(r, firstColumnIndex + c).SetValue(dr(c))
                Next
                r += 1
            Next
        End Sub

        Public Function Search(text As String) As IEnumerable(Of Cell)
            Return Search(text, New SearchOptions())
        End Function

        ''' <summary>The cells whose text holds (or, with MatchEntireCellContents, is) the given text, row by row.</summary>
        Public Function Search(text As String, options As SearchOptions) As IEnumerable(Of Cell)
            Dim cmp = If(options.MatchCase, StringComparison.Ordinal, StringComparison.OrdinalIgnoreCase)
            Return _store.Values.Where(Function(c) Not c.Value.IsEmpty AndAlso
                    If(options.MatchEntireCellContents, String.Equals(c.Value.ToString(), text, cmp), c.Value.ToString().IndexOf(text, cmp) >= 0)).
                OrderBy(Function(c) c.RowIndex).ThenBy(Function(c) c.ColumnIndex).ToList()
        End Function

        Public Sub ScrollTo(row As Integer, column As Integer)
        End Sub

        ''' <summary>Takes over the cells of another worksheet.</summary>
        Public Sub CopyFrom(source As Worksheet)
            _store.Clear()
            For Each c In source._store.Values
                GetCell(c.RowIndex, c.ColumnIndex).CopyFrom(c)
            Next
        End Sub
    End Class

    Public Class WorksheetCollection
        Implements IEnumerable(Of Worksheet)

        Private ReadOnly _book As IWorkbook
        Private ReadOnly _sheets As New List(Of Worksheet)
        Private _active As Worksheet

        Friend Sub New(book As IWorkbook)
            _book = book
        End Sub

        Default Public ReadOnly Property Item(index As Integer) As Worksheet
            Get
                Return _sheets(index)
            End Get
        End Property

        Default Public ReadOnly Property Item(name As String) As Worksheet
            Get
                Dim ws = _sheets.FirstOrDefault(Function(s) String.Equals(s.Name, name, StringComparison.OrdinalIgnoreCase))
                If ws Is Nothing Then Throw New ArgumentException("No worksheet named " & name)
                Return ws
            End Get
        End Property

        Public ReadOnly Property Count As Integer
            Get
                Return _sheets.Count
            End Get
        End Property

        Public Property ActiveWorksheet As Worksheet
            Get
                If _active Is Nothing OrElse Not _sheets.Contains(_active) Then _active = _sheets.FirstOrDefault()
                Return _active
            End Get
            Set(value As Worksheet)
                _active = value
            End Set
        End Property

        Private Function NewName() As String
            Dim i = _sheets.Count + 1
            While Contains("Sheet" & i)
                i += 1
            End While
            Return "Sheet" & i
        End Function

        Public Function Add() As Worksheet
            Return Add(NewName())
        End Function

        Public Function Add(name As String) As Worksheet
            Dim ws As New Worksheet(_book, name)
            _sheets.Add(ws)
            Return ws
        End Function

        Public Function Insert(index As Integer, name As String) As Worksheet
            Dim ws As New Worksheet(_book, name)
            _sheets.Insert(index, ws)
            Return ws
        End Function

        Public Function Insert(index As Integer) As Worksheet
            Return Insert(index, NewName())
        End Function

        Public Sub Remove(sheet As Worksheet)
            _sheets.Remove(sheet)
        End Sub

        Public Sub RemoveAt(index As Integer)
            _sheets.RemoveAt(index)
        End Sub

        Public Function Contains(name As String) As Boolean
            Return _sheets.Any(Function(s) String.Equals(s.Name, name, StringComparison.OrdinalIgnoreCase))
        End Function

        Public Function Contains(sheet As Worksheet) As Boolean
            Return _sheets.Contains(sheet)
        End Function

        Friend Sub Clear()
            _sheets.Clear()
            _active = Nothing
        End Sub

        Public Function GetEnumerator() As IEnumerator(Of Worksheet) Implements IEnumerable(Of Worksheet).GetEnumerator
            Return _sheets.GetEnumerator()
        End Function

        Private Function GetEnumerator1() As IEnumerator Implements IEnumerable.GetEnumerator
            Return _sheets.GetEnumerator()
        End Function
    End Class

    Public Interface IWorkbook
        ReadOnly Property Worksheets As WorksheetCollection
        ReadOnly Property Sheets As WorksheetCollection
        ReadOnly Property DefinedNames As DefinedNameCollection
        Sub LoadDocument(fileName As String)
        Sub SaveDocument(fileName As String)
    End Interface

    ''' <summary>A workbook with one empty sheet to begin with.</summary>
    Public Class Workbook
        Implements IWorkbook, IDisposable

        Private _disposed As Boolean

        Public Sub New()
            Worksheets = New WorksheetCollection(Me)
            Worksheets.Add("Sheet1")
        End Sub

        Public ReadOnly Property Worksheets As WorksheetCollection Implements IWorkbook.Worksheets

        Public ReadOnly Property Sheets As WorksheetCollection Implements IWorkbook.Sheets
            Get
                Return Worksheets
            End Get
        End Property

        Public ReadOnly Property DefinedNames As New DefinedNameCollection() Implements IWorkbook.DefinedNames

        ''' <summary>The path of the document last loaded or saved.</summary>
        Public Property DocumentPath As String = ""

        Public ReadOnly Property IsDisposed As Boolean
            Get
                Return _disposed
            End Get
        End Property

        ''' <summary>Starts again from one empty sheet.</summary>
        Public Sub CreateNewDocument()
            Worksheets.Clear()
            Worksheets.Add("Sheet1")
            DocumentPath = ""
        End Sub

        Public Sub LoadDocument(fileName As String) Implements IWorkbook.LoadDocument
            CreateNewDocument()
            DocumentPath = fileName
        End Sub

        Public Sub LoadDocument(fileName As String, format As DocumentFormat)
            LoadDocument(fileName)
        End Sub

        Public Sub LoadDocument(stream As IO.Stream)
            CreateNewDocument()
        End Sub

        Public Sub LoadDocument(stream As IO.Stream, format As DocumentFormat)
            CreateNewDocument()
        End Sub

        ''' <summary>Writes the sheets' cell values as an .xlsx file (EPPlus): no formats, formulas or charts.</summary>
        Public Sub SaveDocument(fileName As String) Implements IWorkbook.SaveDocument
            Using package As New OfficeOpenXml.ExcelPackage()
                For Each sheet As Worksheet In Worksheets
                    Dim target = package.Workbook.Worksheets.Add(sheet.Name)
                    For Each c As Cell In sheet.UsedCells()
                        target.Cells(c.RowIndex + 1, c.ColumnIndex + 1).Value = c.Value.Raw
                    Next
                Next
                IO.File.WriteAllBytes(fileName, package.GetAsByteArray())
            End Using
            DocumentPath = fileName
        End Sub

        Public Sub SaveDocument(fileName As String, format As DocumentFormat)
            SaveDocument(fileName)
        End Sub

        Public Sub SaveDocument(stream As IO.Stream, format As DocumentFormat)
        End Sub

        ' The document's bytes in the given format: no file writer, so empty.
        Public Function SaveDocument(format As DocumentFormat) As Byte()
            Return New Byte() {}
        End Function

        Public Sub LoadDocument(bytes As Byte(), format As DocumentFormat)
            CreateNewDocument()
        End Sub

        Public Sub Print()
        End Sub

        Public Sub Print(settings As System.Drawing.Printing.PrinterSettings)
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            _disposed = True
        End Sub
    End Class

End Namespace

Namespace Global.DevExpress.Spreadsheet.Charts

    Public Class ChartTitle
        Public Property Text As String = ""

        Public Sub SetValue(value As String)
            Text = value
        End Sub
    End Class

    ''' <summary>A chart placed on a worksheet: its name and title.</summary>
    Public Class Chart
        Public Property Name As String = ""
        Public ReadOnly Property Title As New ChartTitle()
    End Class

End Namespace
