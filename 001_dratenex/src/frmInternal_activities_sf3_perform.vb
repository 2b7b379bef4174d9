' Declares the controls and per-instance state of a spreadsheet form tied to one activity record
' number: ribbon pages, command items, a background worker and Ok/Cancel buttons. The constructor
' calls InitializeComponent before storing the record number and the optional employee name.
' Template cells are described by string keys, and dictCell_rights maps each key to a Read, Write
' or ReadWrite code (0, 1 or 2). set_read_write_rights_on_cells fills that map and can run only
' once per instance. The template path is fixed when the form is constructed, and Editable exposes
' a flag that starts False.
Imports DevExpress.Spreadsheet.Charts
Imports DevExpress.Spreadsheet
Imports System.Math
Imports DevExpress.XtraSpreadsheet.Menu
Partial Public Class frmInternal_activities_sf3_perform
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Ribbon sub-menus and buttons for the spreadsheet; WithEvents lets handlers in this class
    ''' attach to them with Handles clauses.
    ''' </summary>
    Friend WithEvents SpreadsheetCommandBarSubItem17 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarSubItem
    Friend WithEvents SpreadsheetCommandBarButtonItem99 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem
    Friend WithEvents SpreadsheetCommandBarButtonItem100 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem
    Friend WithEvents SpreadsheetCommandBarButtonItem101 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem
    Friend WithEvents SpreadsheetCommandBarButtonItem102 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem
    Friend WithEvents SpreadsheetCommandBarButtonItem103 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem
    Friend WithEvents SpreadsheetCommandBarButtonItem104 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem
    Friend WithEvents SpreadsheetCommandBarSubItem18 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarSubItem
    Friend WithEvents SpreadsheetCommandBarButtonItem105 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem
    Friend WithEvents SpreadsheetCommandBarButtonItem106 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem
    Friend WithEvents SpreadsheetCommandBarSubItem19 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarSubItem
    Friend WithEvents SpreadsheetCommandBarButtonItem107 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem
    Friend WithEvents SpreadsheetCommandBarButtonItem108 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem
    Friend WithEvents SpreadsheetCommandBarButtonItem109 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem
    Friend WithEvents SpreadsheetCommandBarButtonItem110 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem
    Friend WithEvents SpreadsheetCommandBarButtonItem111 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem
    Friend WithEvents SpreadsheetCommandBarButtonItem112 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem
    Friend WithEvents SpreadsheetCommandBarButtonItem113 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem
    Friend WithEvents SpreadsheetCommandBarSubItem20 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarSubItem
    Friend WithEvents SpreadsheetCommandBarButtonItem114 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem
    Friend WithEvents SpreadsheetCommandBarButtonItem115 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem
    Friend WithEvents SpreadsheetCommandBarSubItem21 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarSubItem
    Friend WithEvents SpreadsheetCommandBarButtonItem116 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem
    Friend WithEvents SpreadsheetCommandBarButtonItem117 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem
    Friend WithEvents FormulasRibbonPage1 As DevExpress.XtraSpreadsheet.UI.FormulasRibbonPage
    Friend WithEvents FunctionLibraryRibbonPageGroup1 As DevExpress.XtraSpreadsheet.UI.FunctionLibraryRibbonPageGroup
    Friend WithEvents FormulaDefinedNamesRibbonPageGroup1 As DevExpress.XtraSpreadsheet.UI.FormulaDefinedNamesRibbonPageGroup
    Friend WithEvents FormulaAuditingRibbonPageGroup1 As DevExpress.XtraSpreadsheet.UI.FormulaAuditingRibbonPageGroup
    Friend WithEvents FormulaCalculationRibbonPageGroup1 As DevExpress.XtraSpreadsheet.UI.FormulaCalculationRibbonPageGroup
    Friend WithEvents FileRibbonPage1 As DevExpress.XtraSpreadsheet.UI.FileRibbonPage
    Friend WithEvents CommonRibbonPageGroup1 As DevExpress.XtraSpreadsheet.UI.CommonRibbonPageGroup
    Friend WithEvents InfoRibbonPageGroup1 As DevExpress.XtraSpreadsheet.UI.InfoRibbonPageGroup
    Friend WithEvents HomeRibbonPage1 As DevExpress.XtraSpreadsheet.UI.HomeRibbonPage
    Friend WithEvents ClipboardRibbonPageGroup1 As DevExpress.XtraSpreadsheet.UI.ClipboardRibbonPageGroup
    Friend WithEvents FontRibbonPageGroup1 As DevExpress.XtraSpreadsheet.UI.FontRibbonPageGroup
    Friend WithEvents AlignmentRibbonPageGroup1 As DevExpress.XtraSpreadsheet.UI.AlignmentRibbonPageGroup
    Friend WithEvents NumberRibbonPageGroup1 As DevExpress.XtraSpreadsheet.UI.NumberRibbonPageGroup
    Friend WithEvents CellsRibbonPageGroup1 As DevExpress.XtraSpreadsheet.UI.CellsRibbonPageGroup
    Friend WithEvents EditingRibbonPageGroup1 As DevExpress.XtraSpreadsheet.UI.EditingRibbonPageGroup
    ''' <summary>
    ''' The DevExpress bar controller binds the command bar items to a spreadsheet control's
    ''' built-in commands.
    ''' </summary>
    Friend WithEvents SpreadsheetBarController1 As DevExpress.XtraSpreadsheet.UI.SpreadsheetBarController
    Friend WithEvents SpreadsheetCommandBarButtonItem90 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem
    Friend WithEvents SpreadsheetCommandBarButtonItem91 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem
    Friend WithEvents SpreadsheetCommandBarButtonItem92 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem
    Friend WithEvents SpreadsheetCommandBarButtonItem93 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem
    Friend WithEvents SpreadsheetCommandBarButtonItem94 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem
    ''' <summary>
    ''' WithEvents on the worker allows DoWork and RunWorkerCompleted handlers to be attached with
    ''' Handles.
    ''' </summary>
    Friend WithEvents bgwLoad_data As System.ComponentModel.BackgroundWorker
    Friend WithEvents btnCancel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnOk As DevExpress.XtraEditors.SimpleButton

    ''' <summary>
    ''' Field initializers run during construction, so the path follows the process's current
    ''' directory at that moment, not the executable's folder; the result is &lt;current
    ''' directory&gt;/excel_templates/ia_sf3_template.xltx on a system whose separator is '/'.
    ''' </summary>
    Dim strTemplate_file As String = My.Computer.FileSystem.CurrentDirectory &
             IO.Path.DirectorySeparatorChar & "excel_templates" & IO.Path.DirectorySeparatorChar & "ia_sf3_template.xltx"

    Dim strEmployee As String
    Private dictCell_map As New Dictionary(Of String, Integer)

    ''' <summary>
    ''' Keys are template cell names and values are one of the three access codes below.
    ''' </summary>
    Dim dictCell_rights As New Dictionary(Of String, Integer)

    ''' <summary>
    ''' Access codes stored in dictCell_rights. They are instance fields, not constants, so each
    ''' form holds its own copy; after setup, dictCell_rights("ax") returns 1, which equals Write.
    ''' </summary>
    Dim Read As Integer = 0
    Dim Write As Integer = 1
    Dim ReadWrite As Integer = 2

    ''' <summary>
    ''' Backing field for Editable; as an uninitialised Boolean it starts False.
    ''' </summary>
    Private bolEditable As Boolean

    Dim dictCustomer_parts As New Dictionary(Of String, String)

    ''' <summary>
    ''' Declared without New, so it is Nothing until something assigns a list to it.
    ''' </summary>
    Private _lstChecklist_items As List(Of Dictionary(Of String, String))
    Private intActivity_record_no As Integer

    Dim lstTemplate_required_fields As New List(Of String)

    Public Property Editable() As Boolean
        Get
            Return bolEditable
        End Get
        Set(value As Boolean)
            bolEditable = value
        End Set
    End Property

    Dim lstChecklistMapItem As New List(Of ChecklistMapItem)

    ''' <summary>
    ''' Both assignments in the body use Me. because the parameters have the same names as the
    ''' fields and would otherwise shadow them. InitializeComponent must come first so the controls
    ''' exist before any later code touches them.
    ''' </summary>
    Public Sub New(ByVal intActivity_record_no As Integer, Optional ByVal strEmployee As String = "")

        ' InitializeComponent() anropas som krävs av Windows Form Designer.
        InitializeComponent()

        ' Lägg eventuell initieringskod efter InitializeComponent().
        Me.intActivity_record_no = intActivity_record_no
        Me.strEmployee = strEmployee

    End Sub

    ''' <summary>
    ''' Only closes the form; this handler writes nothing back from the sheet or the record fields.
    ''' </summary>
    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Fills dictCell_rights with 38 keys: 3 Read (dimension, tag, timestamp), 9 Write (the ax to
    ''' dx and ay to dy keys plus w_avg) and 26 ReadWrite. Dictionary.Add throws ArgumentException
    ''' on a duplicate key, so a second call on the same instance fails at the first Add. Reading a
    ''' key that is not listed through the indexer throws KeyNotFoundException, while TryGetValue
    ''' returns False.
    ''' </summary>
    Private Sub set_read_write_rights_on_cells()
        dictCell_rights.Add("dimension", Read)
        dictCell_rights.Add("tag", Read)
        dictCell_rights.Add("color", ReadWrite)
        dictCell_rights.Add("reason", ReadWrite)
        dictCell_rights.Add("m_weight", ReadWrite)
        dictCell_rights.Add("timestamp", Read)
        dictCell_rights.Add("mak_1", ReadWrite)
        dictCell_rights.Add("mak_1_nok", ReadWrite)
        dictCell_rights.Add("mak_2", ReadWrite)
        dictCell_rights.Add("mak_2_nok", ReadWrite)
        dictCell_rights.Add("aw", ReadWrite)
        dictCell_rights.Add("bw", ReadWrite)
        dictCell_rights.Add("cw", ReadWrite)
        dictCell_rights.Add("dw", ReadWrite)
        ' The x- and y-suffixed keys are the Write entries in this method, apart from w_avg; none
        ' of them is ReadWrite.
        dictCell_rights.Add("ax", Write)
        dictCell_rights.Add("bx", Write)
        dictCell_rights.Add("cx", Write)
        dictCell_rights.Add("dx", Write)
        ' The max and min limits for the four w keys are ReadWrite, like the w keys themselves.
        dictCell_rights.Add("aw_max", ReadWrite)
        dictCell_rights.Add("bw_max", ReadWrite)
        dictCell_rights.Add("cw_max", ReadWrite)
        dictCell_rights.Add("dw_max", ReadWrite)
        dictCell_rights.Add("aw_min", ReadWrite)
        dictCell_rights.Add("bw_min", ReadWrite)
        dictCell_rights.Add("cw_min", ReadWrite)
        dictCell_rights.Add("dw_min", ReadWrite)
        dictCell_rights.Add("ay", Write)
        dictCell_rights.Add("by", Write)
        dictCell_rights.Add("cy", Write)
        dictCell_rights.Add("dy", Write)
        ' w_avg is the only Write key that does not follow the letter-plus-suffix pattern.
        dictCell_rights.Add("w_avg", Write)
        dictCell_rights.Add("curve", ReadWrite)
        dictCell_rights.Add("curve_nok", ReadWrite)
        dictCell_rights.Add("dist_pig", ReadWrite)
        dictCell_rights.Add("dist_pig_nok", ReadWrite)
        dictCell_rights.Add("diff_mfr", ReadWrite)
        dictCell_rights.Add("test_date", ReadWrite)
        dictCell_rights.Add("username", ReadWrite)
    End Sub

    ''' <summary>
    ''' Replaces the designer captions of the two buttons with Swedish text. Because the method is
    ''' public and only assigns strings, it can run at any point after construction, and calling it
    ''' again leaves the same captions.
    ''' </summary>
    Public Sub translate_form()
        btnCancel.Text = "Avbryt"
        btnOk.Text = "Ok"
    End Sub
End Class
