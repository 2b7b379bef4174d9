' A user control that lets a user pick a machine, a stop reason and a from/to date-time window,
' fetches the matching machine stops from a web service and shows them in a grid with two computed
' columns. The constructor loads translations, binds a layout handler to the grid and calls
' load_stop_reason, which fills the editors and both combo boxes and then calls
' load_gc_stop_reason to query and rebind the grid. Changing the machine rebuilds the reason list,
' and the date handlers keep the window in the past and in order. Clicking a row toggles its
' selection, the selected-row count is raised through eventGrid_mouse_click, and a host reads the
' chosen rows with get_gc_selected_table.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Imports DevExpress.XtraGrid.Columns

Public Class ucStop_reason
    ''' <summary>
    ''' Machine passed to the constructor. load_stop_reason applies it once, and only when no
    ''' explicit machine is given and the list contains it, then clears it so later reloads don't
    ''' force it again.
    ''' </summary>
    Private ttvPre_selected As TextToValue
    Dim ttTranslate As Translate_Tables
    ''' <summary>
    ''' Bound to gcStop_reason with the owner and function name set in the constructor;
    ''' restore_xml_settings calls its load_settings before every layout restore.
    ''' </summary>
    Private WithEvents lhLayout_handler As Layout_Handler
    ''' <summary>
    ''' Editor shared by the unbound note column so that an image value is drawn as a picture; its
    ''' NullText is reset to a blank on every unbound value request.
    ''' </summary>
    Dim imageRepository As RepositoryItemPictureEdit = New RepositoryItemPictureEdit
    Dim strDir As String = System.IO.Directory.GetCurrentDirectory

    ''' <summary>
    ''' Loaded once per instance from the images folder under the process working directory; the
    ''' file must exist when the control is created, since Image.FromFile throws otherwise.
    ''' </summary>
    Dim imgNote As Image = Image.FromFile(strDir & "\images\document.png")


    Public Event btnUpdate_pressed(dtTable As DataTable, machine As String, strNote As String, strStopreason As String)
    ''' <summary>
    ''' Raised with the grid's selected-row count after every mouse down on the grid and after Show
    ''' reloads it.
    ''' </summary>
    Public Event eventGrid_mouse_click(intSelected_rows As Integer)

    Public Sub New(strSelected_machine As String, strUsername As String)
        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        ttTranslate = New Translate_Tables
        ttTranslate.load_translation()
        translate_form()
        lhLayout_handler = New Layout_Handler(gcStop_reason)
        lhLayout_handler.Owner = strUsername
        lhLayout_handler.function_name = "client_stop_reason_table"
        lhLayout_handler.custom_overview_menu_name() = "table"
        ttvPre_selected = New TextToValue(strSelected_machine, strSelected_machine)
        ' The first load covers the 24 hours up to now, so a control created at 10:00 queries from
        ' 10:00 the day before to 10:00 now; the empty machine argument lets the constructor's
        ' machine be selected.
        load_stop_reason(DateAdd(DateInterval.Hour, -24, Now()), Now, "", "")
    End Sub

    ''' <summary>
    ''' Combo item pairing a code (value) with display text; ToString returns the text, so the combo
    ''' shows the text while the code reaches the query.
    ''' </summary>
    Public Class TextToValue
        Public value As String

        Public text As String


        Public Sub New(ByVal value As String, ByVal text As String)
            Me.value = value
            Me.text = text
        End Sub

        Public Overrides Function ToString() As String
            Return text
        End Function

        ''' <summary>
        ''' This matches any object whose ToString equals this value, so a plain code string matches
        ''' the list item holding that code. Another TextToValue matches when its code equals this
        ''' code.
        ''' </summary>
        Public Overrides Function Equals(obj As Object) As Boolean
            If TypeOf obj Is TextToValue Then
                Return CType(obj, TextToValue).value.Equals(Me.value)
            End If
            Return obj.ToString.Equals(Me.value)
        End Function
    End Class

    ''' <summary>
    ''' Translate static form data
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub translate_form()
        lblStop_reason_machine.Text = tlFensavo.Tl(1) 'Maskin
        lblStop_reason_reason.Text = tlFensavo.Tl(4764) 'Stopporsak
        lblStop_reason_from.Text = tlFensavo.Tl(1015) 'Från
        lblStop_reason_tom.Text = tlFensavo.Tl(1072)
        btnStop_reason_show.Text = tlFensavo.Tl(516) 'Visa
        groupStop_reason.Text = tlFensavo.Tl(2322) 'Maskinstopp
    End Sub

    Public Sub load_stop_reason(dateFrom As Date, dateTom As Date, strMachine As String, strReason As String)
        ' The time editors are masked to HH:mm:ss and edit only the time of day; the date comes
        ' from separate date editors, and the two are added by tick count wherever a full
        ' timestamp is needed.
        CType(dtpStopreason_search_from_time.Properties, RepositoryItemTextEdit).Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTime
        dtpStopreason_search_from_time.Properties.EditMask = "HH:mm:ss"
        CType(dtpStopreason_search_from_time.Properties, RepositoryItemTextEdit).Mask.UseMaskAsDisplayFormat = True
        CType(dtpStopreason_search_to_time.Properties, RepositoryItemTextEdit).Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTime
        dtpStopreason_search_to_time.Properties.EditMask = "HH:mm:ss"
        CType(dtpStopreason_search_to_time.Properties, RepositoryItemTextEdit).Mask.UseMaskAsDisplayFormat = True
        ' Each timestamp is split, so for 14:30:00 the date editor gets midnight of that day and
        ' the time editor gets 14:30:00.
        Me.dtpStopreason_search_from_date.DateTime() = dateFrom.Date
        Me.dtpStopreason_search_to_date.DateTime() = dateTom.Date
        dtpStopreason_search_from_time.EditValue = dateFrom.TimeOfDay
        dtpStopreason_search_to_time.EditValue = dateTom.TimeOfDay

        ' The machine list is rebuilt before any selection. The order of precedence is the
        ' constructor's machine, found by code through TextToValue.Equals, then an explicit
        ' strMachine, then the first item.
        load_cbx_machines()
        If (Me.ttvPre_selected IsNot Nothing AndAlso strMachine = "" AndAlso cbxStop_reason_machine.Properties.Items.Contains(ttvPre_selected)) Then
            cbxStop_reason_machine.SelectedItem = Me.ttvPre_selected
            Me.ttvPre_selected = Nothing
        ElseIf strMachine <> "" Then
            cbxStop_reason_machine.SelectedItem = strMachine
        End If
        If cbxStop_reason_machine.SelectedItem Is Nothing AndAlso cbxStop_reason_machine.Properties.Items.Count > 0 Then
            cbxStop_reason_machine.SelectedIndex = 0
        End If
        ' The reason list depends on the selected machine's code, so it is rebuilt only after the
        ' machine is settled; rebuilding clears its items, which is why strReason is applied
        ' afterwards.
        load_cbx_stop_reason(cbxStop_reason, CType(cbxStop_reason_machine.SelectedItem, TextToValue).value)
        If strReason <> "" Then
            cbxStop_reason.SelectedItem = strReason
        End If

        ' Runs the query with the values just placed in the editors and combos.
        load_gc_stop_reason()
    End Sub


    Public Sub load_gc_stop_reason()
        Try
            Dim ds_eff As New DataSet
            Dim dataset As DataSet
            Dim machine As String = ""
            Dim stop_reason As String = ""
            ' Date editor ticks (midnight) plus time editor ticks give the full moment, for
            ' example midnight plus 14:30:00 gives 14:30:00 on that day.
            Dim date_from As Date = New DateTime(dtpStopreason_search_from_date.DateTime.Ticks + dtpStopreason_search_from_time.Time.Ticks)
            Dim date_to As Date = New DateTime(dtpStopreason_search_to_date.DateTime.Ticks + dtpStopreason_search_to_time.Time.Ticks)

            machine = CType(cbxStop_reason_machine.SelectedItem, TextToValue).value

            stop_reason = CType(cbxStop_reason.SelectedItem, TextToValue).value

            ' "-1" is the first fixed entry added by load_cbx_stop_reason; it goes out as an empty
            ' stop_reason, while the "-" entry is sent as it stands.
            If stop_reason = "-1" Then
                stop_reason = ""
            End If


            If BolProxy Then
                objws = webservicelocal_proxy()
            End If

            Dim fensavoDataSend As New FensavoJsonSendData(FensavoJsonFunctions.Functions.get_all_stops_with_stop_reason)

            fensavoDataSend.AddValue("machine_id", machine)
            ' Both ends are sent as 24-hour text without a time zone.
            fensavoDataSend.AddValue("start_date", date_from.ToString("yyyy-MM-dd HH:mm:ss"))
            fensavoDataSend.AddValue("stop_date", date_to.ToString("yyyy-MM-dd HH:mm:ss"))
            fensavoDataSend.AddValue("stop_reason", stop_reason)

            Dim fensavoReturnData As FensavoReturnData = fensavoDataSend.Execute

            ' The grid is rebound only when call_code is 0 and a dataset came back; otherwise it
            ' keeps its previous rows, and exceptions are only logged.
            If fensavoReturnData.call_code = 0 Then
                dataset = fensavoReturnData.GetReturnValue
                If Not dataset Is Nothing Then
                    convertFromLocalToDBTime(dataset)
                    ' The first table becomes the data source, and selection is cleared so the
                    ' count reported afterwards starts at zero.
                    Me.gcStop_reason.DataSource = dataset.Tables(0)
                    Me.gvStop_reason.ClearSelection()

                    ' The layout is restored after binding so the columns exist, and init_columns
                    ' runs after it so translated captions and number formats replace whatever the
                    ' restored layout held.
                    restore_xml_settings(Me.gcStop_reason, Me.lhLayout_handler)

                    init_columns()
                End If
            End If
        Catch ex As Exception
            logg("Error occured in ucStop_reason - load_gc_stop_reason, message : " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Load gddl with stop reason belonging to a machine or the logged in user
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub load_cbx_stop_reason(cbxCombo_box As ComboBoxEdit, strMachine As String)
        Try
            ' The previous selection is read before Clear and decides only whether a default entry
            ' is chosen at the end.
            Dim ttOld_item As TextToValue = Me.cbxStop_reason.SelectedItem
            cbxCombo_box.Properties.Items.Clear()
            'Load data table from webservice
            Dim dsMachine As DataSet = objws.fensavo_get_machine_and_user_bound_stop_reason_list_23_1_0(StrCompany_id, StrCompany_key, strMachine, _
                                                                                                          "CLIENT", usFensavo.Username)
            'Add -1 option to delete stop reason
            cbxCombo_box.Properties.Items.Add(New TextToValue("-1", "<" & tlFensavo.Tl(3478) & ">")) 'Ange tom
            ' Two fixed entries always head the list, "-1" and "-", followed by one "code:
            ' description" entry per returned row.
            cbxCombo_box.Properties.Items.Add(New TextToValue("-", "<" & tlFensavo.Tl(3479) & ">")) 'Ej angivet
            If ds_is_valid(dsMachine) Then
                For Each row As DataRow In dsMachine.Tables(0).Rows
                    Dim strStop_reason_code As String = IIf(IsDBNull(row("stop_code")), Nothing, row("stop_code"))
                    Dim strStop_reason_description As String = IIf(IsDBNull(row("stop_description")), Nothing, row("stop_description"))
                    ' A DBNull code becomes Nothing and is skipped; in VB an empty string also
                    ' equals Nothing, so rows with an empty code are skipped too.
                    If strStop_reason_code <> Nothing Then
                        cbxCombo_box.Properties.Items.Add(New TextToValue(strStop_reason_code, strStop_reason_code & ": " & strStop_reason_description))
                    End If
                Next
            End If
            ' With no earlier selection the list defaults to the "-1" entry, matched by code.
            If (ttOld_item Is Nothing) Then
                cbxCombo_box.SelectedItem = "-1"
            End If

        Catch ex As Exception
            logg("Exception in ucStop_reason - load_cbx_stop_reason, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' load a combobox with the machines
    ''' </summary>
    Private Sub load_cbx_machines()
        Try
            ' Same pattern as the reason list: capture the old selection, clear the items, refill
            ' them from the web service, and pick a default only on the first fill.
            Dim ttOld_item As TextToValue = cbxStop_reason_machine.SelectedItem
            cbxStop_reason_machine.Properties.Items.Clear()
            'Load data table from webservice
            Dim dsMachine As DataSet = objws.fensavo_get_available_machines_15_2_18(StrCompany_id, StrCompany_key)
            If ds_is_valid(dsMachine) Then

                For Each row As DataRow In dsMachine.Tables(0).Rows
                    Dim strObject_no As String = IIf(IsDBNull(row("object_no")), Nothing, row("object_no"))
                    Dim strObject_desc As String = IIf(IsDBNull(row("object_description")), Nothing, row("object_description"))

                    ' Rows whose object_no is DBNull or empty are left out, as with stop codes.
                    If strObject_no <> Nothing Then
                        cbxStop_reason_machine.Properties.Items.Add(New TextToValue(strObject_no, strObject_no & ": " & strObject_desc))
                    End If
                Next
            End If
            ' The first fill selects index 0, so a machine is always selected when the list is not
            ' empty.
            If ttOld_item Is Nothing Then
                'After loading the combobox default select the first item in the list
                cbxStop_reason_machine.SelectedIndex = 0
            End If


        Catch ex As Exception
            logg("Exception in ucStop_reason - load_cbx_machines, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Reruns the query with the current editor values, then reports the selection count.
    ''' </summary>
    Private Sub btnStop_reason_show_Click(sender As Object, e As EventArgs) Handles btnStop_reason_show.Click
        Dim intSelected_rows As Integer
        load_gc_stop_reason()
        intSelected_rows = gvStop_reason.SelectedRowsCount
        RaiseEvent eventGrid_mouse_click(intSelected_rows)
    End Sub

    ''' <summary>
    ''' Builds a detached table with one column per grid column except unbound_start_time, using
    ''' each column's type, and imports the selected rows; unbound_note has no field in the source
    ''' rows, so it stays empty.
    ''' </summary>
    Public Function get_gc_selected_table() As DataTable
        Dim intRows() As Integer = Me.gvStop_reason.GetSelectedRows()
        Dim dtTable As New DataTable

        For Each dcColumn As GridColumn In gvStop_reason.Columns
            If dcColumn.FieldName <> "unbound_start_time" Then
                dtTable.Columns.Add(dcColumn.FieldName, dcColumn.ColumnType)
            End If
        Next

        For Each rowId As Integer In intRows
            ' Row handles are mapped back to their underlying DataRow, so the grid's sort order
            ' does not change which rows are copied.
            dtTable.ImportRow(Me.gvStop_reason.GetDataRow(rowId))
        Next

        Return dtTable
    End Function

    Private Sub init_columns()
        Try
            For Each coloumn As GridColumn In gvStop_reason.Columns
                ' Captions come from the translation table, keyed by field name.
                coloumn.Caption = ttTranslate.translate(coloumn.FieldName)
                ' Every field whose name contains tot_stop_time, except the hh_mm variant, is
                ' shown with two decimals, so 12.5 in tot_stop_time_min displays as 12.50.
                If coloumn.FieldName.Contains("tot_stop_time") And coloumn.FieldName <> "tot_stop_time_hh_mm" Then
                    coloumn.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
                    coloumn.DisplayFormat.FormatString = "n2"
                End If
            Next
        Catch ex As Exception
            logg("Exception in ucStop_reason - init_columns, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' A click inside a row toggles only that row and keeps the others selected, which gives
    ''' multi-select without modifier keys; marking the event handled stops the grid's own click
    ''' handling from resetting the selection.
    ''' </summary>
    Private Sub gvStop_reason_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs) Handles gvStop_reason.MouseDown

        Dim hInfo As GridHitInfo
        Dim view As GridView = TryCast(sender, GridView)
        hInfo = view.CalcHitInfo(New Point(e.X, e.Y))
        If hInfo.InRow Then
            If view.IsRowSelected(hInfo.RowHandle) = True Then
                view.UnselectRow(hInfo.RowHandle)
            Else
                view.SelectRow(hInfo.RowHandle)
            End If
            view.FocusedRowHandle = hInfo.RowHandle

            DevExpress.Utils.DXMouseEventArgs.GetMouseArgs(e).Handled = True
        End If
        ' Raised on every mouse down, including clicks outside rows.
        RaiseEvent eventGrid_mouse_click(gvStop_reason.SelectedRowsCount)
    End Sub

    Private Sub cbxStop_reason_machine_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbxStop_reason_machine.SelectedIndexChanged
        ' The reason list follows the machine; the old reason selection only decides whether "-1"
        ' is chosen again.
        load_cbx_stop_reason(cbxStop_reason, CType(cbxStop_reason_machine.SelectedItem, TextToValue).value)
    End Sub

    ''' <summary>
    ''' Runs on any change to the four editors. Each end is pulled back to now if it lies in the
    ''' future, and To is raised to From when From is later, so From 15:00 and To 14:00 on the same
    ''' day become 15:00 to 15:00.
    ''' </summary>
    Private Sub from_date_changed() Handles dtpStopreason_search_from_date.DateTimeChanged, dtpStopreason_search_from_time.TextChanged, dtpStopreason_search_to_date.DateTimeChanged, dtpStopreason_search_to_time.TextChanged
        ' Check that date from is not set in the future
        If dtpStopreason_search_from_date.DateTime.Ticks + dtpStopreason_search_from_time.Time.Ticks > Now.Ticks Then
            dtpStopreason_search_from_date.DateTime = Now.Date
            dtpStopreason_search_from_time.EditValue = Now.TimeOfDay
        End If
        ' Check that date to is not set in the future
        If dtpStopreason_search_to_date.DateTime.Ticks + dtpStopreason_search_to_time.Time.Ticks > Now.Ticks Then
            dtpStopreason_search_to_date.DateTime = Now.Date
            dtpStopreason_search_to_time.EditValue = Now.TimeOfDay
        End If
        ' Check that date from is not after date to
        If New DateTime(dtpStopreason_search_from_date.DateTime.Ticks + dtpStopreason_search_from_time.Time.Ticks) > New DateTime(dtpStopreason_search_to_date.DateTime.Ticks + dtpStopreason_search_to_time.Time.Ticks) Then
            dtpStopreason_search_to_time.Time = dtpStopreason_search_from_time.Time
            dtpStopreason_search_to_date.DateTime = dtpStopreason_search_from_date.DateTime
        End If
    End Sub

    ''' <summary>
    ''' Loads the handler's settings, then either restores the saved layout file or builds a default
    ''' one; in both cases the unbound columns are created first so the layout can place them.
    ''' </summary>
    Private Sub restore_xml_settings(ByRef gcTable As DevExpress.XtraGrid.GridControl, ByRef lhLayout_handler As Layout_Handler)
        Try
            If gcTable Is Nothing = False AndAlso lhLayout_handler Is Nothing = False Then
                lhLayout_handler.load_settings()
            End If

            If My.Computer.FileSystem.FileExists(usFensavo.Overview_xml_filename) Then
                Dim gv As GridView
                gv = CType(gcTable.ViewCollection.Item(0), GridView)

                create_unbound_columns(gv)

                ' The unbound columns must already exist here for their saved position and width
                ' to be applied.
                gcTable.MainView.RestoreLayoutFromXml(usFensavo.Overview_xml_filename)
            Else

                Dim gv As GridView
                gv = CType(gcTable.ViewCollection.Item(0), GridView)

                create_unbound_columns(gv)

                ' Default visible coloumns
                For Each colData As GridColumn In gv.Columns
                    ' The default layout hides every column and then shows six in a fixed order;
                    ' each named field must be present in the returned table, since a missing one
                    ' gives Nothing and the exception is caught and logged.
                    colData.Visible = False
                Next
                gv.Columns("unbound_start_time").Visible = True
                gv.Columns("maxtime").Visible = True
                gv.Columns("maxtime").DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
                gv.Columns("maxtime").DisplayFormat.FormatString = "G"
                gv.Columns("tot_stop_time_min").Visible = True
                gv.Columns("stop_description").Visible = True
                gv.Columns("stop").Visible = True
                gv.Columns("unbound_note").Visible = True

                'setting the order of the default visible coloumns
                gv.Columns("unbound_start_time").VisibleIndex = 0
                gv.Columns("maxtime").VisibleIndex = 1
                gv.Columns("tot_stop_time_min").VisibleIndex = 2
                gv.Columns("stop_description").VisibleIndex = 3
                gv.Columns("stop").VisibleIndex = 4
                gv.Columns("unbound_note").VisibleIndex = 5


                ' Widths are fitted to the content and auto width is then switched off, so the
                ' fitted widths stay and the grid scrolls sideways instead of squeezing the
                ' columns.
                gv.BestFitColumns()
                gv.OptionsView.ColumnAutoWidth = False
            End If

        Catch ex As Exception
            logg("Errors occurred in ucStop_reason - load_xml_settings message : " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Called by the grid for each row and unbound column to compute the cell value.
    ''' </summary>
    Private Sub load_unbound_column_data(ByVal sender As Object, ByVal e As CustomColumnDataEventArgs) Handles gvStop_reason.CustomUnboundColumnData
        Try
            imageRepository.NullText = " "
            If Not IsDBNull(e.Column.FieldName) Then

                Dim dr As DataRowView = CType(e.Row(), DataRowView)
                If e.Column.FieldName = "unbound_start_time" Then
                    ' Start time is mintime minus start_stop_time seconds, so 10:05:00 with 300
                    ' gives 10:00:00.
                    e.Value = CDate(dr.Item("mintime")).AddSeconds(-dr.Item("start_stop_time"))
                ElseIf e.Column.FieldName = "unbound_note" Then
                    ' A row whose note differs from the "@!" marker shows the document image;
                    ' otherwise the cell gets an empty string.
                    e.Value = IIf(dr.Item("note") <> "@!", imgNote, "")
                End If
            End If

        Catch ex As Exception
            logg("Error in ucStop_reason - load_unbound_column_data, message: " & ex.Message)
        End Try
    End Sub

    Private Sub create_unbound_columns(ByRef gvTable As GridView)
        ' Columns are added only when absent, so repeated reloads and layout restores never
        ' duplicate them.
        If gvTable.Columns("unbound_start_time") Is Nothing Then
            Dim col As New GridColumn()
            col.UnboundType = DevExpress.Data.UnboundColumnType.Object
            col.Caption = "unbound_start_time"
            col.FieldName = "unbound_start_time"
            col.Name = "unbound_start_time"
            With col

                .OptionsColumn.AllowEdit = False
                .Visible = True
                .DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
                .DisplayFormat.FormatString = "G"
                .AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
                .OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.True
            End With
            gvTable.Columns.Add(col)
        End If

        If gvTable.Columns("unbound_note") Is Nothing Then
            Dim col2 As New GridColumn()
            col2.UnboundType = DevExpress.Data.UnboundColumnType.Object
            ' The picture editor lets the image value returned by load_unbound_column_data be
            ' drawn in the cell.
            col2.ColumnEdit = imageRepository
            col2.Caption = "unbound_note"
            col2.FieldName = "unbound_note"
            col2.Name = "unbound_note"
            col2.MaxWidth = col2.GetBestWidth
            With col2

                .OptionsColumn.AllowEdit = False
                .Visible = True
                .DisplayFormat.FormatType = DevExpress.Utils.FormatType.None
                .AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
                .OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.True
            End With
            gvTable.Columns.Add(col2)
        End If
    End Sub

    Private Sub gcStop_reason_KeyDown(sender As Object, e As KeyEventArgs) Handles gcStop_reason.KeyDown
    End Sub
End Class
