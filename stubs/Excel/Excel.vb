' Stand-in for Microsoft.Office.Interop.Excel (Excel automation over COM, which Mono lacks), with
' the members dratenex's reports call: ApplicationClass, Workbooks.Open, Workbook.Worksheets(name),
' Worksheet.Cells(row, column) and its Value, Workbook.SaveAs and Close, Application.Quit. The
' workbook is a real file, read and written by EPPlus (Office Open XML). SaveAs on a name without
' an extension adds ".xls", the name the callers then open.
Imports System.IO
Imports OfficeOpenXml

Namespace Microsoft.Office.Interop.Excel

    Public Class Application
        Public ReadOnly Property Workbooks As New Workbooks()
        Public Property Caption As String = "Microsoft Excel"

        Public Sub Quit()
            For Each book As Workbook In Workbooks.openBooks.ToArray()
                book.Close(False)
            Next
        End Sub
    End Class

    Public Class ApplicationClass
        Inherits Application
    End Class

    Public Class Workbooks
        Friend ReadOnly openBooks As New List(Of Workbook)

        Public Function Open(Filename As String, Optional UpdateLinks As Object = Nothing, Optional [ReadOnly] As Object = Nothing) As Workbook
            If Not File.Exists(Filename) Then Throw New FileNotFoundException("'" & Filename & "' could not be found.", Filename)
            Dim package As ExcelPackage
            Using source As FileStream = File.OpenRead(Filename)
                package = New ExcelPackage(source)
            End Using
            Dim book As New Workbook(Me, package)
            openBooks.Add(book)
            Return book
        End Function
    End Class

    Public Class Workbook
        Private ReadOnly owner As Workbooks
        Private package As ExcelPackage

        Friend Sub New(owner As Workbooks, package As ExcelPackage)
            Me.owner = owner
            Me.package = package
            Worksheets = New Sheets(package.Workbook)
        End Sub

        Public ReadOnly Property Worksheets As Sheets

        Public Sub SaveAs(Filename As Object)
            Dim target As String = CStr(Filename)
            If Path.GetExtension(target) = "" Then target &= ".xls"
            package.SaveAs(New FileInfo(target))
        End Sub

        Public Sub Close(Optional SaveChanges As Object = Nothing)
            If package IsNot Nothing Then package.Dispose()
            package = Nothing
            owner.openBooks.Remove(Me)
        End Sub
    End Class

    Public Class Sheets
        Private ReadOnly book As ExcelWorkbook

        Friend Sub New(book As ExcelWorkbook)
            Me.book = book
        End Sub

        ' By name, or by 1-based position.
        Default Public ReadOnly Property Item(Index As Object) As Object
            Get
                Dim sheet As ExcelWorksheet
                If TypeOf Index Is String Then
                    sheet = book.Worksheets(CStr(Index))
                Else
                    Dim position As Integer = CInt(Index)
                    sheet = If(position >= 1 AndAlso position <= book.Worksheets.Count, book.Worksheets(position), Nothing)
                End If
                If sheet Is Nothing Then Throw New ArgumentException("The workbook has no sheet " & CStr(Index) & ".")
                Return New Worksheet(sheet)
            End Get
        End Property
    End Class

    Public Class Worksheet
        Private ReadOnly sheet As ExcelWorksheet

        Friend Sub New(sheet As ExcelWorksheet)
            Me.sheet = sheet
        End Sub

        Public ReadOnly Property Cells As Range
            Get
                Return New Range(sheet, 1, 1)
            End Get
        End Property
    End Class

    ' One cell, or the top-left corner that Item counts from.
    Public Class Range
        Private ReadOnly sheet As ExcelWorksheet
        Private ReadOnly row As Integer
        Private ReadOnly column As Integer

        Friend Sub New(sheet As ExcelWorksheet, row As Integer, column As Integer)
            Me.sheet = sheet
            Me.row = row
            Me.column = column
        End Sub

        ' Cells(row, column) is the cell; assigning to it sets the cell's value.
        Default Public Property Item(RowIndex As Object, ColumnIndex As Object) As Object
            Get
                Return New Range(sheet, row + CInt(RowIndex) - 1, column + CInt(ColumnIndex) - 1)
            End Get
            Set(value As Object)
                Dim cell As New Range(sheet, row + CInt(RowIndex) - 1, column + CInt(ColumnIndex) - 1)
                cell.Value = value
            End Set
        End Property

        Public Property Value As Object
            Get
                Return sheet.Cells(row, column).Value
            End Get
            Set(value As Object)
                sheet.Cells(row, column).Value = If(TypeOf value Is DBNull, Nothing, value)
            End Set
        End Property
    End Class

End Namespace
