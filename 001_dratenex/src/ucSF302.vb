' Lists planned work orders in a checkbox grid and starts the checked ones one at a time through a
' web service call. The Start button turns on a 500 ms timer. Each tick, when no start is running,
' the first checked row that has not yet started goes to a BackgroundWorker. The worker builds a
' semicolon-delimited record from the row and calls the service. The completion handler writes the
' row's start_status and unchecks the row, so the next tick moves on to the next row. When no
' checked rows remain, the timer stops and a summary is shown. The constructor must add the status
' column before binding the grid, and the planned-orders DataSet is shared by every step.
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraEditors
Imports DevExpress.Utils
Imports System.ComponentModel
Imports dorvario_new.ws_balt_functions_direct
Imports System.Web.Services

Public Class ucSF302
    Implements IFensavoUserControl

    ''' <summary>
    ''' Set from arlWo_start_res once the batch ends: the number of results that succeeded.
    ''' </summary>
    Private intStarted_orders_count As Integer
    ''' <summary>
    ''' Set from arlWo_start_res once the batch ends: the number of results in total, successes and
    ''' failures.
    ''' </summary>
    Private intSelected_orders_count As Integer
    ''' <summary>
    ''' Text colours for the format rules. Each starts as Black and keeps Black when
    ''' get_color_coding_colors cannot read or convert a setting.
    ''' </summary>
    Private colWO_cell As Color = Color.Black
    Private colRow_color As Color = Color.Black
    Private colOp_no_cell_color As Color = Color.Black
    Private ttTranslate As New Translate_Tables
    Private dsPlanned_orders As New DataSet
    Private lhLayout_handler As Layout_Handler

    ''' <summary>
    ''' Rebuilt on every timer tick from the checked rows. Only element 0 is sent to the worker, and
    ''' the completion handler reads element 0 again when the worker's result is unusable.
    ''' </summary>
    Private arlWO_to_start As New ArrayList
    ''' <summary>
    ''' Set inside DoWork and cleared in the completion handler's Finally. Together with IsBusy, it
    ''' keeps a second start from being sent while one is still running.
    ''' </summary>
    Private bolStartup_in_progress As Boolean = False
    Private WithEvents bgwStart_orders As New BackgroundWorker
    ''' <summary>
    ''' Holds one bgwRes per start attempt across the whole batch. It is counted and cleared only
    ''' when no checked rows are left.
    ''' </summary>
    Private arlWo_start_res As New ArrayList
    ''' <summary>
    ''' When set, start_orders becomes True as soon as a checked, not-yet-started row is queued.
    ''' </summary>
    Public Property override_touch_ui_setting As Boolean = False
    Public Property bolFocus_started_row As Boolean = False
    Public Property start_orders As Boolean = False

    Private Delegate Sub evtWO_startedEventHandler(card_no As String, bolStatus As Boolean)
    Private Event evtWO_started As evtWO_startedEventHandler

    ''' <summary>
    ''' Drives the sequential start loop. The Start button enables it, and
    ''' start_selected_work_orders disables it when the queue is empty.
    ''' </summary>
    Private WithEvents tmrUpdate As New Timer
    ''' <summary>
    ''' Toggled by the CloseWhenDone button. It is read only after a batch in which every result
    ''' succeeded.
    ''' </summary>
    Private bolClose_when_done As Boolean = False
    Private bolSelect_all_orders As Boolean
    Private bolInclude_bundle_no As Boolean = False

    Public Sub setSmallFont()

    End Sub
    Public Sub New(ByRef pdsPlanned_orders As DataSet, Optional pbolFocus_started_row As Boolean = False, _
                   Optional bolSF305_active As Boolean = False, Optional bolSelect_all As Boolean = False, _
                   Optional bolInclude_bundle_no As Boolean = False, _
                   Optional bolOverride_touch_UI As Boolean = False)

        ' This call is required by the designer.
        InitializeComponent()
        lhLayout_handler = New Layout_Handler(gcStart_wo_by_list)
        ' The layout owner key joins the company and machine ids, so each machine stores its own
        ' saved grid layout.
        lhLayout_handler.Owner = "eTouch_" & StrCompany_id & "_" & strMachine_id
        lhLayout_handler.function_name = "SF302_start_order_by_list"
        lhLayout_handler.custom_overview_menu_name = "own_overview"
        lhLayout_handler.forced_admin_rights = True
        lhLayout_handler.alternative_standard_settings_file = "SF302_settings"

        ' 500 ms between ticks. This is the gap between one order's completion and the dispatch of
        ' the next.
        tmrUpdate.Interval = 500
        ttTranslate.load_translation()

        ' The caller's DataSet is used directly, not copied, so start_status values written later
        ' are visible to the caller.
        dsPlanned_orders = pdsPlanned_orders
        bolFocus_started_row = pbolFocus_started_row
        bolSelect_all_orders = bolSelect_all
        Me.bolInclude_bundle_no = bolInclude_bundle_no


        ' The status column must be added before load_grid binds Tables(0). Otherwise the grid
        ' would have no start_status column to show or filter on.
        add_status_column()
        load_grid()
        ' This hides every column except the six listed, then the saved XML layout is restored
        ' over those defaults. apply_grid_settings then loads the layout handler's own settings.
        setup_default_column_display()
        setup_grid()
        Me.Size = New Size(800, 600)
        apply_grid_settings()
        translate_grid()
        ' With bolSelect_all set, every row is checked at once, so pressing Start starts the whole
        ' list.
        select_initial_values()
        If bolOverride_touch_UI = True Then LookAndFeel.TouchUIMode = DevExpress.Utils.DefaultBoolean.False

    End Sub


    ''' <summary>
    ''' Reads the three SF305 colour names. Each one is in its own Try so that one bad setting does
    ''' not reset the other two.
    ''' </summary>
    Private Sub get_color_coding_colors()
        Dim strColor_wo_cell As String = ""
        Dim strColor_planned_row As String = ""
        Dim strColor_op_no_cell As String = ""

        Try
            strColor_wo_cell = modShared.get_multitable_value("SF305", "wo_cell_color")
            colWO_cell = translate_color(strColor_wo_cell)
        Catch ex As Exception
            colWO_cell = Color.Black
        End Try
        Try
            strColor_planned_row = modShared.get_multitable_value("SF305", "planned_row_color")
            colRow_color = translate_color(strColor_planned_row)
        Catch ex As Exception
            colRow_color = Color.Black
        End Try
        Try
            strColor_op_no_cell = modShared.get_multitable_value("SF305", "op_no_cell_color")
            colOp_no_cell_color = translate_color(strColor_op_no_cell)
        Catch ex As Exception
            colOp_no_cell_color = Color.Black
        End Try

    End Sub

    Private Function translate_color(strColor As String) As Color
        ' Black is the fallback if the conversion throws.
        Dim colRet As Color = Color.Black
        Try
            colRet = Color.FromName(strColor)
        Catch ex As Exception
            colRet = Color.Black
        End Try
        Return colRet
    End Function

    Private Sub export_color_list()
        Try
            Dim names() As String = [Enum].GetNames(GetType(KnownColor))
            For Each name As String In names

            Next
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Each column caption is replaced by the translation looked up by its field name. A failure
    ''' leaves the remaining captions untranslated and is not logged.
    ''' </summary>
    Private Sub translate_grid()
        Try
            ttTranslate.load_translation()
            For Each gcl As GridColumn In gvStart_wo.Columns
                gcl.Caption = ttTranslate.translate(gcl.FieldName)
            Next

        Catch ex As Exception

        End Try

    End Sub

    Private Sub setup_grid()
        Try
            With gvStart_wo
                .OptionsBehavior.Editable = False ' Sets whole grid as read. All columns can be set read/write
                .OptionsSelection.EnableAppearanceFocusedCell = True
                .FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
                ' CheckBoxRowSelect makes the checked rows the selection. Those are what
                ' GetSelectedRows returns and what the start loop works through.
                .OptionsSelection.MultiSelect = True
                .OptionsSelection.MultiSelectMode = DevExpress.XtraGrid.Views.Grid.GridMultiSelectMode.CheckBoxRowSelect
            End With
        Catch ex As Exception
            logg("Errors occurred in ucSF302, setup_grid, message : " & ex.Message)
        End Try
    End Sub

    Private Sub add_status_column()
        Try
            ' Requires the DataSet to have at least one table. Running this twice does not add a
            ' duplicate column, because of the Contains check.
            If Not dsPlanned_orders Is Nothing AndAlso Not dsPlanned_orders.Tables(0).Columns.Contains("start_status") Then
                Dim dtStatus As New DataColumn
                dtStatus.DataType = GetType(String)
                dtStatus.ColumnName = "start_status"
                dsPlanned_orders.Tables(0).Columns.Add(dtStatus)
            End If
        Catch ex As Exception
            logg("Errors occurred in ucSF302, add_status_column, message : " & ex.Message)
        End Try
    End Sub

    Private Sub setup_default_column_display()
        Try
            For Each gc As GridColumn In gvStart_wo.Columns
                Select Case gc.FieldName
                    Case "work_order_no", "op_number", "part_number", "part_description", "work_order_qty", "start_status"
                        gvStart_wo.Columns(gc.FieldName).Visible = True
                    Case Else
                        gvStart_wo.Columns(gc.FieldName).Visible = False
                End Select
            Next
            modShared.restore_xml_settings(gcStart_wo_by_list, lhLayout_handler, "SF302_start_order_by_list")

        Catch ex As Exception
            logg("Exception occurred in setup_default_column_display, message : " & ex.Message)
        End Try
    End Sub

    Private Sub load_grid()
        Try
            ' When no DataSet was passed, the grid is left unbound and empty.
            If Not dsPlanned_orders Is Nothing Then
                Me.gcStart_wo_by_list.DataSource = dsPlanned_orders.Tables(0)
            End If

        Catch ex As Exception
            logg("Errors occurred in ucSF302, load_grid, message : " & ex.Message)
        End Try
    End Sub

    Private Sub apply_grid_settings()
        Try
            lhLayout_handler.load_settings_to_grid(False)

        Catch ex As Exception
            logg("Errors occurred in ucSF302, apply_grid_settings, trying to load settings, message : " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Adds three rules, each driven by a flag column that must equal 1. The work-order cell, the
    ''' whole row and the op-number cell are each coloured with the matching colour field. For
    ''' example, planned_row_is_colored = 1 paints the entire row in colRow_color.
    ''' </summary>
    Private Sub apply_format_rules()

        Dim frWO_cell As New DevExpress.XtraGrid.GridFormatRule
        Dim crWO_cell As New FormatConditionRuleValue
        Dim frOp_no_cell As New DevExpress.XtraGrid.GridFormatRule
        Dim crOp_no_cell As New FormatConditionRuleValue
        Dim frRow As New DevExpress.XtraGrid.GridFormatRule
        Dim crRow As New FormatConditionRuleValue

        Try
            frWO_cell.Column = gvStart_wo.Columns("planned_wo_cell_is_colored")
            frWO_cell.ColumnApplyTo = gvStart_wo.Columns("work_order_no")
            crWO_cell.Appearance.ForeColor = colWO_cell
            crWO_cell.Condition = FormatCondition.Equal
            crWO_cell.Value1 = 1
            frWO_cell.Rule = crWO_cell
            frWO_cell.ApplyToRow = False
            gvStart_wo.FormatRules.Add(frWO_cell)

            frRow = New DevExpress.XtraGrid.GridFormatRule
            frRow.ApplyToRow = True
            frRow.Column = gvStart_wo.Columns("planned_row_is_colored")
            crRow.Appearance.ForeColor = colRow_color
            crRow.Condition = FormatCondition.Equal
            crRow.Value1 = 1
            frRow.Rule = crRow
            gvStart_wo.FormatRules.Add(frRow)

            frOp_no_cell = New DevExpress.XtraGrid.GridFormatRule
            frOp_no_cell.ApplyToRow = False
            frOp_no_cell.Column = gvStart_wo.Columns("planned_op_no_is_colored")
            frOp_no_cell.ColumnApplyTo = gvStart_wo.Columns("op_number")
            crOp_no_cell.Appearance.ForeColor = colOp_no_cell_color
            crOp_no_cell.Condition = FormatCondition.Equal
            crOp_no_cell.Value1 = 1
            frOp_no_cell.Rule = crOp_no_cell
            gvStart_wo.FormatRules.Add(frOp_no_cell)


        Catch ex As Exception
            logg("Exception occurred in ucSF302, apply_format_rules, message : " & ex.Message)
        End Try

    End Sub


    Public ReadOnly Property Control As DevExpress.XtraEditors.XtraUserControl Implements IFensavoUserControl.Control
        Get
            Return Me
        End Get
    End Property

    Public Property Header As String Implements IFensavoUserControlHeader.Header
        Get
            Return ""
        End Get
        Set(ByVal value As String)
        End Set
    End Property

    Public Property Title As String Implements IFensavoUserControlHeader.Title
        Get
            ' The title text comes from the translation table at a fixed index.
            Return tlFensavo.Tl(6160)
        End Get
        Set(ByVal value As String)

        End Set
    End Property

    Public ReadOnly Property MainButtons As FensavoButtonCollection Implements IFensavoUserControlButtons.MainButtons
        Get
            ' Button order here sets the order of the right-hand menu. The tags these buttons
            ' raise are handled in ButtonClick, ButtonChecked and ButtonUnchecked.
            Dim buttons As New FensavoButtonCollection
            buttons.Type = FensavoButtonCollection.ButtonType.CustomButtons
            buttons.Add(New FensavoButtonPageUp)
            buttons.Add(New FensavoButtonUp)
            buttons.Add(New FensavoButtonDown)
            buttons.Add(New FensavoButtonPageDown)
            buttons.Add(New FensavoButtonStart)
            buttons.Add(New FensavoButtonCloseWhenDone)
            buttons.Add(New FensavoButtonListDocument)
            Return buttons
        End Get
    End Property

    Public ReadOnly Property BottomButtons As FensavoButtonCollection Implements IFensavoUserControlButtons.BottomButtons
        Get
            Return New FensavoButtonCollection()
        End Get
    End Property

    Public ReadOnly Property FensavoFormSize As FensavoFormSize Implements IFensavoUserControlFormSize.FensavoFormSize
        Get
            Return New FensavoFormSize(800, 600)
        End Get
    End Property

    Public ReadOnly Property ButtonMenuLocation As IFensavoUserControlLayout.ButtonLocation Implements IFensavoUserControlLayout.ButtonMenuLocation
        Get
            Return IFensavoUserControlLayout.ButtonLocation.Right
        End Get
    End Property

    Public Event MainButtonChanged As IFensavoUserControlButtons.MainButtonChangedEventHandler Implements IFensavoUserControlButtons.MainButtonChanged
    Public Event BottomButtonsChanged As IFensavoUserControlButtons.BottomButtonsChangedEventHandler Implements IFensavoUserControlButtons.BottomButtonsChanged
    Public Event CloseForm As IFensavoUserControlFormEvents.CloseFormEventHandler Implements IFensavoUserControlFormEvents.CloseForm
    Public Event HeaderChanged As IFensavoUserControlHeader.HeaderChangedEventHandler Implements IFensavoUserControlHeader.HeaderChanged
    Public Event TitleChanged As IFensavoUserControlHeader.TitleChangedEventHandler Implements IFensavoUserControlHeader.TitleChanged

    ''' <summary>
    ''' Routes menu button tags. Start only enables the timer, and the actual work happens on its
    ''' ticks.
    ''' </summary>
    Public Sub ButtonClick(tag As String) Implements IFensavoUserControlButtons.ButtonClick
        Try


            Select Case tag

                Case FensavoButton.Down
                    ' Moves focus by one row handle.
                    gvStart_wo.FocusedRowHandle += 1

                Case FensavoButton.Start
                    tmrUpdate.Enabled = True

                Case FensavoButton.Up
                    gvStart_wo.FocusedRowHandle -= 1
                Case FensavoButton.PageUp
                    ' The grid needs focus first so that the simulated PgUp key goes to it.
                    gcStart_wo_by_list.Focus()
                    SendKeys.Send("{PGUP}")
                Case FensavoButton.PageDown
                    gcStart_wo_by_list.Focus()
                    SendKeys.Send("{PGDN}")
                Case FensavoButton.ListDocuments
                    show_documents()
            End Select


        Catch ex As Exception
            logg("Errors occurred in ucSF302, ButtonClick, message : " & ex.Message)
        End Try


    End Sub

    Private Sub show_documents()
        ' Uses the first checked row. When nothing is checked, this is Nothing and the viewer
        ' receives Nothing.
        Dim dtRow As DataRow = get_selected_datarow()
        Dim frmList As Form
        Dim uc_documentviewer As uceTouch_Documentviewer
        Try
            frmList = FormFactory.Create(New FensavoFactoryDocumentViewer(dtRow, strMachine_id))
            frmList.StartPosition = FormStartPosition.CenterParent
            uc_documentviewer = CType(CType(frmList, frmFactory_form).FensavoUserControl, uceTouch_Documentviewer)
            frmList.Show(Me)

        Catch ex As Exception
            logg("Exception occurred in ucSF302, show_documents, message : " & ex.Message)
        End Try
    End Sub

    Private Function get_selected_datarow() As DataRow
        Try
            ' Indexing element 0 throws when no row is checked. The Catch turns that into Nothing.
            Return gvStart_wo.GetDataRow(gvStart_wo.GetSelectedRows(0))
        Catch ex As Exception
            Return Nothing
        End Try
    End Function


    ''' <summary>
    ''' Runs once per timer tick. It either sends the next pending order to the worker or, when none
    ''' are left, ends the batch and reports. For example, with rows A, B and C checked: tick 1
    ''' sends A, completion unchecks A, tick 2 sends B, and so on. The tick after C finds an empty
    ''' list and shows the summary.
    ''' </summary>
    Private Sub start_selected_work_orders()
        If bolStartup_in_progress = False Then
            Try
                arlWO_to_start.Clear()
                ' Collecting again on every call picks up the rows unchecked by the previous
                ' completion, which is what moves the loop forward.
                set_orders_selected()

                If bgwStart_orders.IsBusy = False Then
                    If arlWO_to_start.Count > 0 Then
                        If bolFocus_started_row = True Then
                            ' This focuses the row before the call. The completion handler focuses
                            ' it again after the status is written.
                            focus_started_row(arlWO_to_start(0))
                        End If
                        lblStatus.Text = tlFensavo.Tl(6171) & " [" & arlWO_to_start(0)("work_order_no").ToString & "]"

                        bgwStart_orders.RunWorkerAsync(arlWO_to_start(0))
                    Else
                        ' The queue is empty, so the timer stops first, before any message box can
                        ' block, so no further ticks run during the summary.
                        tmrUpdate.Enabled = False
                        intSelected_orders_count = 0
                        intStarted_orders_count = 0
                        For Each rs As bgwRes In arlWo_start_res
                            intSelected_orders_count += 1
                            If rs.bolRes Then intStarted_orders_count += 1
                        Next
                        arlWo_start_res.Clear()

                        ' Shows the failure summary if any order failed or nothing started. For
                        ' example, 3 results with 2 OK fill [Y]=2 and [Z]=3. arlWo_start_res is
                        ' cleared once counted, so the counts cover only the run just finished.
                        If intSelected_orders_count <> intStarted_orders_count OrElse intSelected_orders_count <= 0 OrElse intStarted_orders_count <= 0 Then
                            MsgBox(tlFensavo.Tl(6570).Replace("[X]", vbNewLine).Replace("[Y]", intStarted_orders_count.ToString).Replace("[Z]", intSelected_orders_count.ToString), MsgBoxStyle.Critical, StrApp)
                            Exit Sub
                        Else
                            intStarted_orders_count = 0
                            intSelected_orders_count = 0
                            lblStatus.Text = tlFensavo.Tl(6175)
                            ' The control only closes when the CloseWhenDone button is checked and
                            ' every result of this run succeeded.
                            If bolClose_when_done Then close_me()
                        End If

                    End If
                End If
            Catch ex As Exception
                logg("Exception occurred in ucSF302, start_selected_work_orders, message : " & ex.Message)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Queues every checked row except those whose start_status already holds the success marker.
    ''' Failed rows stay eligible, but they are unchecked after their attempt, so they are not
    ''' retried in the same batch.
    ''' </summary>
    Private Sub set_orders_selected()
        Dim intSelected_rows() As Integer

        intSelected_rows = gvStart_wo.GetSelectedRows()

        For Each intRow As Integer In intSelected_rows

            ' The marker compared here is the exact bracketed text written on success in
            ' bgwStart_orders_RunWorkerCompleted.
            If gvStart_wo.GetDataRow(intRow)("start_status").ToString <> "[" & tlFensavo.Tl(760) & "]" Then
                start_orders = True
                arlWO_to_start.Add(gvStart_wo.GetDataRow(intRow))
            End If

        Next

    End Sub

    Private Function get_selected_order_count() As Integer
        Return arlWo_start_res.Count
    End Function

    Public Sub ButtonChecked(tag As String) Implements IFensavoUserControlButtons.ButtonChecked
        If tag = FensavoButton.CloseWhenDone Then
            bolClose_when_done = True
        End If
    End Sub

    Public Sub ButtonUnchecked(tag As String) Implements IFensavoUserControlButtons.ButtonUnchecked
        Try
            If tag = FensavoButton.CloseWhenDone Then
                bolClose_when_done = False
            End If
        Catch ex As Exception

        End Try
    End Sub

    Public Sub FormClosing(sender As Object, e As FormClosingEventArgs) Implements IFensavoUserControlFormEvents.FormClosing

    End Sub
    Public Sub FormShown(sender As Object, e As EventArgs) Implements IFensavoUserControlFormEvents.FormShown
        ' Makes sure no start runs merely because the form was shown. Starting needs the Start
        ' button.
        tmrUpdate.Enabled = False
    End Sub

    Public Sub FormLoad(sender As Object, e As EventArgs) Implements IFensavoUserControlFormEvents.FormLoad

    End Sub

    Public Sub Translate() Implements IFensavoUserControlTranslate.Translate

    End Sub

    ' ********************** 
    ' *** Start Function ***
    ' **********************

    Public Function start_work_order_by_card_no(ByVal card_no As String) As String

        Dim strCallStatus As String
        Dim strMi As String
        Dim bolStartup As Boolean = False
        ' The timestamp is the local time shifted back by intTime_diff seconds.
        Dim dtNow As String = DateAdd(DateInterval.Second, -intTime_diff, Now).ToString
        Try

            Dim inRows() As DataRow
            Dim inRow As DataRow
            Dim strIn As String
            ' Single quotes in the card number are doubled so the DataTable filter expression
            ' stays valid. The first match is used if several rows share the card number.
            inRows = dsPlanned_orders.Tables(0).Select("card_no='" & Replace(card_no, "'", "''") & "'")

            If (IsNothing(inRows(0))) Then
                Return bolStartup
            End If

            strIn = StrCompany_id & ";"
            strIn &= StrCompany_key & ";"
            strIn &= strMachine_id & ";"
            strIn &= dtNow & ";"
            inRow = inRows(0)
            strIn &= inRow("card_no") & ";"
            strIn &= inRow("work_order_no") & ";"
            strIn &= modShared.strip_control_characters(inRow("part_no").ToString) & ";"
            strIn &= modShared.strip_control_characters(inRow("part_description").ToString) & ";"
            ' Quantity and cycle time are converted with CDbl, so a DBNull in these fields throws
            ' and ends in the outer Catch.
            strIn &= modShared.DoubleToString(CDbl(inRow("planned_op_qty"))) & ";"
            strIn &= modShared.DoubleToString(CDbl(inRow("plan_cycle_time"))) & ";"
            ' The cavity count is sent only when cavity control is on. Otherwise the field is
            ' fixed at 1.
            If bolCavity_control Then
                strIn &= intCavity.ToString & ";"
            Else
                strIn &= "1;"
            End If
            ' Defaults for missing values: a null setup time is sent as 0, a null capacity factor
            ' as 1, a null op number as 10 and a null revision as empty.
            strIn &= modShared.DoubleToString(CDbl(IIf(IsDBNull(inRow("planned_setup_time")), 0, inRow("planned_setup_time")))) & ";"
            strMi = modShared.DoubleToString(CDbl(IIf(IsDBNull(inRow("capacity_factor")), 1, inRow("capacity_factor"))))
            ' Commas in the formatted capacity factor become periods. For example, "1,5" is sent
            ' as "1.5".
            strIn &= Replace(strMi, ",", ".") & ";"
            strIn &= IIf(IsDBNull(inRow("op_number")), 10, inRow("op_number")) & ";"
            strIn &= "0" & ";"
            strIn &= IIf(IsDBNull(inRow("revision")), "", inRow("revision")) & ";"
            strIn &= "0;"
            strIn &= "0;"
            strIn &= "0;"
            strIn &= IIf(IsDBNull(inRow("tool_id")), "", inRow("tool_id")) & ";"
            ' These positions are sent empty, and the fixed "0;" values around them fill numeric
            ' fields. Their order has to match the record layout the service expects.
            strIn &= ";" 'Serial no
            strIn &= ";" 'lot_no
            strIn &= ";" 'resource_id
            strIn &= ";" 'resource_id_child
            strIn &= ";" 'option_variant
            strIn &= "0;" 'capacity_usage
            strIn &= "0;" 'plan_id
            If bolInclude_bundle_no Then
                ' With bundle numbers on, a run of empty fields comes before bundle_id, so it
                ' lands in its expected position. A null bundle_id is sent as 0.
                strIn &= ";;;;;;;;;;;;;;"
                strIn &= IIf(IsDBNull(inRow("bundle_id")), 0, inRow("bundle_id")) & ";"
            End If

            ' The company key is cut out of the logged copy. For company id "AB" the removal
            ' starts at index 3 and covers the key's length, so the log reads "AB;;" followed by
            ' the machine id.
            logg(strIn.Remove((StrCompany_id & ";").Length, (StrCompany_key & "").Length))
            If BolProxy Then
                objws = modShared.webservicelocal_proxy()
            End If

            ' The timeout is raised to 120 s for this call only. The Finally restores the previous
            ' value even when the call throws.
            iObj_ws_timeout = objws.Timeout
            objws.Timeout = 120000

            Try
                strCallStatus = objws.fensavo_start_work_order_21_4_0(StrCompany_id, StrCompany_key, strIn, strMachine_id, "fensavo_eTouch", False, "", False, False, False)
            Finally
                objws.Timeout = iObj_ws_timeout
            End Try

            If strCallStatus.Contains("OK") Then
                Return "OK"
            Else

                ' For a failure like "ERR;123", the numeric second field is used as a translation
                ' index. Any [X] placeholder in that text becomes a space.
                If strCallStatus.Contains(";") AndAlso IsNumeric(divide(strCallStatus, ";")(1)) Then
                    Return tlFensavo.Tl(divide(strCallStatus, ";")(1)).Replace("[X]", " ")
                Else
                    Return tlFensavo.Tl(6304)
                End If


            End If
        Catch ex As Exception
            logg("Errors occurred in start_work_order_by_card_no(), " & ex.Message)
        End Try
        Return bolStartup
    End Function

    ''' <summary>
    ''' Runs on a worker thread. It passes back a bgwRes holding the card number, the service's text
    ''' and a success flag, or the string "FAIL" when anything throws.
    ''' </summary>
    Private Sub bgwStart_orders_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bgwStart_orders.DoWork

        Try
            Dim objbgwPars As New bgwRes

            bolStartup_in_progress = True
            Dim dtrSelected As DataRow = TryCast(e.Argument, DataRow)

            objbgwPars.strRes = start_work_order_by_card_no(dtrSelected("card_no"))
            ' bolRes is True exactly when the returned text contains "OK".
            objbgwPars.bolRes = IIf(UCase(objbgwPars.strRes.Contains("OK")) = True, True, False)
            objbgwPars.strCard_no = dtrSelected("card_no")
            e.Result = objbgwPars

        Catch ex As Exception
            logg("Errors occurred in ucSF302, bgwStart_orders_DoWork, message : " & ex.Message)
            e.Result = "FAIL"
        End Try

    End Sub
    ''' <summary>
    ''' Runs on the UI thread after each single start. It records the result, writes start_status,
    ''' and unchecks the row so the next tick goes on to the next order.
    ''' </summary>
    Private Sub bgwStart_orders_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwStart_orders.RunWorkerCompleted
        Dim objRes As New bgwRes
        Try

            objRes = TryCast(e.Result, bgwRes)
            ' A non-bgwRes result (the "FAIL" string) is logged as a generic failure against
            ' arlWO_to_start(0). That is the same row that was handed to the worker.
            If IsNothing(objRes) Then
                objRes = New bgwRes With {.bolRes = False, .strRes = tlFensavo.Tl(6304)}
                arlWo_start_res.Add(objRes)
                Dim dtrFailed As DataRow = CType(arlWO_to_start(0), DataRow)
                dtrFailed("start_status") = "[" & objRes.strRes & "]"
                deselect_row(dtrFailed)
                Exit Try
            End If
            arlWo_start_res.Add(objRes)

            For Each dtrRow As DataRow In dsPlanned_orders.Tables(0).Rows
                ' Every row with this card number that is not already marked as started gets the
                ' new status. On success that is the started marker, and on failure the error text
                ' in brackets.
                If Not IsNothing(dtrRow("card_no")) AndAlso dtrRow("card_no") = objRes.strCard_no AndAlso IIf(IsDBNull(dtrRow("start_status")), "", dtrRow("start_status")) <> "[" & tlFensavo.Tl(760) & "]" Then
                    dtrRow("start_status") = IIf(objRes.bolRes, "[" & tlFensavo.Tl(760) & "]", "[" & objRes.strRes & "]")

                    focus_started_row(dtrRow)
                    deselect_row(dtrRow)
                End If

            Next

        Catch ex As Exception
            logg("Errors occurred in ucSF302, bgwStart_orders_RunWorkerCompleted, message : " & ex.Message)
        Finally
            ' Cleared in Finally, so the next timer tick can dispatch even after an exception
            ' here.
            bolStartup_in_progress = False
        End Try
    End Sub

    ''' <summary>
    ''' Unchecks every checked row whose card number matches. Any error is swallowed, so a failed
    ''' uncheck leaves the row checked and it is queued again on the next tick.
    ''' </summary>
    Private Sub deselect_row(ByVal dtRow As DataRow)

        Try
            For Each i As Integer In gvStart_wo.GetSelectedRows()

                If dtRow("card_no") = gvStart_wo.GetRow(i)("card_no") Then

                    gvStart_wo.UnselectRow(i)
                End If
            Next


        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Scans all visible rows and focuses each match in turn, so the last row with that card number
    ''' keeps the focus.
    ''' </summary>
    Private Sub focus_started_row(ByVal dtRow As DataRow)

        Try
            For rows As Integer = 0 To gvStart_wo.RowCount - 1

                If dtRow("card_no") = gvStart_wo.GetRow(rows)("card_no") Then

                    gvStart_wo.FocusedRowHandle = rows
                End If
            Next


        Catch ex As Exception

        End Try
    End Sub

    Private Sub tmrUpdate_Tick(sender As Object, e As EventArgs) Handles tmrUpdate.Tick
        Try

            ' Both checks are needed. The flag is set only once DoWork begins, so IsBusy covers
            ' the gap between RunWorkerAsync and that moment.
            If Not bolStartup_in_progress And Not bgwStart_orders.IsBusy Then
                start_selected_work_orders()

            End If
        Catch ex As Exception
            logg("Exception occurred in ucSF302, tmrUpdate_Tick, message : " & ex.Message)
        End Try
    End Sub

    Private Sub gvStart_wo_MouseDown(sender As Object, e As MouseEventArgs) Handles gvStart_wo.MouseDown

    End Sub

    Private Sub close_me()
        Try
            ' The hosting form decides how to react to CloseForm.
            RaiseEvent CloseForm()
        Catch ex As Exception
            logg("Errors occurred in ucSF302, close_me, message : " & ex.Message)
        End Try
    End Sub

    Public Sub SetSmallFont(font As Font) Implements IFensavoUserControlFont.SetSmallFont

    End Sub

    Public Sub SetMediumFont(font As Font) Implements IFensavoUserControlFont.SetMediumFont

    End Sub

    Public Sub SetLargeFont(font As Font) Implements IFensavoUserControlFont.SetLargeFont

    End Sub

    Private Sub gvStart_wo_RowUpdated(sender As Object, e As DevExpress.XtraGrid.Views.Base.RowObjectEventArgs) Handles gvStart_wo.RowUpdated

    End Sub

    Private Sub gvStart_wo_LostFocus(sender As Object, e As EventArgs) Handles gvStart_wo.LostFocus

    End Sub

    Private Sub select_initial_values()
        ' Checking every row here means Start will work through the whole list.
        If bolSelect_all_orders = True Then
            gvStart_wo.SelectAll()
        End If
    End Sub

    Private Sub bgwStart_orders_ProgressChanged(sender As Object, e As ProgressChangedEventArgs) Handles bgwStart_orders.ProgressChanged

    End Sub

    ''' <summary>
    ''' Carries one start attempt's outcome from the worker to the UI thread and on into
    ''' arlWo_start_res for the batch summary.
    ''' </summary>
    Private Class bgwRes
        Public Property strCard_no As String
        Public Property bolRes As Boolean
        Public Property strRes As String
    End Class
End Class
