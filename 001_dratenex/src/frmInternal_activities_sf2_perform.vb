' Partial class for a DevExpress form that hosts a spreadsheet control with its ribbon. It keeps
' setup state for the spreadsheet: the path of an .xltx template, an access level for each named
' cell, and several lookup collections. The constructor runs the designer setup first and then
' stores the activity record number and employee it is given. set_read_write_rights_on_cells fills
' the name-to-access map, and translate_form sets the two button captions. The Cancel button
' closes the form and does nothing else.
Imports System.ComponentModel
Imports DevExpress.Spreadsheet
Imports DevExpress.Utils.Layout
Imports DevExpress.XtraSpreadsheet
Imports DevExpress.XtraSpreadsheet.Model
Imports DevExpress.XtraSpreadsheet.Menu
Imports Google.Apis.Drive.v3.Data
Imports Microsoft.Office.Interop
Imports DevExpress.XtraSpreadsheet.Commands
Imports DevExpress.Spreadsheet.Functions
Imports DevExpress.Pdf

Partial Public Class frmInternal_activities_sf2_perform
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Ribbon pages, groups and command items for the spreadsheet control. They are declared
    ''' WithEvents so that methods can attach to their events with Handles clauses instead of
    ''' AddHandler.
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
    Friend WithEvents SpreadsheetCommandBarButtonItem90 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem
    Friend WithEvents SpreadsheetCommandBarButtonItem91 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem
    Friend WithEvents SpreadsheetCommandBarButtonItem92 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem
    Friend WithEvents SpreadsheetCommandBarButtonItem93 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem
    Friend WithEvents SpreadsheetBarController1 As DevExpress.XtraSpreadsheet.UI.SpreadsheetBarController
    Friend WithEvents SpreadsheetCommandBarButtonItem94 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem
    ''' <summary>
    ''' Background worker declared WithEvents, so its DoWork and completion handlers can be wired
    ''' with Handles.
    ''' </summary>
    Friend WithEvents bgwLoad_data As System.ComponentModel.BackgroundWorker
    Friend WithEvents btnCancel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnOk As DevExpress.XtraEditors.SimpleButton

    ''' <summary>
    ''' The getter and setter only read and write bolEditable. Setting the value does not, by
    ''' itself, change any cell, button or ribbon item.
    ''' </summary>
    Public Property Editable As Boolean
        Get
            Return bolEditable
        End Get
        Set(value As Boolean)
            bolEditable = value
        End Set
    End Property

    ''' <summary>
    ''' The path is fixed when the form object is created, because it uses the current directory at
    ''' that moment. With a current directory D on Windows, it becomes
    ''' D\excel_templates\ia_sf2_template.xltx. A later change of directory does not update it.
    ''' </summary>
    Dim strTemplate_file As String = My.Computer.FileSystem.CurrentDirectory & System.IO.Path.DirectorySeparatorChar & "excel_templates" & System.IO.Path.DirectorySeparatorChar & "ia_sf2_template.xltx"
    Dim dictCell_map As New Dictionary(Of String, Integer)
    ''' <summary>
    ''' Maps a cell name to one of the three access levels declared below. It is empty until
    ''' set_read_write_rights_on_cells runs, and a name that is not in the map has no level.
    ''' </summary>
    Dim dictCell_rights As New Dictionary(Of String, Integer)
    ''' <summary>
    ''' These access levels are ordinary mutable fields, not constants. Each Add in
    ''' set_read_write_rights_on_cells copies the current integer, so changing these fields
    ''' afterwards does not alter entries already in dictCell_rights.
    ''' </summary>
    Dim Read As Integer = 0
    Dim Write As Integer = 1
    Dim ReadWrite As Integer = 2
    Dim dictCustomer_parts As New Dictionary(Of String, String)
    Dim lstTemplate_required_fields As New List(Of String)
    Dim lstChecklistMapItem As New List(Of ChecklistMapItem)
    ''' <summary>
    ''' InitializeComponent must run before anything touches the designer controls. strEmployee
    ''' defaults to an empty string when the caller leaves it out.
    ''' </summary>
    Public Sub New(ByVal intActivity_record_no As Integer, Optional ByVal strEmployee As String = "")

        ' This call is required by the designer.
        InitializeComponent()
        Me.intActivity_record_no = intActivity_record_no
        Me.strEmployee = strEmployee
        ' Add any initialization after the InitializeComponent() call.

    End Sub
    ''' <summary>
    ''' Close is called directly, and no DialogResult is set here first.
    ''' </summary>
    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' Adds 40 fixed entries. Dictionary.Add throws ArgumentException on a key that is already
    ''' present, so a second call on the same form instance fails at the first key, "material". Call
    ''' it once per instance, or clear dictCell_rights before calling it again.
    ''' </summary>
    Private Sub set_read_write_rights_on_cells()
        dictCell_rights.Add("material", ReadWrite)
        dictCell_rights.Add("batch_nr", ReadWrite)
        dictCell_rights.Add("temp", ReadWrite)
        dictCell_rights.Add("pressure", ReadWrite)
        dictCell_rights.Add("t_time", ReadWrite)
        dictCell_rights.Add("dimension", Read)
        dictCell_rights.Add("timestamp", Read)
        dictCell_rights.Add("tag", Read)
        dictCell_rights.Add("machine_id", Read)

        ' The same thirteen keys appear with suffix _1 and again with suffix _2. In each set, the
        ' six w entries and the six diff entries are ReadWrite, while wavg is Write only.
        dictCell_rights.Add("w1_1", ReadWrite)
        dictCell_rights.Add("w2_1", ReadWrite)
        dictCell_rights.Add("w3_1", ReadWrite)
        dictCell_rights.Add("w4_1", ReadWrite)
        dictCell_rights.Add("w5_1", ReadWrite)
        dictCell_rights.Add("w6_1", ReadWrite)
        dictCell_rights.Add("wavg_1", Write)
        dictCell_rights.Add("w1diff_1", ReadWrite)
        dictCell_rights.Add("w2diff_1", ReadWrite)
        dictCell_rights.Add("w3diff_1", ReadWrite)
        dictCell_rights.Add("w4diff_1", ReadWrite)
        dictCell_rights.Add("w5diff_1", ReadWrite)
        dictCell_rights.Add("w6diff_1", ReadWrite)

        dictCell_rights.Add("w1_2", ReadWrite)
        dictCell_rights.Add("w2_2", ReadWrite)
        dictCell_rights.Add("w3_2", ReadWrite)
        dictCell_rights.Add("w4_2", ReadWrite)
        dictCell_rights.Add("w5_2", ReadWrite)
        dictCell_rights.Add("w6_2", ReadWrite)
        dictCell_rights.Add("wavg_2", Write)
        dictCell_rights.Add("w1diff_2", ReadWrite)
        dictCell_rights.Add("w2diff_2", ReadWrite)
        dictCell_rights.Add("w3diff_2", ReadWrite)
        dictCell_rights.Add("w4diff_2", ReadWrite)
        dictCell_rights.Add("w5diff_2", ReadWrite)
        dictCell_rights.Add("w6diff_2", ReadWrite)

        ' All three mfr entries are Write only, matching the two wavg entries. They are the only
        ' other Write entries in the map.
        dictCell_rights.Add("mfr_raw", Write)
        dictCell_rights.Add("mfr_sample", Write)
        dictCell_rights.Add("diff_mfr", Write)

        ' Both entries are ReadWrite. The Read entries are the four in the first block: dimension,
        ' timestamp, tag and machine_id.
        dictCell_rights.Add("test_date", ReadWrite)
        dictCell_rights.Add("username", ReadWrite)
    End Sub
    ''' <summary>
    ''' Replaces the captions with fixed Swedish text. The buttons are created in
    ''' InitializeComponent, so this must run after the constructor has called it.
    ''' </summary>
    Sub translate_form()
        btnCancel.Text = "Avbryt"
        btnOk.Text = "Ok"
    End Sub
End Class
