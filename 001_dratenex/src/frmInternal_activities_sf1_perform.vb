' Holds part of a DevExpress form that pairs a spreadsheet ribbon with one activity record. The
' fields hold the ribbon command items, a template path and dictionaries keyed by field name for
' cell positions, cell access rights and customer part types. The template path is built from the
' process's current directory, so a current directory of D:\work gives
' D:\work\excel_templates\ia_sf1_template.xltx. The constructor stores the activity record number
' and employee after InitializeComponent has built the controls. set_read_write_rights_on_cells
' fills dictCell_rights with one access code per field name. translate_form replaces the button
' captions, and the cancel handler closes the form.
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Serialization
Imports dorvario
Imports System.Net.Http
Imports System.Net.Http.Headers
Imports DevExpress.Spreadsheet
Imports DevExpress.XtraSpreadsheet
Imports DevExpress.Utils
Imports System.Runtime.InteropServices
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository

Partial Public Class frmInternal_activities_sf1_perform
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Ribbon command items of the spreadsheet UI types; WithEvents lets methods of this class bind
    ''' to their events with Handles clauses, as btnCancel_Click does for btnCancel.
    ''' </summary>
    Friend WithEvents SpreadsheetCommandBarButtonItem88 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem
    Friend WithEvents SpreadsheetCommandBarCheckItem16 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarCheckItem
    Friend WithEvents SpreadsheetCommandBarButtonItem89 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem
    Friend WithEvents SpreadsheetCommandBarSubItem15 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarSubItem
    Friend WithEvents SpreadsheetCommandBarSubItem16 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarSubItem
    Friend WithEvents SpreadsheetCommandBarButtonItem95 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem
    Friend WithEvents SpreadsheetCommandBarButtonItem96 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem
    Friend WithEvents SpreadsheetCommandBarButtonItem97 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem
    Friend WithEvents SpreadsheetCommandBarButtonItem98 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem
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
    ''' <summary>
    ''' Ribbon page and page group fields of the DevExpress spreadsheet UI types, declared alongside
    ''' the command items they can hold.
    ''' </summary>
    Friend WithEvents FileRibbonPage1 As DevExpress.XtraSpreadsheet.UI.FileRibbonPage
    Friend WithEvents CommonRibbonPageGroup1 As DevExpress.XtraSpreadsheet.UI.CommonRibbonPageGroup
    Friend WithEvents InfoRibbonPageGroup1 As DevExpress.XtraSpreadsheet.UI.InfoRibbonPageGroup
    Friend WithEvents HomeRibbonPage1 As DevExpress.XtraSpreadsheet.UI.HomeRibbonPage
    Friend WithEvents ClipboardRibbonPageGroup1 As DevExpress.XtraSpreadsheet.UI.ClipboardRibbonPageGroup
    Friend WithEvents FontRibbonPageGroup1 As DevExpress.XtraSpreadsheet.UI.FontRibbonPageGroup
    Friend WithEvents AlignmentRibbonPageGroup1 As DevExpress.XtraSpreadsheet.UI.AlignmentRibbonPageGroup
    Friend WithEvents NumberRibbonPageGroup1 As DevExpress.XtraSpreadsheet.UI.NumberRibbonPageGroup
    Friend WithEvents StylesRibbonPageGroup1 As DevExpress.XtraSpreadsheet.UI.StylesRibbonPageGroup
    Friend WithEvents CellsRibbonPageGroup1 As DevExpress.XtraSpreadsheet.UI.CellsRibbonPageGroup
    Friend WithEvents EditingRibbonPageGroup1 As DevExpress.XtraSpreadsheet.UI.EditingRibbonPageGroup
    Friend WithEvents SpreadsheetCommandBarButtonItem90 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem
    Friend WithEvents SpreadsheetCommandBarButtonItem91 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem
    Friend WithEvents SpreadsheetCommandBarButtonItem92 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem
    Friend WithEvents SpreadsheetCommandBarButtonItem93 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem
    Friend WithEvents SpreadsheetCommandBarButtonItem94 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem
    Friend WithEvents SpreadsheetCommandBarSubItem20 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarSubItem
    Friend WithEvents SpreadsheetCommandBarButtonItem114 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem
    Friend WithEvents SpreadsheetCommandBarButtonItem115 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem
    Friend WithEvents SpreadsheetCommandBarSubItem21 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarSubItem
    Friend WithEvents SpreadsheetCommandBarButtonItem116 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem
    Friend WithEvents SpreadsheetCommandBarButtonItem117 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem

    ' File path to external spreadsheet template
    Dim strTemplate_file As String = My.Computer.FileSystem.CurrentDirectory & IO.Path.DirectorySeparatorChar & "excel_templates" &
        IO.Path.DirectorySeparatorChar & "ia_sf1_template.xltx"

    ' Reference to ChecklistItem -> Excel cell  (used when sent for further calculations when posting to server)
    Dim dictCell_map As New Dictionary(Of String, Integer)

    ' E.g. Date_ has E&J104 in Excel template file -> dictCell_rights.Add("Date_", ReadWrite)
    Dim dictCell_rights As New Dictionary(Of String, Integer)

    ' Types for Excel-cell read-write rights 
    Dim Read As Integer = 0
    ''' <summary>
    ''' Read, Write and ReadWrite are ordinary instance fields, not constants, so dictCell_rights
    ''' stores whatever integer each holds when set_read_write_rights_on_cells runs; with the values
    ''' above, "stot_1" is stored as 1 and "comment" as 2.
    ''' </summary>
    Dim Write As Integer = 1
    Dim ReadWrite As Integer = 2

    ' Dictionary that holds a map of which customer part-types that are connected to 
    ' the four customers
    Dim dictCustomer_parts As New Dictionary(Of String, String)

    ' List of fields that are required to be filled in by user
    ' if activity has status as completed.
    Dim lstTemplate_required_fields As New List(Of String)

    ' Vår lista som håller reda på den genomgångna checklistan iteminfo 
    Dim lstChecklistMapItem As New List(Of ChecklistMapItem)

    ' user right to change spreadsheet or not
    Dim bolEditable As Boolean

    ''' <summary>
    ''' Wraps bolEditable with no checks, so Editable reads False until a caller sets it, because a
    ''' Boolean field starts as False.
    ''' </summary>
    Public Property Editable() As Boolean
        Get
            Return bolEditable
        End Get
        Set(value As Boolean)
            ' Setting Editable only changes the stored flag; nothing in this setter touches the
            ' spreadsheet or the controls.
            bolEditable = value
        End Set
    End Property

    ' Employee truck fleet activity keyed to
    Dim intActivity_record_no As Integer
    ' Employee
    Dim strEmployee As String

    ''' <summary>
    ''' strEmployee may be left out by the caller. InitializeComponent runs first so that designer
    ''' controls such as btnCancel and btnOk exist before any later code in the form uses them.
    ''' </summary>
    Public Sub New(ByVal intActivity_record_no As Integer, Optional strEmployee As String = "")

        ' This call is required by the designer.
        InitializeComponent()

        ' Me. is required because the parameters share the fields' names; without it each
        ' assignment would copy a parameter onto itself and leave the fields at 0 and Nothing.
        Me.intActivity_record_no = intActivity_record_no
        Me.strEmployee = strEmployee

    End Sub

    ''' <summary>
    ''' Closes the form; this handler neither reads nor saves anything from the spreadsheet before
    ''' closing.
    ''' </summary>
    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Fills dictCell_rights with 53 entries: eight header fields, five keys for each of the six
    ''' numbered rows, and avg, min and max keys for s2 to s5 and for the total. Dictionary.Add
    ''' throws ArgumentException on a repeated key, so a second call on the same instance fails at
    ''' the first key, "line", before adding anything; call it once per form instance.
    ''' </summary>
    Private Sub set_read_write_rights_on_cells()

        ' Here we set read-write rights on cells. 
        ' To not overwrite anything when a report is sent 
        ' to communicate with the server 

        dictCell_rights.Add("line", Read)
        dictCell_rights.Add("part_type", Read)
        dictCell_rights.Add("timestamp", Read)
        ' Among the header keys only comment, test_date and status get ReadWrite; line, part_type,
        ' timestamp, operator and customer stay Read.
        dictCell_rights.Add("comment", ReadWrite)
        dictCell_rights.Add("test_date", ReadWrite)
        dictCell_rights.Add("operator", Read)
        dictCell_rights.Add("status", ReadWrite)
        dictCell_rights.Add("customer", Read)
        ' Rows 1 to 6 all follow one pattern: the s2 to s5 keys get ReadWrite and the row's stot
        ' key gets Write, so for row 3 the keys s2_3, s3_3, s4_3 and s5_3 store 2 and stot_3
        ' stores 1.
        dictCell_rights.Add("s2_1", ReadWrite)
        dictCell_rights.Add("s3_1", ReadWrite)
        dictCell_rights.Add("s4_1", ReadWrite)
        dictCell_rights.Add("s5_1", ReadWrite)
        dictCell_rights.Add("stot_1", Write)
        dictCell_rights.Add("s2_2", ReadWrite)
        dictCell_rights.Add("s3_2", ReadWrite)
        dictCell_rights.Add("s4_2", ReadWrite)
        dictCell_rights.Add("s5_2", ReadWrite)
        dictCell_rights.Add("stot_2", Write)
        dictCell_rights.Add("s2_3", ReadWrite)
        dictCell_rights.Add("s3_3", ReadWrite)
        dictCell_rights.Add("s4_3", ReadWrite)
        dictCell_rights.Add("s5_3", ReadWrite)
        dictCell_rights.Add("stot_3", Write)
        dictCell_rights.Add("s2_4", ReadWrite)
        dictCell_rights.Add("s3_4", ReadWrite)
        dictCell_rights.Add("s4_4", ReadWrite)
        dictCell_rights.Add("s5_4", ReadWrite)
        dictCell_rights.Add("stot_4", Write)
        dictCell_rights.Add("s2_5", ReadWrite)
        dictCell_rights.Add("s3_5", ReadWrite)
        dictCell_rights.Add("s4_5", ReadWrite)
        dictCell_rights.Add("s5_5", ReadWrite)
        dictCell_rights.Add("stot_5", Write)
        dictCell_rights.Add("s2_6", ReadWrite)
        dictCell_rights.Add("s3_6", ReadWrite)
        dictCell_rights.Add("s4_6", ReadWrite)
        dictCell_rights.Add("s5_6", ReadWrite)
        dictCell_rights.Add("stot_6", Write)

        ' All 15 avg, min and max keys get Write, the same code as the per-row stot keys, so none
        ' of them is marked ReadWrite.
        dictCell_rights.Add("s2avg", Write)
        dictCell_rights.Add("s3avg", Write)
        dictCell_rights.Add("s4avg", Write)
        dictCell_rights.Add("s5avg", Write)
        dictCell_rights.Add("stotavg", Write)
        dictCell_rights.Add("s2min", Write)
        dictCell_rights.Add("s3min", Write)
        dictCell_rights.Add("s4min", Write)
        dictCell_rights.Add("s5min", Write)
        dictCell_rights.Add("stotmin", Write)
        dictCell_rights.Add("s2max", Write)
        dictCell_rights.Add("s3max", Write)
        dictCell_rights.Add("s4max", Write)
        dictCell_rights.Add("s5max", Write)
        dictCell_rights.Add("stotmax", Write)

    End Sub

    ''' <summary>
    ''' Replaces the designer captions of the two buttons with Swedish text; calling it more than
    ''' once leaves the same captions, since each call assigns fixed strings.
    ''' </summary>
    Public Sub translate_form()
        btnCancel.Text = "Avbryt"
        btnOk.Text = "Ok"
    End Sub

End Class
