''' <summary>
''' A user control that gives one or more machine stops a new stop reason and then tells its host to
''' go back. load_update binds the handed-in rows to the grid, applies a saved or default layout,
''' and fills the reason combo box for the first row's machine. Save takes one of two paths. With
''' several rows, or one row and no note, each row is sent on its own to the web service behind a
''' progress wait form. With one row and a note, update_one_stop changes the reason and then the
''' note. Cancel and a successful save both clear the shared table and raise
''' eventReturn_to_stop_reason.
''' </summary>
Public Class ucStop_reason_update
    ''' <summary>
    ''' Set by load_update and read by every handler. Since a DataTable is a reference type, the
    ''' Clear calls on cancel and save empty the caller's table as well.
    ''' </summary>
    Private dtTable As DataTable
    Private ttTranslate As Translate_Tables

    ''' <summary>
    ''' Created in the constructor with the user name as owner. restore_xml_settings uses it to load
    ''' grid settings.
    ''' </summary>
    Private WithEvents lhLayout_handler As Layout_Handler

    Private drCurrentRow As DataRow

    ''' <summary>
    ''' Raised only after the table has been cleared, from cancel or from a save that succeeded.
    ''' </summary>
    Public Event eventReturn_to_stop_reason()

    ''' <summary>
    ''' The translation tables are loaded here because init_columns later uses them to caption the
    ''' grid columns by field name.
    ''' </summary>
    Public Sub New(strUsername As String)

        ' Dit aanroepen is vereist door de designer.
        InitializeComponent()

        ' Voeg initialisaties toe na de InitializeComponent() aanroep.
        ttTranslate = New Translate_Tables()
        ttTranslate.load_translation()

        translate_form()

        lhLayout_handler = New Layout_Handler(gcStop_reason_update)

        lhLayout_handler.Owner = strUsername
        lhLayout_handler.function_name = "client_stop_reason_update_table"
        lhLayout_handler.custom_overview_menu_name = "table"


    End Sub

    ''' <summary>
    ''' Captions come from tlFensavo by numeric index, not from ttTranslate.
    ''' </summary>
    Private Sub translate_form()
        lblStop_reason_update_machine.Text = tlFensavo.Tl(1)
        lblStop_reason_update_new_reason.Text = tlFensavo.Tl(219)
        lblStop_reason_update_new_stop_text.Text = tlFensavo.Tl(468)
        btnStop_reason_update_cancel.text = tlFensavo.Tl(484)
        btnStop_reason_update_save.text = tlFensavo.Tl(43)
        groupStop_update.Text = tlFensavo.Tl(220)
    End Sub

    ''' <summary>
    ''' Called each time the control is shown for a new set of rows. An empty strStopreason selects
    ''' the first reason in the list.
    ''' </summary>
    Public Sub load_update(table As DataTable, ByVal machine As String, ByVal strNote As String, Optional ByVal strStopreason As String = "")
        dtTable = table

        ' The note box is enabled for zero or one row and disabled otherwise. For example, 3 rows
        ' disable it. update_selected_stop_reasons also blanks the note whenever the count is not
        ' 1, so a note only ever travels with a single stop.
        If dtTable.Rows.Count > 1 Then
            lblStop_reason_update_new_stop_text.Enabled = False
            tbxStop_reason_update_new_text.Enabled = False
        Else
            lblStop_reason_update_new_stop_text.Enabled = True
            tbxStop_reason_update_new_text.Enabled = True
        End If

        tbxStop_reason_update_new_text.Properties.MaxLength = 2000
        tbxStop_reason_update_new_text.Text = strNote

        ' Binding comes first because restore_xml_settings looks up columns such as maxtime and
        ' stop by name, and init_columns relabels whatever columns the view then holds.
        gcStop_reason_update.DataSource = dtTable
        restore_xml_settings(gcStop_reason_update, lhLayout_handler)
        init_columns()

        ' An empty table leaves the machine label and the reason list as they were.
        If dtTable.Rows.Count <> 0 Then
            ' Only the first row's machine id decides which reasons are offered.
            Dim strMachineId As String = dtTable.Rows(0)("machine_id")
            lblStop_reason_update_machine_data.Text = strMachineId
            load_cbx_stop_reason(cbxNew_reason, strMachineId)
            logg("ucStop_reason_update - load_update: cbxNew_reason.count = " & cbxNew_reason.Properties.Items.Count.ToString)

            ' The code arrives as a plain string, and the combo box matches it to its entry
            ' through TextToValue.Equals.
            If Not strStopreason = "" Then
                cbxNew_reason.SelectedItem = strStopreason
            Else
                cbxNew_reason.SelectedIndex = 0
            End If
        End If
    End Sub

    ''' <summary>
    ''' Each header becomes the translation of its field name, then columns are sized to fit. A
    ''' failure is only logged, so the grid keeps whatever captions it had.
    ''' </summary>
    Private Sub init_columns()
        Try
            Dim column As DevExpress.XtraGrid.Columns.GridColumn

            For Each column In gvStop_reason_update.Columns
                column.Caption = ttTranslate.translate(column.FieldName)
            Next

            gvStop_reason_update.BestFitColumns()
        Catch ex As Exception
            logg("Exception in ucStop_reason_update - init_columns, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' No server call is made. Clearing the table discards the rows for the caller too.
    ''' </summary>
    Private Sub btnStop_reason_update_cancel_Click(sender As Object, e As EventArgs) Handles btnStop_reason_update_cancel.Click
        dtTable.Clear()

        RaiseEvent eventReturn_to_stop_reason()
    End Sub

    ''' <summary>
    ''' Items are cleared on success so the next load_update starts from an empty list. On failure
    ''' the rows stay loaded so the user can retry.
    ''' </summary>
    Private Sub btnStop_reason_update_update_Click(sender As Object, e As EventArgs) Handles btnStop_reason_update_save.Click
        If update_selected_stop_reasons() Then
            dtTable.Clear()
            cbxNew_reason.Properties.Items.Clear()
            RaiseEvent eventReturn_to_stop_reason()
        Else
            MsgBox(tlFensavo.Tl(319), vbExclamation, "stop reason")
        End If
    End Sub

    ''' <summary>
    ''' Returns True when every update went through. Example: 1 row with note "x" goes to
    ''' update_one_stop. 1 row with an empty note, or 3 rows (note blanked), takes the per-row path.
    ''' </summary>
    Private Function update_selected_stop_reasons() As Boolean
        Try
            If Not dtTable.Rows.Count = 1 Then
                tbxStop_reason_update_new_text.Text = ""
            End If

            If tbxStop_reason_update_new_text.Text = "" Then
                ' The column is added when it is missing so that the flag below can be written to
                ' every row.
                If Not dtTable.Columns.Contains("selected") Then
                    dtTable.Columns.Add("selected")
                End If

                Dim intStopReason_Column As Integer = dtTable.Columns.IndexOf("stop_reason")
                Dim intSelected_Column As Integer = dtTable.Columns.IndexOf("selected")

                For Each row As DataRow In dtTable.Rows
                    ' Every row gets the same chosen code. If the selection is not a TextToValue,
                    ' the cast throws and the catch returns False.
                    row(intStopReason_Column) = (CType(cbxNew_reason.SelectedItem, TextToValue)).value
                    row(intSelected_Column) = "1"
                Next

                ' update stopreason --> 1 bij 1 rij (enkel selected waarde = "1")
                Dim ds_Set As New DataSet
                Dim bolResult As Boolean = True

                ' The wait form shows "1/3", then "2/3", then "3/3" for three rows.
                Dim intCount As Integer = 1
                Dim intLastCount As Integer = dtTable.Rows.Count

                'show startscreen
                If Not SplashScreenManager1.IsSplashFormVisible Then
                    SplashScreenManager1.ShowWaitForm()
                    SplashScreenManager1.SetWaitFormCaption(tlFensavo.Tl(220))
                    SplashScreenManager1.SetWaitFormDescription(intCount & "/" & intLastCount)
                End If

                For Each new_row As DataRow In dtTable.Rows
                    ' Copy keeps the columns, and clearing then importing leaves a one-row table
                    ' with the full schema for this row.
                    Dim dtTemp_table As DataTable = dtTable.Copy
                    dtTemp_table.Rows.Clear()

                    dtTemp_table.ImportRow(new_row)

                    ' The DataSet is reused, so it is emptied first and each call carries exactly
                    ' one table.
                    ds_Set.Tables.Clear()
                    ds_Set.Tables.Add(dtTemp_table)

                    ' Only the exact reply "Fail" counts as a failure. It does not stop the loop,
                    ' so the remaining rows are still sent.
                    If objws.fensavo_update_stop_reason_eTouch_16_1_81(StrCompany_id, StrCompany_key, ds_Set, "", usFensavo.Username) = "Fail" Then
                        bolResult = False
                    End If

                    'change startscreen data
                    If intCount < intLastCount Then
                        intCount += 1

                        'change startscreen data
                        If SplashScreenManager1.IsSplashFormVisible Then
                            SplashScreenManager1.SetWaitFormDescription(intCount & "/" & intLastCount)
                        End If
                    End If
                Next

                'close startscreen
                If SplashScreenManager1.IsSplashFormVisible Then
                    SplashScreenManager1.CloseWaitForm()
                End If

                ' False if any row failed. The caller then shows a message and keeps the table.
                Return bolResult
            Else
                Call update_one_stop()
                ' update_one_stop reports server refusals in message boxes. An exception there is
                ' passed on, and the catch below returns False.
                Return True
            End If
        Catch ex As Exception
            ' The wait form is closed here too, so an exception in the loop does not leave it on
            ' screen.
            logg("Exception in ucStop_reason_update - update_selected_stop_reasons, message: " & ex.Message)

            'close startscreen
            If SplashScreenManager1.IsSplashFormVisible Then
                SplashScreenManager1.CloseWaitForm()
            End If

            Return False
        End Try
    End Function

    ''' <summary>
    ''' Uses only row 0 and sends two requests in a fixed order: first the reason change as JSON,
    ''' then the note through the web service. The note request is sent whether or not the reason
    ''' change succeeded.
    ''' </summary>
    Private Sub update_one_stop()
        Dim strOld_stop_reason As String
        Dim strNew_stop_reason As String
        Dim strCall_message As String = ""
        Dim bolError As Boolean

        Try
            ' The current code is read before anything changes, so the server receives both the
            ' old and the new reason.
            strOld_stop_reason = dtTable.Rows(0)("stop_reason")

            ' When no TextToValue is selected, only a message is shown and neither request is
            ' sent.
            If TypeOf cbxNew_reason.SelectedItem Is TextToValue Then
                strNew_stop_reason = (CType(cbxNew_reason.SelectedItem, TextToValue)).value
                Dim strNew_stop_reason_long As String = (CType(cbxNew_reason.SelectedItem, TextToValue)).text

                ' When Bolproxy is set, objws is replaced with webservicelocal_proxy() before each
                ' service call.
                If Bolproxy = True Then
                    objws = webservicelocal_proxy()
                End If

                Dim machine As String = dtTable.Rows(0)("machine_id")
                Dim stop_number As String = dtTable.Rows(0)("stop")
                Dim stop_reason As String = strNew_stop_reason
                Dim stop_notes As String = tbxStop_reason_update_new_text.Text

                Dim sd As New FensavoJsonSendData(FensavoJsonFunctions.Functions.update_stop_reason)
                sd.AddValue("machine_id", machine)
                sd.AddValue("stop_number", stop_number)
                sd.AddValue("stop_reason", stop_reason)
                sd.AddValue("old_stop_reason", strOld_stop_reason)
                sd.AddValue("username", frmClient.usClient.Username)
                sd.AddValue("notes", stop_notes)

                Dim r As FensavoReturnData = sd.Execute()

                ' Both branches take call_message. A nonzero call_code is also logged.
                If r.call_code = 0 Then
                    strCall_message = r.call_message
                Else
                    logg("ucStop_reason_update - update_one_stop update_stop_reason, call_code: " & r.call_code & ", call_message: " & r.call_message)
                    strCall_message = r.call_message
                End If

                ' The check ignores case, so "ok" and "OK" both count as success.
                If UCase(strCall_message) <> "OK" Then
                    MsgBox(tlFensavo.Tl(465), vbExclamation, tlFensavo.Tl(220))
                Else
                    strOld_stop_reason = strNew_stop_reason 'use the new_stop_reason as old_stop_reason, so the stop_note will be changed according to the server data
                End If
                'run stopnote update

                strNew_stop_reason = strOld_stop_reason
                If Bolproxy = True Then
                    objws = webservicelocal_proxy()
                End If
                ' The note request goes out whatever the reason result was. bolError is passed in
                ' by reference.
                strCall_message = objws.fensavo_update_stop_note_3_0_S(StrCompany_id, StrCompany_key, machine, stop_number, stop_notes, bolError, strNew_stop_reason, strOld_stop_reason, frmClient.usClient.Username)

                If UCase(strCall_message) <> "OK" Then
                    MsgBox(tlFensavo.Tl(465), vbExclamation, tlFensavo.Tl(220))
                End If

            Else
                MsgBox(tlFensavo.Tl(172) & " " & tlFensavo.Tl(423), , tlFensavo.Tl(423))
            End If
        Catch ex As Exception
            logg("Exception in ucStop_reason_update - update_one_stop(), message: " & ex.Message)
            ' Rethrown so the caller's catch returns False and the save handler shows its warning.
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' Refills the combo box from the web service list for the machine. Each entry holds the stop
    ''' code as its value and "code: description" as its text, for example code "12" and description
    ''' "Jam" give "12: Jam".
    ''' </summary>
    Private Sub load_cbx_stop_reason(cbxCombo_box As DevExpress.XtraEditors.ComboBoxEdit, strMachine As String)
        Try
            ' The previous selection is captured before clearing. The first item is selected only
            ' when nothing was selected before.
            Dim objOldValue As TextToValue = cbxCombo_box.SelectedItem
            cbxCombo_box.Properties.Items.Clear()

            Dim ds As DataSet = objws.fensavo_get_machine_and_user_bound_stop_reason_list_23_1_0(StrCompany_id, StrCompany_key, strMachine, "CLIENT", usFensavo.Username)

            If ds_is_valid(ds) Then
                convertFromLocalToDBTime(ds)

                For Each dr As DataRow In ds.Tables(0).Rows
                    ' DBNull becomes Nothing. In VB, comparing a String with Nothing treats it as
                    ' "", so rows with a missing or empty code are skipped.
                    Dim strStop_code As String = IIf(IsDBNull(dr("stop_code")), Nothing, dr("stop_code"))
                    Dim strStop_description As String = IIf(IsDBNull(dr("stop_description")), Nothing, dr("stop_description"))

                    If Not strStop_code = Nothing Then
                        cbxCombo_box.Properties.Items.Add(New TextToValue(strStop_code, strStop_code & ": " & strStop_description))
                    End If
                Next

            End If

            ' When an earlier selection existed, choosing the item is left to the caller, as
            ' load_update does.
            If objOldValue Is Nothing Then
                cbxCombo_box.SelectedIndex = 0
            End If

        Catch ex As Exception
            logg("Exception in ucStop_reason_update - load_cbx_stop_reason, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Loads the layout handler's settings, then either applies the saved layout file or builds a
    ''' default layout. Errors are only logged.
    ''' </summary>
    Private Sub restore_xml_settings(ByRef gcTable As DevExpress.XtraGrid.GridControl, ByRef lhLayout_handler As Layout_Handler)
        Try
            If Not gcTable Is Nothing AndAlso Not lhLayout_handler Is Nothing Then
                lhLayout_handler.load_settings()
            End If

            ' The unbound column is created before the saved layout is restored, so that the
            ' layout can refer to it.
            If My.Computer.FileSystem.FileExists(usFensavo.Overview_xml_filename) Then
                create_unbound_column(gcTable.ViewCollection.Item(0))
                gcTable.MainView.RestoreLayoutFromXml(usFensavo.Overview_xml_filename)
            Else
                ' Default layout: every column is hidden except start time, maxtime, stop and
                ' stop_description.
                Dim gvTable As DevExpress.XtraGrid.Views.Grid.GridView = CType(gcTable.ViewCollection.Item(0), DevExpress.XtraGrid.Views.Grid.GridView)
                create_unbound_column(gvTable)

                For Each column As DevExpress.XtraGrid.Columns.GridColumn In gvTable.Columns
                    column.Visible = False
                Next

                ' "G" shows the value as a general date with long time.
                gvTable.Columns("maxtime").DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
                gvTable.Columns("maxtime").DisplayFormat.FormatString = "G"

                gvTable.Columns("unbound_start_time").Visible = True
                gvTable.Columns("maxtime").Visible = True
                gvTable.Columns("stop").Visible = True
                gvTable.Columns("stop_description").Visible = True

                gvTable.Columns("unbound_start_time").VisibleIndex = 2
                gvTable.Columns("maxtime").VisibleIndex = 3
                gvTable.Columns("stop").VisibleIndex = 4
                gvTable.Columns("stop_description").VisibleIndex = 4

                gvTable.BestFitColumns()
            End If

        Catch ex As Exception
            logg("Errors occurred in ucStop_reason_update - load_xml_settings message : " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The column is added only when missing, so repeated load_update calls do not duplicate it.
    ''' Its values come from load_unbound_column_data.
    ''' </summary>
    Private Sub create_unbound_column(ByRef gvTable As DevExpress.XtraGrid.Views.Grid.GridView)
        If gvTable.Columns.Item("unbound_start_time") Is Nothing Then
            Dim unbound_column_start_date As New DevExpress.XtraGrid.Columns.GridColumn
            unbound_column_start_date.UnboundType = DevExpress.Data.UnboundColumnType.Object
            unbound_column_start_date.Caption = "unbound_start_time"
            unbound_column_start_date.FieldName = "unbound_start_time"
            unbound_column_start_date.Name = "unbound_start_time"

            With unbound_column_start_date
                .OptionsColumn.AllowEdit = False
                .Visible = True
                .DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
                .DisplayFormat.FormatString = "G"
                .AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
                .VisibleIndex = 0
            End With

            gvTable.Columns.Add(unbound_column_start_date)
        End If
    End Sub

    ''' <summary>
    ''' The start time is mintime minus start_stop_time in seconds. Example: mintime 10:05:00 with
    ''' start_stop_time 300 gives 10:00:00. A missing or bad value is logged and leaves the cell
    ''' empty.
    ''' </summary>
    Private Sub load_unbound_column_data(sender As Object, e As DevExpress.XtraGrid.Views.Base.CustomColumnDataEventArgs) Handles gvStop_reason_update.CustomUnboundColumnData
        Dim dr As DataRowView
        Dim dtmTemp As Date

        Try
            If Not IsDBNull(e.Column.FieldName) Then
                dr = CType(e.Row, System.Data.DataRowView)

                '--------------data values in grid-----------------------------
                Select Case e.Column.FieldName
                    Case "unbound_start_time"
                        dtmTemp = dr("mintime")
                        e.Value = dtmTemp.AddSeconds(-dr.Item("start_stop_time"))
                End Select
            End If
        Catch ex As Exception
            logg("Error in ucStop_reason unbound_column_data, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' A combo box item that pairs a stop code with its display text. ToString returns the text, so
    ''' the list shows "code: description".
    ''' </summary>
    Private Class TextToValue

        Public Sub New(value As String, text As String)
            Me.value = value
            Me.text = text
        End Sub

        Public Overrides Function ToString() As String
            Return text
        End Function

        ''' <summary>
        ''' Matches when the other object's text equals this stop code, so a plain stop code string
        ''' compares equal to its entry. Another TextToValue matches when its stop code equals
        ''' this code.
        ''' </summary>
        Public Overrides Function Equals(obj As Object) As Boolean
            If TypeOf obj Is TextToValue Then
                Return CType(obj, TextToValue).value.Equals(Me.value)
            End If
            Return obj.ToString().Equals(Me.value)
        End Function

        ''' <summary>
        ''' value is the code written to rows and sent to the server, and text is what the user
        ''' sees.
        ''' </summary>
        Public value As String
        Public text As String

    End Class

End Class
