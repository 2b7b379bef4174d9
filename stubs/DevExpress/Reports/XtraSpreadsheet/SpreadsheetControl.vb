' Stand-in for DevExpress XtraSpreadsheet (not served by any registry): the spreadsheet control
' holds a DevExpress.Spreadsheet Workbook (its Document) and hands the code its worksheets; it
' draws no grid. LoadDocument keeps the path and starts an empty workbook; Print prints nothing.
Namespace Global.DevExpress.XtraSpreadsheet

    Public Enum CellEditorEnterValueMode
        [Default] = 0
        ActiveCell = 1
        SelectedCells = 2
        ArrayFormula = 3
        Cancel = 4
    End Enum

    Public Class SpreadsheetViewOptions
        Public Property ShowRowHeaders As Boolean = True
        Public Property ShowColumnHeaders As Boolean = True
    End Class

    Public Class SpreadsheetControlOptions
        Public ReadOnly Property View As New SpreadsheetViewOptions()
    End Class

    Public Class PopupMenuShowingEventArgs
        Inherits EventArgs

        Public Sub New(menu As DevExpress.Utils.Menu.DXPopupMenu)
            Me.Menu = menu
        End Sub

        Public Property Menu As DevExpress.Utils.Menu.DXPopupMenu
    End Class

    Public Delegate Sub PopupMenuShowingEventHandler(sender As Object, e As PopupMenuShowingEventArgs)

    ''' <summary>Shows a workbook; here it only holds it.</summary>
    Public Class SpreadsheetControl
        Inherits UserControl

        Public Sub New()
            Document = New DevExpress.Spreadsheet.Workbook()
        End Sub

        ''' <summary>The workbook the control holds.</summary>
        Public ReadOnly Property Document As DevExpress.Spreadsheet.Workbook

        Public ReadOnly Property ActiveWorksheet As DevExpress.Spreadsheet.Worksheet
            Get
                Return Document.Worksheets.ActiveWorksheet
            End Get
        End Property

        Public ReadOnly Property Options As New SpreadsheetControlOptions()
        Public Property Unit As DevExpress.Office.DocumentUnit
        Public Property Modified As Boolean
        Public Property [ReadOnly] As Boolean

        Public Event PopupMenuShowing As PopupMenuShowingEventHandler

        Public Sub CreateNewDocument()
            Document.CreateNewDocument()
            Modified = False
        End Sub

        Public Function LoadDocument(fileName As String) As Boolean
            Document.LoadDocument(fileName)
            Modified = False
            Return True
        End Function

        Public Function LoadDocument(fileName As String, format As DevExpress.Spreadsheet.DocumentFormat) As Boolean
            Return LoadDocument(fileName)
        End Function

        Public Function LoadDocument(stream As IO.Stream, format As DevExpress.Spreadsheet.DocumentFormat) As Boolean
            Document.LoadDocument(stream, format)
            Modified = False
            Return True
        End Function

        Public Function LoadDocument(stream As IO.Stream) As Boolean
            Return LoadDocument(stream, DevExpress.Spreadsheet.DocumentFormat.Undefined)
        End Function

        Public Function LoadDocument(bytes As Byte()) As Boolean
            Return LoadDocument(bytes, DevExpress.Spreadsheet.DocumentFormat.Undefined)
        End Function

        Public Function LoadDocument(bytes As Byte(), format As DevExpress.Spreadsheet.DocumentFormat) As Boolean
            Document.LoadDocument(bytes, format)
            Modified = False
            Return True
        End Function

        Public Sub SaveDocument(fileName As String)
            Document.SaveDocument(fileName)
            Modified = False
        End Sub

        Public Sub CloseCellEditor(mode As CellEditorEnterValueMode)
        End Sub

        Public Sub Print()
        End Sub

        Public Sub Print(settings As System.Drawing.Printing.PrinterSettings)
        End Sub
    End Class

End Namespace

Namespace Global.DevExpress.XtraSpreadsheet.UI
    ' The spreadsheet designer's ribbon pages, groups and command items: 001's forms only declare
    ' them, so each is a plain component.

    Public Class SpreadsheetBarController
        Inherits Component
        Public Property Control As SpreadsheetControl
    End Class

    Public Class SpreadsheetCommandBarButtonItem
        Inherits Component
    End Class

    Public Class SpreadsheetCommandBarCheckItem
        Inherits Component
    End Class

    Public Class SpreadsheetCommandBarSubItem
        Inherits Component
    End Class

    Public Class SpreadsheetCommandBarButtonGalleryDropDownItem
        Inherits Component
    End Class

    Public Class ChangeSheetTabColorItem
        Inherits Component
    End Class

    Public Class GalleryChangeStyleItem
        Inherits Component
    End Class

    Public Class GalleryFormatAsTableItem
        Inherits Component
    End Class

    Public Class FileRibbonPage
        Inherits Component
    End Class

    Public Class HomeRibbonPage
        Inherits Component
    End Class

    Public Class FormulasRibbonPage
        Inherits Component
    End Class

    Public Class DataRibbonPage
        Inherits Component
    End Class

    Public Class ChartsLayoutRibbonPage
        Inherits Component
    End Class

    Public Class ChartsFormatRibbonPage
        Inherits Component
    End Class

    Public Class TableToolsDesignRibbonPage
        Inherits Component
    End Class

    Public Class TableToolsRibbonPageCategory
        Inherits Component
    End Class

    Public Class CommonRibbonPageGroup
        Inherits Component
    End Class

    Public Class InfoRibbonPageGroup
        Inherits Component
    End Class

    Public Class ClipboardRibbonPageGroup
        Inherits Component
    End Class

    Public Class FontRibbonPageGroup
        Inherits Component
    End Class

    Public Class AlignmentRibbonPageGroup
        Inherits Component
    End Class

    Public Class NumberRibbonPageGroup
        Inherits Component
    End Class

    Public Class StylesRibbonPageGroup
        Inherits Component
    End Class

    Public Class CellsRibbonPageGroup
        Inherits Component
    End Class

    Public Class EditingRibbonPageGroup
        Inherits Component
    End Class

    Public Class FunctionLibraryRibbonPageGroup
        Inherits Component
    End Class

    Public Class FormulaDefinedNamesRibbonPageGroup
        Inherits Component
    End Class

    Public Class FormulaAuditingRibbonPageGroup
        Inherits Component
    End Class

    Public Class FormulaCalculationRibbonPageGroup
        Inherits Component
    End Class

    Public Class SortAndFilterRibbonPageGroup
        Inherits Component
    End Class

    Public Class DataToolsRibbonPageGroup
        Inherits Component
    End Class

    Public Class OutlineRibbonPageGroup
        Inherits Component
    End Class

    Public Class ChartsLayoutLabelsRibbonPageGroup
        Inherits Component
    End Class

    Public Class ChartsLayoutAxesRibbonPageGroup
        Inherits Component
    End Class

    Public Class ChartsLayoutAnalysisRibbonPageGroup
        Inherits Component
    End Class

    Public Class ChartsFormatArrangeRibbonPageGroup
        Inherits Component
    End Class

    Public Class TablePropertiesRibbonPageGroup
        Inherits Component
    End Class

    Public Class TableToolsRibbonPageGroup
        Inherits Component
    End Class

    Public Class TableStyleOptionsRibbonPageGroup
        Inherits Component
    End Class

    Public Class TableStylesRibbonPageGroup
        Inherits Component
    End Class

End Namespace
