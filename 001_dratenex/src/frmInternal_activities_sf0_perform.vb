' Hosts a spreadsheet form that loads an Excel template from disk into scSpread_sheet and prepares
' it for one record, identified by the number given to the constructor. When the form is shown,
' the Shown handler calls shown_loading, which clears the lookup dictionaries, centers and
' captions the form, and loads the template. It then collects the required fields, validates the
' worksheet and calls load_data. If loading or validation fails, the method stops early. After
' that, the Shown handler disables Ok for a read-only form.
Imports DevExpress.Spreadsheet
Imports System.IO

Partial Public Class frmInternal_activities_sf0_perform
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Ribbon commands and pages for the spreadsheet. They are declared WithEvents, so their events
    ''' can be handled with Handles clauses.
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
    ''' <summary>
    ''' Test-adding button, disabled in shown_loading before load_data runs.
    ''' </summary>
    Friend WithEvents btnAdd_test As DevExpress.XtraEditors.SimpleButton

    ''' <summary>
    ''' Built from the process's current working directory, not the executable's folder; with C:\app
    ''' as the working directory on Windows this gives C:\app\excel_templates\ia_sf0_template.xltx.
    ''' </summary>
    Private ReadOnly strTemplate_file As String = My.Computer.FileSystem.CurrentDirectory & System.IO.Path.DirectorySeparatorChar & "excel_templates" & System.IO.Path.DirectorySeparatorChar &
        "ia_sf0_template.xltx"
    ''' <summary>
    ''' Set only in the constructor, since the field is ReadOnly.
    ''' </summary>
    Private ReadOnly intMother_record_no As Integer
    Private ReadOnly strEmployee As String
    ''' <summary>
    ''' Lookup tables keyed by string or integer. The dictionaries are emptied at the start of every
    ''' shown_loading, so each showing starts from clean maps; lstChecklistMapItem and
    ''' dictCustomer_parts are not cleared there.
    ''' </summary>
    Private ReadOnly dictCell_map As New Dictionary(Of String, Integer)
    Private ReadOnly dictColumn_map As New Dictionary(Of Integer, Integer)
    Private ReadOnly dictOther_record_link_map As New Dictionary(Of Integer, Integer)
    Private ReadOnly dictCustomer_parts As New Dictionary(Of String, String)
    ''' <summary>
    ''' Unlike the other collections this list is not ReadOnly, so the reference itself may be
    ''' replaced, not just its contents.
    ''' </summary>
    Private lstTemplate_required_fields As New List(Of String)
    Private ReadOnly lstChecklistMapItem As New List(Of ChecklistMapItem)
    ''' <summary>
    ''' Fixed cell-name strings; being ReadOnly, they keep these literal values for the form's
    ''' lifetime unless the constructor reassigns them.
    ''' </summary>
    Private ReadOnly strLine_cell_name As String = "line"
    Private ReadOnly strPart_type_cell_name As String = "part_type"
    Private ReadOnly strComment_cell_name As String = "comment"
    Private ReadOnly strTimestamp_cell_name As String = "timestamp"

    Private ReadOnly strW1_1_cell_name As String = "w11"
    Private ReadOnly strW1_2_cell_name As String = "w12"
    Private ReadOnly strW2_1_cell_name As String = "w21"
    Private ReadOnly strW2_2_cell_name As String = "w22"
    Private ReadOnly strW3_1_cell_name As String = "w31"
    Private ReadOnly strW3_2_cell_name As String = "w32"
    Private ReadOnly strFgrad1_cell_name As String = "fgrad1"
    Private ReadOnly strFgrad2_cell_name As String = "fgrad2"
    Private ReadOnly strTest_date_cell_name As String = "test_date"
    Private ReadOnly strFgradavg_cell_name As String = "fgradavg"
    ''' <summary>
    ''' Only read in the Shown handler after shown_loading returns, so it must be set before Show is
    ''' called to take effect.
    ''' </summary>
    Private bolEditable As Boolean
    Public Property Editable As Boolean
        Get
            Return bolEditable
        End Get
        Set(value As Boolean)
            bolEditable = value
        End Set
    End Property
    ''' <summary>
    ''' InitializeComponent must run first so the designer controls exist; then the two ReadOnly
    ''' fields are assigned, which is allowed only inside a constructor.
    ''' </summary>
    Public Sub New(intMother_record_no As Integer, Optional strEmployee As String = "")

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Me.intMother_record_no = intMother_record_no
        Me.strEmployee = strEmployee

    End Sub

    ''' <summary>
    ''' Closes without saving anything.
    ''' </summary>
    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Replaces the designer captions of the two buttons with fixed text; shown_loading calls this
    ''' on every showing, so designer text never remains visible.
    ''' </summary>
    Public Sub translate_form()
        btnCancel.Text = "Avbryt"
        btnOk.Text = "Ok"
    End Sub
    ''' <summary>
    ''' On the normal path Ok is already disabled inside shown_loading, so the Editable check here
    ''' only changes the button when shown_loading returned early, for example on an invalid
    ''' template.
    ''' </summary>
    Private Sub frmInternal_activities_sf0_perform_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        shown_loading()

        If Not bolEditable Then
            btnOk.Enabled = False
        End If

    End Sub
    ''' <summary>
    ''' Steps run in a fixed order: the maps are reset before anything can fill them, the template
    ''' must load before fields are added and validated, and data is loaded only once validation
    ''' passes.
    ''' </summary>
    Private Sub shown_loading()
        dictCell_map.Clear()
        dictColumn_map.Clear()
        dictOther_record_link_map.Clear()

        ' Positions the form relative to its owner, so callers should show it with an owner.
        modShared.CenterForm(Me, Me.Owner)
        translate_form()

        Try
            ' Any failure to read the template (missing file, bad path, unreadable content) falls
            ' into the Catch below.
            scSpread_sheet.LoadDocument(strTemplate_file)
        Catch ex As Exception
            ' Warns the user, logs the exception message with this form and event in the text,
            ' then closes.
            MsgBox("Unable to load the template " & strTemplate_file & ".", MsgBoxStyle.Critical, "Load")
            modShared.logg("Exception in frmInternal_activities_sf0_perform - Shown, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            Me.Close()
            ' Close does not stop this method, so the explicit exit keeps the later steps from
            ' running against a spreadsheet with no template.
            Exit Sub
        End Try
        ' The required-field list is filled first so validate_worksheet can run after it.
        add_required_template_fields()
        validate_worksheet()
        ' Checked right after validation; when set, the buttons stay as they were and no data is
        ' loaded.
        If bolTemplate_invalid Then
            Exit Sub
        End If

        ' Both buttons are disabled before load_data, and nothing in this method enables them
        ' again.
        btnOk.Enabled = False
        btnAdd_test.Enabled = False

        load_data()

        ' Scrolls the active sheet back to the first row and column after data has been filled in.
        scSpread_sheet.ActiveWorksheet.ScrollTo(0, 0)
    End Sub
End Class
