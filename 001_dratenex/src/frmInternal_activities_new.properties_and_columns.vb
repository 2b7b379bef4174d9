' Holds the state, public properties, construction and checklist-loading path of the
' internal-activity checklist form, plus the handler that writes keypad input into the grid. The
' constructor only stores the caller's values. load_internal_activity_action_checklist fetches the
' checklist for intRecord_link and builds a tag table from its first row. It then drops hidden
' rows, binds the rest to gvLines, adds unbound columns and configures visibility from flags set
' by check_for_columns. Finally it hands the rows to two background workers, one for PDF files and
' one for SQL default values. Input controls raise InputPressed, and btnInput_Click appends each
' value to entered_value of the selected row, using bolComma to insert a decimal separator once.
Imports System.Globalization
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid

Imports DevExpress.XtraBars
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraPrinting
Imports DevExpress.Data
Imports Newtonsoft.Json.Linq
Imports DevExpress.XtraCharts
Imports DevExpress.XtraPdfViewer
Imports Newtonsoft.Json

Imports System.IO
Imports System.IO.Compression
Imports DevExpress.Pdf
Imports DevExpress.XtraRichEdit

Partial Public Class frmInternal_activities_new
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Replaced on every load; table 0 holds the checklist rows that are bound to gcLines.
    ''' </summary>
    Private dsChecklist As DataSet = New DataSet

    Private intSave_current_row_calls As Integer = 0

    Private bolIsTouch As Boolean = False

    ''' <summary>
    ''' When True, the next keypad input is prefixed with the current culture's decimal separator,
    ''' and btnInput_Click then resets it to False.
    ''' </summary>
    Private bolComma As Boolean = False

    Private dblStandard_font_size As Double = 8.25
    Private dblEtouch_fount_size As Double = 12.5

    Private bolCompleted As Boolean = False

    Private formPdfViewer As Form
    Private bolShow_pdf_viewer As Boolean = True
    Private dblSplitter_distance_percent As Double = 0.0
    Private intSplitter_distance_default As Integer = 550
    Private bolShow_pdf As Boolean = True
    Private dblSplitter_proportion As Double = 0.0

    ''' <summary>
    ''' These Standard_pdf values are only stored and returned through the Standard_pdf_* properties
    ''' in this file.
    ''' </summary>
    Private strStandard_pdf As String = ""
    Private intStandard_pdf As Integer = -1
    Private sngStandard_pdf_zoom As Single = 100
    Private sngStandard_pdf_horizontal_scroll As Single = 0
    Private sngStandard_pdf_vertical_scroll As Single = 0

    ''' <summary>
    ''' The path is fixed when the form is created: the working directory at that moment plus an
    ''' "internal_activities" subfolder with a trailing separator.
    ''' </summary>
    Private fileManager As New File_Manager(System.IO.Directory.GetCurrentDirectory() & System.IO.Path.DirectorySeparatorChar & "internal_activities" & System.IO.Path.DirectorySeparatorChar)
    Private strSplitter_file_name As String = ""
    Private strLayout_name = "internal_activities_checklist"
    Friend strLayout_owner As String = ""

    Private bolLoaded As Boolean = False

    Private intStatus As Integer = 0

    ''' <summary>
    ''' WithEvents lets the Handles clause on btnInput_Click subscribe to list_input and
    ''' measurement_input.
    ''' </summary>
    Private WithEvents text_input As New ucInternal_activities_text_input
    Private WithEvents timestamp As New ucInternal_activity_timestamp
    Private WithEvents no_input As New ucInternal_activities_no_input
    Friend WithEvents list_input As New dratenex.ucInternal_activity_list_input
    Friend WithEvents measurement_input As New dratenex.ucInternal_activity_start_measurement

    ''' <summary>
    ''' Returns Nothing until create_tag_table has run; otherwise returns a copy, so changes made by
    ''' callers such as ListManager do not reach dtTags.
    ''' </summary>
    Public ReadOnly Property Tags As DataTable
        Get
            If IsNothing(dtTags) Then Return Nothing
            Return dtTags.Copy
        End Get
    End Property

    ''' <summary>
    ''' Only one input control is shown at a time. Controls.Clear removes the previous one without
    ''' disposing it, so the same control instances can be added again later.
    ''' </summary>
    Private Sub set_key_pad(keypad As UserControl)
        Try
            pnlInput_panel.Controls.Clear()
            pnlInput_panel.Controls.Add(keypad)
            keypad.Dock = DockStyle.Fill
        Catch ex As Exception
            logg("Exception in frmInternal_activities_new - set_key_pad, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' init_columns reads bolEditable when the checklist loads, so the value set before loading
    ''' decides whether entered_value starts editable. Later changes go through
    ''' update_control_editability.
    ''' </summary>
    Public Property Editable() As Boolean
        Get
            Return bolEditable
        End Get
        Set(value As Boolean)
            bolEditable = value
            update_control_editability(bolEditable)
        End Set
    End Property

    ''' <summary>
    ''' Read-only view of intStatus, which starts at 0.
    ''' </summary>
    Public ReadOnly Property Status As Integer

        Get
            Return intStatus
        End Get
    End Property

    ''' <summary>
    ''' The setter changes pdfViewer.Visible immediately; btnToggle_Click flips this through its own
    ''' bolShow flag.
    ''' </summary>
    Public Property Show_pdf_viewer As Boolean
        Get
            Return bolShow_pdf_viewer
        End Get
        Set(value As Boolean)
            bolShow_pdf_viewer = value
            pdfViewer.Visible = value
        End Set
    End Property

    ''' <summary>
    ''' Passed straight to the split container, which throws ArgumentOutOfRangeException for a
    ''' distance outside its allowed range.
    ''' </summary>
    Public Property Current_splitter_distance As Integer
        Get
            Return scSplitContainer.SplitterDistance
        End Get
        Set(value As Integer)
            scSplitContainer.SplitterDistance = value
        End Set
    End Property

    Public Property Machine_id As String
        Get
            Return strMachine_id
        End Get
        Set(value As String)
            strMachine_id = value
        End Set
    End Property

    Public Property Standard_pdf_name As String
        Get
            Return strStandard_pdf
        End Get
        Set(value As String)
            strStandard_pdf = value
        End Set
    End Property

    Public Property Standard_pdf_number As Integer
        Get
            Return intStandard_pdf
        End Get
        Set(value As Integer)
            intStandard_pdf = value
        End Set
    End Property

    Public Property Standard_pdf_zoom As Single
        Get
            Return sngStandard_pdf_zoom
        End Get
        Set(value As Single)
            sngStandard_pdf_zoom = value
        End Set
    End Property

    Public Property Standard_pdf_horizontal_scroll As Single
        Get
            Return sngStandard_pdf_horizontal_scroll
        End Get
        Set(value As Single)
            sngStandard_pdf_horizontal_scroll = value
        End Set
    End Property

    Public Property Standard_pdf_vertical_scroll As Single
        Get
            Return sngStandard_pdf_vertical_scroll
        End Get
        Set(value As Single)
            sngStandard_pdf_vertical_scroll = value
        End Set
    End Property

    Public ReadOnly Property Completed As Boolean
        Get
            Return bolCompleted
        End Get
    End Property

    ''' <summary>
    ''' Setting the description also rebuilds the window caption as a translated prefix, " - ", and
    ''' the description. Loading the checklist later appends the machine id to this caption.
    ''' </summary>
    Public Property Description As String
        Get
            Return strDescription
        End Get
        Set(value As String)
            strDescription = value
            Me.Text = modShared.tlFensavo.Tl(898) & " - " & strDescription
        End Set
    End Property

    ''' <summary>
    ''' Also used as the layout handler's custom overview menu name, so it should be set before the
    ''' layout handler loads its settings.
    ''' </summary>
    Public Property Internal_activity_name As String
        Get
            Return strInternal_activity_name
        End Get
        Set(value As String)
            strInternal_activity_name = value
            lhLayout_handler.custom_overview_menu_name = value
        End Set
    End Property

    ''' <summary>
    ''' A Nothing or empty employee number is stored as given; any other value is trimmed. Assigning
    ''' Me.Description goes through the property, so the caption is set here. Any failure is logged,
    ''' a translated error box is shown and the form closes.
    ''' </summary>
    Public Sub New(isTouch As Boolean, employee_number As String, record_link As Integer, description As String, action_id As Integer)
        Try
            InitializeComponent()
            bolIsTouch = isTouch
            intRecord_link = record_link

            strEmployee_number = employee_number
            If Not String.IsNullOrEmpty(strEmployee_number) Then strEmployee_number = strEmployee_number.Trim
            Me.Description = description

            bolLoaded = False

            dictFiles = New Dictionary(Of Integer, Byte())

        Catch ex As Exception
            logg("Exception in frmInternal_activites_new - New(), message: " & ex.Message)
            MsgBox(modShared.tlFensavo.Tl(3347), MsgBoxStyle.Critical, modShared.tlFensavo.Tl(3348))
            Me.Close()
        End Try
    End Sub

    ''' <summary>
    ''' The open document is closed and the cached "pdf" files are cleared before the worker starts,
    ''' so the viewer no longer refers to files that clear_files removes. If the worker is already
    ''' busy, the cleanup has still happened but the new table is only logged, not loaded.
    ''' </summary>
    Private Sub download_pdfs(data As DataTable)
        Try
            pdfViewer.CloseDocument()
            pdfViewer.DocumentFilePath = Nothing
            fileManager.clear_files("pdf")

            If Not bgwLoad_files.IsBusy Then
                dtPdf_table = data
                bgwLoad_files.RunWorkerAsync()
            Else
                logg("Error in frmInternal_activities_new - download_pdfs, backgroundworker is already running!")
            End If

        Catch ex As Exception
            logg("Exception in frmInternal_activity_new - download_pdfs, message: " & ex.Message)
        End Try
    End Sub

    Dim bolLoad_defaults As Boolean
    ''' <summary>
    ''' The worker gets a copy of the rows instead of the table bound to the grid. A Nothing table
    ''' is logged. When the worker is busy, the call is skipped without a log entry.
    ''' </summary>
    Private Sub get_sql_default(data As DataTable)
        Try
            If data Is Nothing Then
                logg("Unable to load default sql values, checklist rows are missing.")
                Return
            End If

            If Not bgwLoad_sql_default_value.IsBusy Then
                dtDefault_sql_copy_of_rows = data.Copy
                bgwLoad_sql_default_value.RunWorkerAsync()
            End If

        Catch ex As Exception
            logg("Exception in frmInternal_activity_new - download_pdfs, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The top row and focused row are saved first and restored at the end, so a reload keeps the
    ''' user's scroll position and focus.
    ''' </summary>
    Private Sub load_internal_activity_action_checklist()
        Try
            intTop_row = gvLines.TopRowIndex
            intSelected_row_handle = gvLines.FocusedRowHandle

            ' Requests the checklist for this record; the returned DataSet replaces dsChecklist.
            Dim newick As New FensavoJsonSendData(FensavoJsonFunctions.Functions.get_internal_activity_action_list_checklist)
            Dim bjrReturn As New FensavoReturnData
            newick.AddValue("record_no", intRecord_link)
            bjrReturn = newick.Execute
            dsChecklist = bjrReturn.GetReturnValue

            If ds_is_valid(dsChecklist) Then

                ' Runs before remove_hidden_rows, so the tag values come from the first row as
                ' delivered, even if that row is hidden.
                create_tag_table(dsChecklist.Tables(0)) 'skapa först så hade tags tillgängliga innan filerna laddats ner... 
                remove_hidden_rows(dsChecklist.Tables(0))

                ' The ListManager is built only on the first successful load, with that load's
                ' tags; later reloads reuse it unchanged.
                If listManager Is Nothing Then
                    listManager = New ListManager(StrCompany_id, StrCompany_key)
                    listManager.Tags = Me.Tags
                    listManager.LoadLists()
                End If

                gcLines.DataSource = dsChecklist.Tables(0)
                ' If there are no rows or no machine_id column, the exception is swallowed and the
                ' caption stays as it was.
                Try
                    Me.Text = Me.Text & " - " & dsChecklist.Tables(0).Rows(0)("machine_id")
                Catch ex As Exception
                End Try
                add_deviation_columns()

                add_unbound_status_column()

                ' Must run before init_columns, because init_columns reads the flags that
                ' check_for_columns sets.
                check_for_columns(dsChecklist.Tables(0))
                init_columns()


                ' Both workers receive the table after hidden rows were removed, so files and
                ' defaults match the visible rows.
                download_pdfs(dsChecklist.Tables(0))
                get_sql_default(dsChecklist.Tables(0))
            End If

            gvLines.Columns("question").AppearanceCell.TextOptions.WordWrap = WordWrap.Wrap
            ' A read-only memo editor with AutoHeight lets long questions wrap and grow the row
            ' height instead of being cut off.
            Dim question_edit As New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit
            question_edit.ReadOnly = True
            question_edit.AutoHeight = True
            question_edit.Appearance.TextOptions.WordWrap = WordWrap.Wrap
            question_edit.WordWrap = True

            Me.gvLines.GridControl.RepositoryItems.Add(question_edit)

            Me.gvLines.Columns("question").ColumnEdit = question_edit

            ' The saved layout is restored after the columns are configured, so it can override
            ' their visibility and order. translate_columns runs afterwards so that captions are
            ' always translated, whatever the restored layout contained.
            lhLayout_handler.load_settings()
            gcLines.MainView.RestoreLayoutFromXml(usFensavo.Overview_xml_filename)

            gvLines.Appearance.FocusedRow.BackColor = Color.LightGreen
            gvLines.Appearance.SelectedRow.BackColor = Color.LightGreen

            translate_columns()

            gvLines.TopRowIndex = intTop_row
            gvLines.FocusedRowHandle = intSelected_row_handle


        Catch ex As Exception
            logg("Exception in frmInternal_activities_new - load_internal_activity_action_checklist, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Iterates from the last row down, so RemoveAt does not shift rows that have not been checked
    ''' yet. A DBNull in "hidden" counts as not hidden, and tables without the column are left
    ''' untouched.
    ''' </summary>
    Private Sub remove_hidden_rows(ByRef dtData As DataTable)
        If dtData Is Nothing Then Return

        If dtData.Columns.Contains("hidden") Then
            Try
                For i As Integer = dtData.Rows.Count - 1 To 0 Step -1
                    Dim bol_hidden As Boolean = IIf(IsDBNull(dtData.Rows(i)("hidden")), False, dtData.Rows(i)("hidden"))
                    If bol_hidden Then
                        dtData.Rows.RemoveAt(i)
                    End If
                Next
            Catch ex As Exception
                logg("Exception in frmInternal_activities_new - remove_hidden_rows, message: " & ex.Message)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' dtTags is recreated first and then filled from row 0. With no rows, or when a tag column is
    ''' missing, the exception is logged and dtTags keeps only the tags added before the failure,
    ''' for example zero rows when the table is empty.
    ''' </summary>
    Private Sub create_tag_table(ByRef dtData As DataTable)
        Try
            dtTags = New DataTable
            dtTags.Columns.Add("key")
            dtTags.Columns.Add("value")

            Dim lstTags As New List(Of String)(New String() {"work_order_no", "card_no", "machine_id", "part_no", "part_type_id", "tool_id", "p_order"})
            For Each tag As String In lstTags
                Dim drNew As DataRow = dtTags.NewRow
                drNew("key") = tag
                drNew("value") = dtData.Rows(0)(tag)
                dtTags.Rows.Add(drNew)
            Next
        Catch ex As Exception
            logg("Exception in frmInternal_activities_new - create_tag_table, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Each caption becomes the translation of the column's field name.
    ''' </summary>
    Private Sub translate_columns()
        Try
            For Each col As DevExpress.XtraGrid.Columns.GridColumn In gvLines.Columns
                col.Caption = ttTranslate.translate(col.FieldName)
            Next
        Catch ex As Exception
            logg("Exception in frmInternal_activities_new - translate_columns, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Each flag becomes True if at least one row has a non-null value in that column. There is no
    ''' Try here, so a missing column throws to load_internal_activity_action_checklist, which logs
    ''' it.
    ''' </summary>
    Private Sub check_for_columns(data As DataTable)
        bolNominal_value = False
        bolUpper_limit = False
        bolLower_limit = False
        bolUnit = False
        For Each dr As DataRow In data.Rows
            If Not IsDBNull(dr("nominal_value")) Then bolNominal_value = True
            If Not IsDBNull(dr("upper_limit")) Then bolUpper_limit = True
            If Not IsDBNull(dr("lower_limit")) Then bolLower_limit = True
            If Not IsDBNull(dr("value_unit")) Then bolUnit = True
        Next
    End Sub

    Private strPrevious_sql_value_handles As List(Of Integer)
    Private strBackground_color As Color
    Private strFocused_color As Color
    Dim sngCurrent_split As Integer
    Private bolRows_valid As Boolean = True

    Dim keypad_input_cache As String


    ''' <summary>
    ''' Adds two read-only unbound decimal columns at the end of the view; their values are not
    ''' stored in the data table. "N1" shows one decimal place, and "p" shows a fraction as a
    ''' percentage, for example 0.05 as 5.00 %.
    ''' </summary>
    Private Sub add_deviation_columns()
        Try
            Dim gcDeviation_value As GridColumn = gvLines.Columns.AddField("deviation_value")
            gcDeviation_value.VisibleIndex = gvLines.Columns.Count
            gcDeviation_value.UnboundType = DevExpress.Data.UnboundColumnType.Decimal
            gcDeviation_value.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
            gcDeviation_value.DisplayFormat.FormatString = "N1"
            gcDeviation_value.OptionsColumn.AllowEdit = False

            Dim gcDeviation_percent As GridColumn = gvLines.Columns.AddField("deviation_percent")
            gcDeviation_percent.VisibleIndex = gvLines.Columns.Count
            gcDeviation_percent.UnboundType = DevExpress.Data.UnboundColumnType.Decimal
            gcDeviation_percent.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
            gcDeviation_percent.DisplayFormat.FormatString = "p"
            gcDeviation_percent.OptionsColumn.AllowEdit = False
        Catch ex As Exception
            logg("Exception in frmInternal_activities_new - add_deviation_columns, message: " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Consulted by is_output_cell to decide which cells are calculated rather than typed in.
    ''' </summary>
    Private lstCellCalculators As New List(Of CellCalculator)

    ''' <summary>
    ''' True as soon as any calculator reports the cell as an output. It returns False for an empty
    ''' list, and also when a calculator throws, after logging the exception.
    ''' </summary>
    Private Function is_output_cell(strColumn As String, intRow_handle As Integer) As Boolean
        Try
            For Each cell As CellCalculator In lstCellCalculators
                If cell.isOutput(strColumn, intRow_handle) Then
                    Return True
                End If
            Next
        Catch ex As Exception
            logg("Exception in frmInternal_activites_new - is_output_cell, message: " & ex.Message)
        End Try

        Return False
    End Function

    ''' <summary>
    ''' question is always read-only, and entered_value follows bolEditable. value_unit is shown
    ''' read-only only when some row has a unit. nominal_value, upper_limit and lower_limit end up
    ''' hidden whether or not their flag is set, as does every other column. Captions are translated
    ''' here too.
    ''' </summary>
    Private Sub init_columns()
        Try
            For Each col As DevExpress.XtraGrid.Columns.GridColumn In gvLines.Columns
                If col.FieldName = "question" Then
                    col.OptionsColumn.AllowEdit = False
                ElseIf col.FieldName = "entered_value" Then
                    col.OptionsColumn.AllowEdit = bolEditable
                ElseIf col.FieldName = "nominal_value" And bolNominal_value Then
                    col.OptionsColumn.AllowEdit = False
                    col.Visible = False
                ElseIf col.FieldName = "upper_limit" And bolUpper_limit Then
                    col.OptionsColumn.AllowEdit = False
                    col.Visible = False
                ElseIf col.FieldName = "lower_limit" And bolLower_limit Then
                    col.OptionsColumn.AllowEdit = False
                    col.Visible = False
                ElseIf col.FieldName = "value_unit" And bolUnit Then
                    col.OptionsColumn.AllowEdit = False
                Else
                    col.Visible = False
                End If
                col.Caption = ttTranslate.translate(col.FieldName)
            Next
            gvLines.BestFitColumns()
        Catch ex As Exception
            logg("Exception in frmInternal_activities - init_columns, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Returns the index of the first row whose nominal_value is null or empty. For nominals "10",
    ''' "", "5" that is 1. It returns 0 when every row has a value or when an exception occurs.
    ''' </summary>
    Private Function get_start_row(data As DataTable) As Integer
        Try
            For rw As Integer = 0 To data.Rows.Count - 1
                If IIf(IsDBNull(data.Rows(rw)("nominal_value")), "", data.Rows(rw)("nominal_value")) = "" Then
                    Return rw
                End If
            Next


        Catch ex As Exception
            logg("Exception in frmInternal_activities_new - get_start_row, message: " & ex.Message)
        End Try
        Return 0
    End Function

    Dim bolShow As Boolean = True
    ''' <summary>
    ''' bolShow starts True, so the first click hides the PDF viewer.
    ''' </summary>
    Private Sub btnToggle_Click(sender As Object, e As EventArgs)

        bolShow = Not bolShow
        Show_pdf_viewer = bolShow


    End Sub

    Dim bolComma_output As Boolean

    ''' <summary>
    ''' The row must be unlocked and the entered_value cell must not be a calculated output. The
    ''' current text then gets an optional decimal separator and the input appended. For example,
    ''' with an empty cell, bolComma True, input "5" and separator ",", the result is "0,5";
    ''' starting from "-" it becomes "-0,5".
    ''' </summary>
    Private Sub btnInput_Click(input As String) Handles keypad.InputPressed, yes_no_pad.InputPressed, file_scanner.InputPressed, list_input.InputPressed, measurement_input.InputPressed

        Try
            gvLines.Focus()
            If gvLines.SelectedRowsCount > 0 Then
                If Not IsRowLocked(gvLines.FocusedRowHandle) Then
                    gvLines.GetFocusedDataRow.BeginEdit()

                    If Not is_output_cell("entered_value", gvLines.GetSelectedRows.First) Then
                        Dim value As String = IIf(IsDBNull(gvLines.GetRowCellValue(gvLines.GetSelectedRows.First, gvLines.Columns("entered_value"))), "", gvLines.GetRowCellValue(gvLines.GetSelectedRows.First, gvLines.Columns("entered_value")))

                        If (value = "" Or value = "-") And bolComma Then value = value & "0"
                        gvLines.SetRowCellValue(gvLines.GetSelectedRows.First, gvLines.Columns("entered_value"), value + IIf(bolComma, System.Globalization.CultureInfo.CurrentCulture.NumberFormat.NumberDecimalSeparator, "") + input)

                        bolComma = False
                        gvLines.GetFocusedDataRow.EndEdit()

                    End If
                Else
                    ' Locked rows are never changed; the user gets an information box instead.
                    JalvonorBoxTouch("Raden är låst och går ej att redigera.", frmJalvonorBoxTouch.Type.Information, "Låst")
                End If
            End If
        Catch ex As Exception
            logg("Exception in frmInternal_activities_new - btnInput_Click, message: " & ex.Message)
            ' On failure any pending edit on the focused row is cancelled, so a partial value is
            ' not kept.
            If Not gvLines.GetFocusedDataRow Is Nothing Then gvLines.GetFocusedDataRow.CancelEdit()
        End Try

    End Sub

End Class
