' Shows a spreadsheet form that loads a fixed Excel template into the spreadsheet control, checks
' it, and then fills it through load_data. Everything starts from the Shown event, which calls
' shown_loading. shown_loading resets the lookup maps, loads the template file, runs the
' required-field and worksheet checks, then loads data. The dictionaries and lists below are
' shared state for those steps. The Editable flag decides afterwards whether the Ok button stays
' usable.
Imports Bugsnag
Imports DevExpress.Spreadsheet
Imports DevExpress.XtraEditors
Imports DevExpress.XtraSpreadsheet
Partial Public Class frmInternal_activities_sf4_perform
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Ribbon pages, groups and command items that make up the spreadsheet control's command bar;
    ''' declaring them WithEvents lets handlers attach with Handles clauses.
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
    Friend WithEvents SpreadsheetCommandBarButtonItem91 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem
    Friend WithEvents SpreadsheetCommandBarButtonItem92 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem
    Friend WithEvents SpreadsheetCommandBarButtonItem93 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem
    Friend WithEvents SpreadsheetCommandBarButtonItem94 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem
    Friend WithEvents SpreadsheetCommandBarButtonItem90 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem
    Friend WithEvents SpreadsheetBarController1 As DevExpress.XtraSpreadsheet.UI.SpreadsheetBarController
    ''' <summary>
    ''' Declared WithEvents, so its DoWork and completion handlers can be bound with Handles
    ''' clauses.
    ''' </summary>
    Friend WithEvents bgwLoad_data As System.ComponentModel.BackgroundWorker
    Friend WithEvents btnCancel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnOk As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnAdd_test As DevExpress.XtraEditors.SimpleButton

    ''' <summary>
    ''' Record number passed in through the constructor; public, so code outside the form can read
    ''' or replace it.
    ''' </summary>
    Public intMother_record_no As Integer
    ''' <summary>
    ''' Built once, when the form is constructed, from the process's current directory at that
    ''' moment: with a current directory of C:\app it becomes
    ''' C:\app\excel_templates\ia_sf4_template.xltx. A later change of current directory does not
    ''' affect it.
    ''' </summary>
    Private strTemplate_file As String = My.Computer.FileSystem.CurrentDirectory & System.IO.Path.DirectorySeparatorChar & "excel_templates" & System.IO.Path.DirectorySeparatorChar & "ia_sf4_template.xltx"
    Private dictCell_map As New Dictionary(Of String, Integer)
    Private dictColumn_map As New Dictionary(Of Integer, Integer)
    Private dictOther_record_link_map As New Dictionary(Of Integer, Integer)
    Private dictCustomer_parts As New Dictionary(Of String, String)
    Private lstTemplate_required_fields As New List(Of String)
    Private lstChecklistMapItem As New List(Of ChecklistMapItem)
    ''' <summary>
    ''' Cell names as plain strings, kept as public fields so they can be reassigned from outside
    ''' the form before it is shown.
    ''' </summary>
    Public strLine_cell_name As String = "line"
    Public strPart_type_cell_name As String = "part_type"
    Public strComment_cell_name As String = "comment"
    Public strTimestamp_cell_name As String = "timestamp"
    Public strW1_1_cell_name As String = "w11"
    Public strW1_2_cell_name As String = "w12"
    Public strW2_1_cell_name As String = "w21"
    Public strW2_2_cell_name As String = "w22"
    Public strW3_1_cell_name As String = "w31"
    Public strW3_2_cell_name As String = "w32"
    Public strFgrad1_cell_name As String = "fgrad1"
    Public strFgrad2_cell_name As String = "fgrad2"
    ''' <summary>
    ''' Stays an empty string when the constructor's optional argument is left out.
    ''' </summary>
    Public strEmployee As String
    Public strTest_date_cell_name As String = "test_date"
    Public strFgradavg_cell_name As String = "fgradavg"
    ''' <summary>
    ''' Boolean defaults to False, so unless Editable is set to True before the form is shown, the
    ''' Shown handler disables Ok.
    ''' </summary>
    Private bolEditable As Boolean
    Public Property Editable() As Boolean
        Get
            Return bolEditable
        End Get
        Set(ByVal value As Boolean)
            bolEditable = value
        End Set
    End Property

    ''' <summary>
    ''' The parameters share names with the fields, so Me. is needed to store them in the fields
    ''' instead of assigning each parameter to itself.
    ''' </summary>
    Public Sub New(ByVal intMother_record_no As Integer, Optional ByVal strEmployee As String = "")
        InitializeComponent()
        Me.intMother_record_no = intMother_record_no
        Me.strEmployee = strEmployee
    End Sub
    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Called from shown_loading on each load, so any text set on these buttons in the designer is
    ''' overwritten.
    ''' </summary>
    Public Sub translate_form()
        btnCancel.Text = "Avbryt"
        btnOk.Text = "Ok"
    End Sub
    ''' <summary>
    ''' The Editable check runs after shown_loading returns, so this handler applies the read-only
    ''' rule last.
    ''' </summary>
    Private Sub frmInternal_activities_sf4_perform_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Shown
        shown_loading()
        If Not bolEditable Then
            btnOk.Enabled = False
        End If
    End Sub
    ''' <summary>
    ''' Sequence: reset maps, place and label the form, load template, check template, then load
    ''' data. Each step depends on the template loaded before it.
    ''' </summary>
    Private Sub shown_loading()
        ' Cleared so each load starts with empty maps instead of adding to entries from an earlier
        ' run.
        dictCell_map.Clear()
        dictColumn_map.Clear()
        dictOther_record_link_map.Clear()

        CenterForm(Me, Owner)
        translate_form()

        'Load template, show error if not possible
        Try
            ' LoadDocument replaces whatever document the control held, so the template always
            ' starts from its file contents.
            scSpread_sheet.LoadDocument(strTemplate_file)
        Catch ex As System.Exception
            MsgBox("Unable to load the template " & strTemplate_file & ".", MsgBoxStyle.Critical, "Load")
            logg("Exception in frmInternal_activities_sf4_perform - Shown, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            ' After Close, Exit Sub stops the checks and load_data from running against a control
            ' that has no template.
            Me.Close()
            Exit Sub
        End Try

        ' Must run before validate_worksheet, which needs the loaded template to check against.
        add_required_template_fields()
        validate_worksheet()
        ' When validation has flagged the template as invalid, the method returns before the
        ' buttons are changed and before any data is loaded.
        If bolTemplate_invalid Then
            Exit Sub
        End If

        ' Both buttons are turned off just before load_data runs; nothing in this method turns
        ' them back on.
        btnOk.Enabled = False
        btnAdd_test.Enabled = False
        load_data()
        ' Zero-based row and column, so the view goes back to cell A1 once loading has started.
        scSpread_sheet.ActiveWorksheet.ScrollTo(0, 0)
    End Sub
End Class
