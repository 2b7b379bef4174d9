' A user control for assigning reason codes to performance deviation records, which are shown in a
' grid and coded from an accordion of codes. The constructor fixes the mode and column names,
' loads translations, sets up the layout handler and starts bgwLoad_reasons. That worker fetches
' records from the web service. Its completion handler binds the grid, restores the layout once
' and then starts bgwLoad_reason_codes, which caches each machine's code set in dictReason_codes.
' Selecting grid rows rebuilds the accordion from that cache, and btnCode sends the chosen code
' for every selected row before reloading. Layout handler events keep the accordion font and
' splitter position in step with saved settings.
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Imports DevExpress.XtraEditors

Public Class ucReason_coder
    Private strMachine_id As String
    Private enmMode As ModeEnum
    Private enmShowReason As ShowReasonEnum
    Private bolETouch As Boolean
    Private dsReasons As DataSet
    ''' <summary>
    ''' Keyed by machine_id; a Nothing value means the machine's codes are requested but not yet
    ''' fetched. Both the code-loading worker thread and the UI thread touch it, so every access is
    ''' wrapped in SyncLock.
    ''' </summary>
    Private dictReason_codes As New Dictionary(Of String, DataSet)
    ''' <summary>
    ''' These four column names are set by name_fields and stay Nothing in StopReason mode.
    ''' </summary>
    Private strCode_field As String
    Private strCode_description_field As String
    Private strGroup_field As String
    Private strGroup_description_field As String
    Private intShift As Integer
    Private bolUse_shift As Boolean
    Private status As StatusModeEnum = StatusModeEnum.Selection
    Private WithEvents lhLayout_handler As Layout_Handler
    Private ttTranslate As Translate_Tables
    ''' <summary>
    ''' Lets restore_xml_settings run its layout work only once, so reloads after coding or
    ''' switching views keep whatever the user has changed since.
    ''' </summary>
    Private bolShould_load_settings As Boolean = True

    ''' <summary>
    ''' One code row from the code dataset, attached to an accordion element so btnCode_Click can
    ''' read the code back from the selected element.
    ''' </summary>
    Private Class ReasonData
        Public code As String
        Public code_description As String
        Public group As String
        Public group_description As String
        Public Sub New(code As String, code_description As String, group As String, group_description As String)
            Me.code = code
            Me.code_description = code_description
            Me.group = group
            Me.group_description = group_description
        End Sub
        ''' <summary>
        ''' For example, code "101" with description "Jam" gives "101 - Jam".
        ''' </summary>
        Public Function code_to_string()
            Return code & " - " & code_description
        End Function
        Public Function group_to_string()
            Return group & " - " & group_description
        End Function
    End Class
    ''' <summary>
    ''' Accordion element that carries a ReasonData; btnCode_Click casts the selected element back
    ''' to this type to get the code.
    ''' </summary>
    Private Class ExtendedAccordionControlElement
        Inherits DevExpress.XtraBars.Navigation.AccordionControlElement
        Public reasonData As ReasonData

        Public Sub New(reasonData As ReasonData)
            Me.reasonData = reasonData
        End Sub
    End Class

    Public Enum ModeEnum
        Performance
        StopReason
    End Enum

    Private Enum StatusModeEnum
        Selection
        Coding
    End Enum

    Public Enum ShowReasonEnum
        Coded
        Uncoded
    End Enum

    ''' <summary>
    ''' Order matters here: name_fields must run before codes are read, and ttTranslate and the
    ''' layout handler must exist before the reason loader's completion handler uses them.
    ''' </summary>
    Public Sub New(machine_id As String, mode As ModeEnum, show_reason As ShowReasonEnum, eTouch As Boolean, shift As Integer)

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call.
        strMachine_id = machine_id
        enmMode = mode
        enmShowReason = show_reason
        bolETouch = eTouch

        intShift = shift

        name_fields()

        ttTranslate = New Translate_Tables
        ttTranslate.load_translation()

        lhLayout_handler = New Layout_Handler(gcReasons)
        lhLayout_handler.owner = machine_id
        lhLayout_handler.functionspecific_settings_file = System.IO.Directory.GetCurrentDirectory() & "\user_files\eTouch_XML\reason_coder_machine_" & machine_id & ".xml"
        lhLayout_handler.function_name = "eTouch_reason_coder_table"

        lhLayout_handler.custom_overview_menu_name = "table"


        ' RunWorkerAsync throws if the worker is already running, so a load request made while one
        ' is busy is dropped rather than queued.
        If bgwLoad_reasons.IsBusy <> True Then
            bgwLoad_reasons.RunWorkerAsync()
        End If

    End Sub

    ''' <summary>
    ''' Public setup for the host to call; the window title set by translate_form needs ParentForm,
    ''' which exists only once the control is placed on a form.
    ''' </summary>
    Public Sub initialize()
        tabReason_coder.ShowTabHeader = DevExpress.Utils.DefaultBoolean.False

        translate_form()

        scSplitter.PanelVisibility = DevExpress.XtraEditors.SplitPanelVisibility.Both
        If bolETouch = True Then
            ' The owner given in the constructor (the machine id) is replaced here, either by the
            ' fixed "eTouch" owner or by the logged-in user name.
            lhLayout_handler.owner = "eTouch"

            accReason_groups.ScrollBarMode = DevExpress.XtraBars.Navigation.ScrollBarMode.Default

            ' Touch mode uses a 20-point accordion font for finger-sized targets.
            update_accordion_font(New Drawing.Font(accReason_groups.Font.Name, 20))

        Else
            lhLayout_handler.owner = usFensavo.Username

        End If

        accReason_groups.ElementPositionOnExpanding = DevExpress.XtraBars.Navigation.ElementPositionOnExpanding.ScrollUp

        ' Focused, selected and unfocused-selected rows all use green, so selected rows look the
        ' same after focus moves to the accordion.
        gvReasons.Appearance.FocusedRow.BackColor = Color.Green
        gvReasons.Appearance.FocusedRow.Options.UseBackColor = True

        gvReasons.Appearance.SelectedRow.BackColor = Color.Green
        gvReasons.Appearance.SelectedRow.Options.UseBackColor = True

        gvReasons.Appearance.HideSelectionRow.BackColor = Color.Green
        gvReasons.Appearance.HideSelectionRow.Options.UseBackColor = True

    End Sub

    ''' <summary>
    ''' Sets the window title and the view-switch caption from the current enmShowReason, which is
    ''' why it is called again after switching views and after coding. Errors in the title part are
    ''' swallowed, but the two button captions are still set afterwards.
    ''' </summary>
    Private Sub translate_form()
        Try
            Select Case enmShowReason
                Case ShowReasonEnum.Coded
                    If Me.ParentForm IsNot Nothing Then
                        Me.ParentForm.Text = tlFensavo.Tl(5020) + " - " + tlFensavo.Tl(5033)
                    End If
                    btnChange_view.Text = tlFensavo.Tl(5036)
                Case ShowReasonEnum.Uncoded
                    If Me.ParentForm IsNot Nothing Then
                        Me.ParentForm.Text = tlFensavo.Tl(5020) + " - " + tlFensavo.Tl(5034)
                    End If
                    btnChange_view.Text = tlFensavo.Tl(5035)
            End Select

        Catch ex As Exception

        End Try

        btnCode.Text = tlFensavo.Tl(43)
        btnCancel.Text = tlFensavo.Tl(428)

    End Sub

    ''' <summary>
    ''' Only Performance mode maps column names; the StopReason branch leaves all four fields
    ''' Nothing.
    ''' </summary>
    Private Sub name_fields()
        Select Case enmMode
            Case ModeEnum.Performance
                strCode_field = "performance_deviation_code"
                strCode_description_field = "description"
                strGroup_field = "group_id"
                strGroup_description_field = "group_description"
            Case ModeEnum.StopReason

        End Select
    End Sub

    ''' <summary>
    ''' Runs on a worker thread and hands its result to the completion handler through the dsReasons
    ''' field.
    ''' </summary>
    Private Sub bgwLoad_reasons_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bgwLoad_reasons.DoWork
        Try
            Dim strFrom_time As String
            Dim strTo_time As String
            Dim strCoded As String
            Select Case enmShowReason
                Case ShowReasonEnum.Coded
                    ' Coded view covers the last 48 hours and uncoded the last 24; for example, at
                    ' 14:00 the coded window starts at 14:00 two days earlier. Times are local and
                    ' formatted as yyyy-MM-dd HH:mm:ss.
                    strFrom_time = Now.AddHours(-48).ToString("yyyy-MM-dd HH:mm:ss")
                    strTo_time = Now.ToString("yyyy-MM-dd HH:mm:ss")
                    strCoded = "coded"
                Case ShowReasonEnum.Uncoded
                    strFrom_time = Now.AddHours(-24).ToString("yyyy-MM-dd HH:mm:ss")
                    strTo_time = Now.ToString("yyyy-MM-dd HH:mm:ss")
                    strCoded = "uncoded"
            End Select
            Select Case enmMode
                Case ModeEnum.Performance
                    ' If the call throws, dsReasons is cleared, and the completion handler clears
                    ' the grid.
                    dsReasons = objws.fensavo_get_performance_deveiations(StrCompany_id, StrCompany_key, strMachine_id, strFrom_time, strTo_time, strCoded, intShift)
                Case ModeEnum.StopReason

            End Select

        Catch ex As Exception
            dsReasons = Nothing
            logg("Exception in ucReason_coder - bgwLoad_reasons_DoWork, message: " + ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Runs on the UI thread after DoWork. An empty or missing dataset only unbinds the grid, and
    ''' the code cache is refreshed only after a successful load.
    ''' </summary>
    Private Sub bgwLoad_reasons_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwLoad_reasons.RunWorkerCompleted
        Try
            If IsNothing(dsReasons) <> True Then
                If dsReasons.Tables.Count > 0 Then

                    ' The dataset is passed through convertFromLocalToDBTime before it is bound,
                    ' so the grid shows the converted values.
                    convertFromLocalToDBTime(dsReasons)

                    gcReasons.DataSource = dsReasons.Tables(0)

                    ' Layout is restored before the captions are set, so the translated captions
                    ' below replace any captions held in a saved layout.
                    restore_xml_settings(gcReasons, lhLayout_handler)

                    gvReasons.ClearSelection()
                    For Each col As DevExpress.XtraGrid.Columns.GridColumn In gvReasons.Columns
                        col.Caption = ttTranslate.translate(col.FieldName)
                    Next
                    gcReasons.Enabled = True

                    ' Chained after every successful reload, but the code worker fetches only
                    ' machines that are not yet cached.
                    If bgwLoad_reason_codes.IsBusy <> True Then
                        bgwLoad_reason_codes.RunWorkerAsync()
                    End If

                Else
                    gcReasons.DataSource = Nothing
                End If
            Else
                gcReasons.DataSource = Nothing
            End If
        Catch ex As Exception
            logg("Exception in ucReason_coder - bgwLoad_reasons_RunWorkerCompleted, message: " + ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' If a saved layout file exists it is applied; otherwise defaults are applied: larger touch
    ''' fonts, a hidden record_no column, general date/time format for trans_time and best-fit
    ''' widths. If a step throws, the flag is left True, so the next load tries again.
    ''' </summary>
    Private Sub restore_xml_settings(ByRef gcTable As DevExpress.XtraGrid.GridControl, ByRef lhLayout_handler As Layout_Handler)
        Try
            If bolShould_load_settings = True Then
                If gcTable IsNot Nothing AndAlso lhLayout_handler IsNot Nothing Then
                    lhLayout_handler.load_settings()
                End If

                If My.Computer.FileSystem.FileExists(lhLayout_handler.functionspecific_settings_file) = True Then
                    'open it
                    gcTable.MainView.RestoreLayoutFromXml(lhLayout_handler.functionspecific_settings_file)

                Else
                    Dim gv As GridView = gcTable.ViewCollection(0)

                    If bolETouch = True Then
                        gv.Appearance.Row.Font = New Drawing.Font(gv.Appearance.Row.Font.FontFamily.Name, 15)
                        gv.Appearance.HeaderPanel.Font = New Drawing.Font(gv.Appearance.HeaderPanel.Font.FontFamily.Name, 15)
                    End If

                    gv.Columns.Item("record_no").Visible = False

                    gv.Columns.Item("trans_time").DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
                    gv.Columns.Item("trans_time").DisplayFormat.FormatString = "G"

                    ' Auto width is turned off after best fit so the fitted widths are kept
                    ' instead of being stretched to the grid's width.
                    gv.BestFitColumns()

                    'set
                    gv.OptionsView.ColumnAutoWidth = False

                End If

                ' The accordion takes the grid row font, which keeps the text sizes in both panels
                ' matched.
                update_accordion_font(gvReasons.Appearance.Row.Font)

                bolShould_load_settings = False

            End If
        Catch ex As Exception
            logg("Exception in ucReason_coder - restore_xml_settings, message: " + ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Works in two phases so no lock is held during web calls. Under the lock it adds a Nothing
    ''' placeholder for each new machine and takes a snapshot; outside it, only placeholders are
    ''' fetched. For example, rows from machines A, A and B with A already cached fetch only B.
    ''' </summary>
    Private Sub bgwLoad_reason_codes_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bgwLoad_reason_codes.DoWork
        Try

            Select Case enmMode
                Case ModeEnum.Performance
                    Dim lisPending As List(Of KeyValuePair(Of String, DataSet))
                    SyncLock dictReason_codes
                        For Each dr As DataRow In dsReasons.Tables(0).Rows
                            Dim strMachine_id As String = dr.Item("machine_id")
                            If dictReason_codes.ContainsKey(strMachine_id) = False Then
                                dictReason_codes.Add(strMachine_id, Nothing)
                            End If
                        Next
                        lisPending = dictReason_codes.ToList()
                    End SyncLock

                    ' If a fetch throws, the loop stops and the rest stay Nothing; because Nothing
                    ' entries are fetched again, the next run retries them.
                    For Each kvp As KeyValuePair(Of String, DataSet) In lisPending
                        If kvp.Value Is Nothing Then
                            Dim dsFetched As DataSet = objws.fensavo_get_machine_specific_performance_codes(StrCompany_id, StrCompany_key, kvp.Key)
                            SyncLock dictReason_codes
                                dictReason_codes(kvp.Key) = dsFetched
                            End SyncLock
                        End If
                    Next
                Case ModeEnum.StopReason

            End Select
        Catch ex As Exception
            logg("Exception in ucReason_coder - bgwLoad_reason_codes_DoWork, message: " + ex.Message)
        End Try
    End Sub

    Private Sub bgwLoad_reason_codes_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwLoad_reason_codes.RunWorkerCompleted

    End Sub

    ''' <summary>
    ''' Called on every grid selection change, so the accordion always reflects the current
    ''' selection.
    ''' </summary>
    Private Sub load_codes_for_selection()
        Try
            Select Case enmMode
                Case ModeEnum.Performance
                    load_performance_deviation_codes()
                Case ModeEnum.StopReason

            End Select
        Catch ex As Exception
            logg("Exception in ucReason_coder - load_codes_for_selection, message: " + ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds the accordion under one expanded root group. Selection is kept to a single machine
    ''' by gvReasons_SelectionChanged, so the codes of the first machine found serve all selected
    ''' rows.
    ''' </summary>
    Private Sub load_performance_deviation_codes()
        Try
            'reset the accordion
            accReason_groups.Clear()
            Dim grois As DevExpress.XtraBars.Navigation.AccordionControlElement = accReason_groups.AddGroup
            grois.Text = tlFensavo.Tl(5032)
            grois.Expanded = True

            If gvReasons.SelectedRowsCount > 0 Then
                Dim machine_ids As New List(Of String)
                For Each index As Integer In gvReasons.GetSelectedRows
                    Dim machine_id As String = gvReasons.GetRow(index).Item("machine_id")
                    If machine_ids.Contains(machine_id) <> True Then
                        machine_ids.Add(machine_id)
                    End If
                Next

                If machine_ids.Count > 0 Then
                    Dim dsCodes As DataSet
                    SyncLock dictReason_codes
                        ' The indexer throws if the machine id is not a key; the outer Catch logs
                        ' that and the accordion is left with only the root group.
                        dsCodes = dictReason_codes(machine_ids(0))
                    End SyncLock

                    If ds_is_valid(dsCodes) <> False Then
                        'the idea is to build a lits of codes including the group_name, sort them alphabetically and then add them into the dropdown
                        Dim lisCodes_groups As Generic.SortedDictionary(Of String, ExtendedAccordionControlElement) = New Generic.SortedDictionary(Of String, ExtendedAccordionControlElement)
                        For Each dr As DataRow In dsCodes.Tables(0).Rows
                            Dim strGroup As String = dr.Item(strGroup_field)
                            Dim strGroup_description As String = dr.Item(strGroup_description_field)
                            Dim strCode As String = dr.Item(strCode_field)
                            Dim strCode_description As String = dr.Item(strCode_description_field)

                            Dim reasonData As New ReasonData(strCode, strCode_description, strGroup, strGroup_description)

                            'check whether the group is there
                            If lisCodes_groups.ContainsKey(strGroup) Then
                                'yes -> add code
                                Dim element As ExtendedAccordionControlElement

                                ' Only the second code of a group triggers the wrap; from the
                                ' third code on, the entry is already a Group and the code is
                                ' simply appended.
                                If lisCodes_groups(strGroup).Style = DevExpress.XtraBars.Navigation.ElementStyle.Item Then
                                    'it was a code -> convert into group
                                    Dim group As New ExtendedAccordionControlElement(reasonData)

                                    ' The group element shows the group description and carries
                                    ' the ReasonData of the row that caused the wrap.
                                    group.Text = reasonData.group_description
                                    group.Style = DevExpress.XtraBars.Navigation.ElementStyle.Group

                                    'attach element
                                    group.Elements.Add(lisCodes_groups(strGroup))

                                    'replace dictionary entry
                                    lisCodes_groups(strGroup) = group

                                    group.Appearance.Normal.ForeColor = Color.Black
                                    group.Appearance.Hovered.ForeColor = Color.Black
                                    group.Appearance.Pressed.ForeColor = Color.Black

                                End If

                                element = New ExtendedAccordionControlElement(reasonData)

                                element.Text = reasonData.code_description
                                element.Style = DevExpress.XtraBars.Navigation.ElementStyle.Item

                                ' Codes are shown in green text and pressed codes in black on
                                ' green, the same as in the branch below.
                                element.Appearance.Normal.ForeColor = Color.Green
                                element.Appearance.Hovered.ForeColor = Color.Green
                                element.Appearance.Pressed.ForeColor = Color.Black
                                element.Appearance.Pressed.BackColor = Color.Green

                                lisCodes_groups(strGroup).Elements.Add(element)
                            Else
                                'no -> add group
                                Dim element As New ExtendedAccordionControlElement(reasonData)

                                element.Text = reasonData.code_description
                                element.Style = DevExpress.XtraBars.Navigation.ElementStyle.Item

                                element.Appearance.Normal.ForeColor = Color.Green
                                element.Appearance.Hovered.ForeColor = Color.Green
                                element.Appearance.Pressed.ForeColor = Color.Black
                                element.Appearance.Pressed.BackColor = Color.Green

                                lisCodes_groups.Add(strGroup, element)
                            End If
                        Next
                        'add the groups into the accordion
                        For Each element As KeyValuePair(Of String, ExtendedAccordionControlElement) In lisCodes_groups
                            grois.Elements.Add(element.Value)
                        Next


                    End If
                End If

            End If
        Catch ex As Exception
            logg("Exception in ucReason_coder - load_performance_deviation_codes, message: " + ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Codes every selected row with the selected accordion element's code. Web calls run on the UI
    ''' thread, so the reload started afterwards sees the new codes.
    ''' </summary>
    Private Sub btnCode_Click(sender As Object, e As EventArgs) Handles btnCode.Click
        Try
            Select Case enmMode
                Case ModeEnum.Performance
                    If accReason_groups.SelectedElement IsNot Nothing Then
                        Dim reason As ReasonData = CType(accReason_groups.SelectedElement, ExtendedAccordionControlElement).reasonData

                        For Each intIndex As Integer In gvReasons.GetSelectedRows
                            ' Each row has its own Try, so one failing row is logged and the
                            ' remaining rows are still coded.
                            Try
                                Dim dr As DataRow = gvReasons.GetDataRow(intIndex)

                                Dim intRecord_no As Integer = dr.Item("record_no")
                                Dim intStatus As Integer = dr.Item("status")
                                Dim strCode As String = reason.code
                                Dim strMachine_id As String = dr.Item("machine_id")

                                ' Status 10 becomes 30 and 20 becomes 40; any other status is sent
                                ' as is.
                                If intStatus = 10 Or intStatus = 20 Then intStatus = intStatus + 20

                                ' Rows with an empty machine id, an empty code or a record number
                                ' of zero or less are skipped silently.
                                If strMachine_id <> "" And strCode <> "" And intRecord_no > 0 Then
                                    objws.fensavo_code_performance_deviations(StrCompany_id, StrCompany_key, intRecord_no, strCode, intStatus, strMachine_id)
                                End If
                            Catch ex As Exception
                                logg("Exception in ucReason_coder - btnCode_Click (inner performance), message: " + ex.Message)
                            End Try
                        Next

                        If bgwLoad_reasons.IsBusy <> True Then
                            bgwLoad_reasons.RunWorkerAsync()
                        End If

                        ' Clearing the selection, collapsing and re-expanding the first element
                        ' returns the accordion to its starting state; an error from the expand
                        ' step, e.g. when the accordion has no elements, is ignored.
                        accReason_groups.SelectedElement = Nothing

                        accReason_groups.CollapseAll()

                        Try
                            accReason_groups.ExpandElement(accReason_groups.Elements(0))
                        Catch ex As Exception

                        End Try
                    End If
                Case ModeEnum.StopReason

            End Select
            translate_form()
        Catch ex As Exception
            logg("Exception in ucReason_coder - btnCode_Click, message: " + ex.Message)
        End Try
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Try
            Me.ParentForm.Close()
        Catch ex As Exception
            logg("Exception in ucReason_coder - btnCancel_Click, message: " + ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Keeps the selection to rows from one machine. When an added row's machine differs from that
    ''' of any selected row, the added row is unselected again; e.g. with machine A rows selected,
    ''' clicking a machine B row leaves it unselected.
    ''' </summary>
    Private Sub gvReasons_SelectionChanged(sender As Object, e As DevExpress.Data.SelectionChangedEventArgs) Handles gvReasons.SelectionChanged
        Try
            If gvReasons.SelectedRowsCount > 0 Then
                If e.Action = ComponentModel.CollectionChangeAction.Add Then
                    Dim machine_id As String = gvReasons.GetDataRow(e.ControllerRow).Item("machine_id")

                    For Each index In gvReasons.GetSelectedRows
                        If gvReasons.GetDataRow(index).Item("machine_id") <> machine_id Then
                            gvReasons.UnselectRow(e.ControllerRow)
                            Exit For
                        End If
                    Next
                End If

            End If

            ' Runs for every selection change, including removals, so the accordion follows the
            ' current selection.
            load_codes_for_selection()
        Catch ex As Exception
            logg("Exception in ucReason_coder - gvReasons_SelectionChanged, message: " + ex.Message)
        End Try
    End Sub

    Private Sub btnCodes_down_Click(sender As Object, e As EventArgs) Handles btnCodes_down.Click

    End Sub

    Private Sub btnCodes_up_Click(sender As Object, e As EventArgs) Handles btnCodes_up.Click

    End Sub

    ''' <summary>
    ''' Flips between coded and uncoded, then reloads; the caption is updated even if the reload is
    ''' dropped because a load is running.
    ''' </summary>
    Private Sub btnChange_view_Click(sender As Object, e As EventArgs) Handles btnChange_view.Click
        Try
            Select Case enmShowReason
                Case ShowReasonEnum.Coded
                    enmShowReason = ShowReasonEnum.Uncoded
                Case ShowReasonEnum.Uncoded
                    enmShowReason = ShowReasonEnum.Coded
            End Select

            If bgwLoad_reasons.IsBusy <> True Then
                bgwLoad_reasons.RunWorkerAsync()
            End If

            translate_form()
        Catch ex As Exception
            logg("Exception in ucReason_coder - btnChange_view_Click, message: " + ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' A click in a row toggles that row's selection instead of replacing the selection, so several
    ''' rows can be picked on a touch screen without a modifier key. Setting Handled stops the
    ''' grid's own click handling; clicks outside rows get the default behaviour.
    ''' </summary>
    Private Sub gvReasons_MouseDown(sender As Object, e As MouseEventArgs) Handles gvReasons.MouseDown
        Try
            Dim curInfo As GridHitInfo = TryCast(sender, GridView).CalcHitInfo(New System.Drawing.Point(e.X, e.Y))
            If curInfo.InRow Then
                If TryCast(sender, GridView).IsRowSelected(curInfo.RowHandle) Then
                    TryCast(sender, GridView).UnselectRow(curInfo.RowHandle)
                Else
                    TryCast(sender, GridView).SelectRow(curInfo.RowHandle)
                End If
                TryCast(sender, GridView).FocusedRowHandle = curInfo.RowHandle
                DevExpress.Utils.DXMouseEventArgs.GetMouseArgs(e).Handled = True
            End If
        Catch ex As Exception
            logg("Exception in ucReason_coder - gvReasons_MouseDown, message: " + ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Keeps the accordion font in step with grid font changes made through the layout handler; a
    ''' Nothing font is ignored.
    ''' </summary>
    Private Sub lhLayout_handler_ActiveFontChanged(sender As Object, f As Font) Handles lhLayout_handler.ActiveFontChanged
        Try
            If f IsNot Nothing Then
                update_accordion_font(f)
            End If
        Catch ex As Exception
            logg("Exception in ucReason_coder - lhLayout_handler_ActiveFontChanged, message: " + ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The same Font object is assigned to the normal, hovered and pressed states of both groups
    ''' and items.
    ''' </summary>
    Private Sub update_accordion_font(f As Font)

        accReason_groups.Appearance.Group.Normal.Font = f
        accReason_groups.Appearance.Group.Normal.Font = f
        accReason_groups.Appearance.Group.Hovered.Font = f
        accReason_groups.Appearance.Group.Pressed.Font = f

        accReason_groups.Appearance.Item.Normal.Font = f
        accReason_groups.Appearance.Item.Hovered.Font = f
        accReason_groups.Appearance.Item.Pressed.Font = f

    End Sub

    ''' <summary>
    ''' Applies a splitter position pushed from the layout handler's settings.
    ''' </summary>
    Private Sub lhLayout_handler_SplitterPositionUpdated(pos As Integer) Handles lhLayout_handler.SplitterPositionUpdated
        Try
            scSplitter.SplitterPosition = pos
        Catch ex As Exception
            logg("Exception in ucReason_coder - lhLayout_handler_SplitterPositionUpdated, message: " + ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Stores the new position in the layout handler so it can be saved, then realigns the buttons
    ''' to the resized panels.
    ''' </summary>
    Private Sub scSplitter_SplitterPositionChanged(sender As Object, e As EventArgs) Handles scSplitter.SplitterPositionChanged
        Try
            lhLayout_handler.splitter_position = scSplitter.SplitterPosition

            update_button_locations()

        Catch ex As Exception
            logg("Exception in ucReason_coder - scSplitter_SplitterPositionChanged, message: " + ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' btnCode spans Panel2, while btnCancel and btnChange_view split Panel1's width with a small
    ''' gap. For a 400-pixel Panel1, btnCancel is 199 wide, and btnChange_view starts 201 pixels
    ''' right of btnCancel and is 198 wide.
    ''' </summary>
    Private Sub update_button_locations()

        btnCode.Location = New Point(scSplitter.Panel2.Location.X, btnCode.Location.Y)
        btnCode.Width = scSplitter.Panel2.Width

        btnCancel.Width = scSplitter.Panel1.Width / 2 - 1
        btnChange_view.Location = New Point(btnCancel.Location.X + scSplitter.Panel1.Width / 2 + 1, btnCancel.Location.Y)
        btnChange_view.Width = scSplitter.Panel1.Width / 2 - 2

    End Sub
End Class
