' Shows the shift handover report for one report number in a DevExpress grid, and lets a permitted
' user comment on rows and start signing. The constructor starts a background worker that fetches
' the report through the web service into dsData. Its completion handler binds the first table and
' applies a saved or default column layout. Comment edits are sent to the service one row at a
' time as they change. Signing first runs an optional server check for uncoded stops, then
' requires comments on running parent machines, and only then opens the signing control in a modal
' borderless form, reloading the report once it closes.
Imports System.ComponentModel
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraEditors.ButtonPanel
Imports DevExpress.XtraBars.Docking2010
Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraEditors

Public Class ucAdmin_shift_handover
    ''' <summary>
    ''' True only between a left press and the release on the title panel; MouseMove moves the
    ''' parent form only while it is set.
    ''' </summary>
    Dim drag As Boolean = False
    ''' <summary>
    ''' Cursor offset from the parent form's top-left corner, captured at left mouse down so the
    ''' form keeps the same grip point while it is dragged.
    ''' </summary>
    Dim mouse_x_pos, mouse_y_pos As Integer
    Dim ttTranslate As New Translate_Tables
    Dim intReport_number As Integer
    ''' <summary>
    ''' Controls whether the sign button is visible, whether the other-info memo can be edited and
    ''' whether the comment column accepts edits.
    ''' </summary>
    Dim bolAllowSigning As Boolean = False
    Private WithEvents lhShift_handover_layout_handler As Layout_Handler
    ''' <summary>
    ''' Filled on the background worker thread and read on the UI thread after the worker completes;
    ''' it is also the source of the shift dates and department for the uncoded-stops check.
    ''' </summary>
    Dim dsData As DataSet
    Dim dmDataManager As clsDataManager


    Public Sub New(allowSigning As Boolean, intReport_number As Integer, other_info2 As String, dataManager As clsDataManager)

        ' This call is required by the designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
        ttTranslate.load_translation()

        bolAllowSigning = allowSigning
        Me.intReport_number = intReport_number

        gcTitle.Text = tlFensavo.Tl(5832)
        ' The worker's completed event is posted back to the UI thread, so the grid is bound after
        ' this constructor returns, by which time the layout handler created below exists.
        loadShiftHandoverData()
        setup_right_side_menu_buttons()

        lhShift_handover_layout_handler = New Layout_Handler(gcShift_handover)
        lhShift_handover_layout_handler.Owner = usFensavo.Username
        lhShift_handover_layout_handler.function_name = "shift_handover"
        lhShift_handover_layout_handler.custom_overview_menu_name = "table"
        lhShift_handover_layout_handler.Layout_user_level_requirement = 9
        ' Shown in the memo beside the grid; openSignShiftOverhand passes its current text on to
        ' the signing control.
        meOther.EditValue = other_info2
        ' Assigned last because it is only read when the sign button is pressed, which happens
        ' after construction.
        dmDataManager = dataManager
    End Sub

    Private Sub setup_right_side_menu_buttons()
        Try
            gcTitle.Text = tlFensavo.Tl(5832)
            lblOther.Text = tlFensavo.Tl(5975)

            'set button properties for signing
            Dim bSign As WindowsUIButton = wubpButtonPanel.Buttons("sign")
            bSign.Caption = tlFensavo.Tl(5842)
            ' The sign button and the other-info memo are enabled together, so a user without
            ' signing rights can neither sign nor edit the memo.
            bSign.Visible = bolAllowSigning
            meOther.Enabled = bolAllowSigning

            'load button props for close and open
            bpButton_panel_close.Buttons("close").Properties.Caption = tlFensavo.Tl(792)
            bpButton_panel_close.Buttons("maximize").Properties.Caption = tlFensavo.Tl(1673)

        Catch ex As Exception
            logg("Errors occurred in ucAdmin_shift_handover - setup_right_side_menu_buttons, message : " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub loadShiftHandoverData()
        If bgwDownloadData.IsBusy = False Then
            bgwDownloadData.RunWorkerAsync()
        End If
    End Sub

    Private Sub LoadGridControl()
        Try
            If dsData IsNot Nothing AndAlso dsData.Tables.Count > 0 Then
                Dim dtMachine_info As DataTable = dsData.Tables(0)
                gcShift_handover.DataSource = dtMachine_info
            End If

            ' With data present, the first table is bound and the column layout applied. When the
            ' download failed or returned no tables, the grid is cleared instead of keeping old
            ' rows.
            If dsData IsNot Nothing AndAlso dsData.Tables.Count > 0 Then
                gcShift_handover.DataSource = dsData.Tables(0)
                'load layout from xml
                restore_xml_settings(gcShift_handover, lhShift_handover_layout_handler)
            Else
                gcShift_handover.DataSource = Nothing
            End If

        Catch ex As Exception
            logg("Exception in ucAdmin_shift_handover - LoadGridControl, message: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Applies either the saved overview XML layout or a default layout. It then enforces editing
    ''' rights, captions and memo editors on both paths, so these settings override whatever a
    ''' restored layout held.
    ''' </summary>
    Private Sub restore_xml_settings(ByRef gcTable As GridControl, ByRef lhLayout_handler As Layout_Handler)
        Try
            If gcTable IsNot Nothing AndAlso lhLayout_handler IsNot Nothing Then
                ' Lets the layout handler load its own settings before the grid layout is
                ' restored; this step is skipped when either argument is Nothing.
                lhLayout_handler.load_settings()
            End If

            If My.Computer.FileSystem.FileExists(usFensavo.Overview_xml_filename) Then
                gcTable.MainView.RestoreLayoutFromXml(usFensavo.Overview_xml_filename)
            Else
                ' No saved layout file: key columns are hidden and the shift figures use format
                ' n1, so under an en-US culture a value of 1234.56 displays as 1,234.6.
                Dim gvTable As GridView = gcTable.ViewCollection(0)
                For Each col As GridColumn In gvTable.Columns

                    If col.FieldName = "record_no" Then col.Visible = False
                    If col.FieldName = "company_id" Then col.Visible = False
                    If col.FieldName = "ee_shift" Then col.DisplayFormat.FormatType = FormatType.Numeric : col.DisplayFormat.FormatString = "n1"
                    If col.FieldName = "p_shift" Then col.DisplayFormat.FormatType = FormatType.Numeric : col.DisplayFormat.FormatString = "n1"
                    If col.FieldName = "m_shift" Then col.DisplayFormat.FormatType = FormatType.Numeric : col.DisplayFormat.FormatString = "n1"
                    If col.FieldName = "q_shift" Then col.DisplayFormat.FormatType = FormatType.Numeric : col.DisplayFormat.FormatString = "n1"
                    If col.FieldName = "total_runtime_shift" Then col.DisplayFormat.FormatType = FormatType.Numeric : col.DisplayFormat.FormatString = "n1"
                    If col.FieldName = "total_stoptime_shift" Then col.DisplayFormat.FormatType = FormatType.Numeric : col.DisplayFormat.FormatString = "n1"
                    col.Caption = ttTranslate.translate(col.FieldName)


                Next
                ' Auto width is turned off first. Best fit applied afterwards keeps the fitted
                ' widths instead of stretching the columns to the grid width.
                gvShift_handover.OptionsView.ColumnAutoWidth = False
                gvShift_handover.BestFitColumns()
            End If

            'Set formating and translation of grid.
            Dim gvShift_handoverTable As GridView = gcShift_handover.ViewCollection(0)
            ' Runs on both layout paths: every column becomes read-only, and then only the comment
            ' column is reopened, and only when signing is allowed.
            For Each column As GridColumn In gvShift_handoverTable.Columns
                column.OptionsColumn.AllowEdit = False
                If column.FieldName = "comment" Then column.OptionsColumn.AllowEdit = bolAllowSigning
                column.Caption = ttTranslate.translate(column.FieldName)
                ' These free-text fields get a memo editor, and RowAutoHeight below lets rows grow
                ' to show their full multi-line text.
                If column.FieldName = "other_info" _
                    Or column.FieldName = "security" _
                    Or column.FieldName = "comment" _
                    Or column.FieldName = "other_info2" Then
                    column.ColumnEdit = New RepositoryItemMemoEdit
                End If
            Next

            gvShift_handoverTable.OptionsView.RowAutoHeight = True
            gvShift_handoverTable.OptionsMenu.ShowConditionalFormattingItem = True

        Catch ex As Exception
            logg("Errors occurred in ucAdmin_shift_handover - load_xml_settings message : " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Handles a click anywhere on the panel and only rebinds the dsData already downloaded; it
    ''' does not fetch the report again.
    ''' </summary>
    Private Sub wubpButton_refresh_Click(sender As Object, e As EventArgs) Handles wubpButtonPanel.Click
        LoadGridControl()
    End Sub

    Private Sub WindowsUIButtonPanel1_Click(sender As Object, e As ButtonEventArgs) Handles bpButton_panel_close.ButtonClick
        Try
            ' The tag is matched as a string; a button without a string tag yields Nothing and
            ' matches no case.
            Select Case TryCast(e.Button.Properties.Tag, String)
                Case "maximize"
                    MaximizeWindow()
                Case "close"
                    ParentForm.Close()
            End Select
        Catch ex As Exception
            logg("exception in ucAdmin_shift_handover - WindowsUIButtonPanel1_Click, message: " & ex.Message)
        End Try
    End Sub

    Private Sub gcTitle_MouseDown(sender As Object, e As MouseEventArgs) Handles gcTitle.MouseDown
        Try
            'check if left mouse button is pressed
            If e.Button = Windows.Forms.MouseButtons.Left Then
                drag = True
                ' The offset is measured from screen coordinates rather than control coordinates,
                ' so it stays valid while the form itself moves under the cursor.
                mouse_x_pos = Windows.Forms.Cursor.Position.X - ParentForm.Left
                mouse_y_pos = Windows.Forms.Cursor.Position.Y - ParentForm.Top
            ElseIf e.Button = Windows.Forms.MouseButtons.Right Then
                drag = False
                If ParentForm.WindowState <> FormWindowState.Normal Then
                    ParentForm.WindowState = FormWindowState.Normal
                Else
                    ParentForm.WindowState = FormWindowState.Maximized
                End If
            End If

        Catch ex As Exception

        End Try

    End Sub

    Private Sub gcTitle_MouseMove(sender As Object, e As MouseEventArgs) Handles gcTitle.MouseMove
        Try
            If drag Then
                'Change form location
                ParentForm.Top = Windows.Forms.Cursor.Position.Y - mouse_y_pos
                ' Example: with form Left 100 and cursor X 160 at mouse down, the offset is 60;
                ' moving the cursor to X 400 then sets Left to 340.
                ParentForm.Left = Windows.Forms.Cursor.Position.X - mouse_x_pos
            End If

        Catch ex As Exception

        End Try

    End Sub

    Private Sub gcTitle_MouseUp(sender As Object, e As MouseEventArgs) Handles gcTitle.MouseUp
        drag = False
    End Sub

    Private Sub gvShift_handover_CellValueChanged(sender As Object, e As CellValueChangedEventArgs) Handles gvShift_handover.CellValueChanged
        Try
            Dim drCurrent As DataRow = gvShift_handover.GetDataRow(e.RowHandle)
            Dim intRecord_no As Integer = drCurrent.Item("record_no")
            ' A comment cleared to DBNull cannot convert to String, so that case ends in the catch
            ' below and is reported instead of being saved.
            Dim strComment As String = drCurrent.Item("comment")
            ' The report number is read from the edited row itself, not from the report number
            ' this control was opened with.
            Dim intThis_report_number As Integer = drCurrent.Item("report_number")

            ' Each edited comment is sent to the web service at once, on the UI thread. Rows with
            ' a negative record_no are not saved. Errors are logged and shown to the user, and the
            ' edited text stays in the grid.
            If intRecord_no >= 0 Then
                objws.fensavo_update_shift_overhand_comment(StrCompany_id, StrCompany_key, intRecord_no, intThis_report_number, strComment)
            End If
        Catch ex As Exception
            logg("Errors occurred in ucAdmin_shift_handover - gvShift_handover_CellValueChanged, message : " & ex.Message, Nothing)
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, tlFensavo.Tl(5832))
        End Try
    End Sub

    Private Sub bgwDownloadData_DoWork(sender As Object, e As DoWorkEventArgs) Handles bgwDownloadData.DoWork
        Try
            ' Runs on the worker thread. If the call throws, dsData keeps its previous value
            ' (Nothing on the first load), and the completed handler binds or clears the grid
            ' accordingly.
            dsData = objws.fensavo_get_shift_handover(StrCompany_id, StrCompany_key, intReport_number)
        Catch ex As Exception
            logg("Errors occurred in ucAdmin_shift_handover - bgwDownloadData_DoWork, message : " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub bgwDownloadData_RunWorkerCompleted(sender As Object, e As RunWorkerCompletedEventArgs) Handles bgwDownloadData.RunWorkerCompleted
        LoadGridControl()
    End Sub

    Private Sub bgwUpdateComment_DoWork(sender As Object, e As DoWorkEventArgs) Handles bgwUpdateComment.DoWork

    End Sub

    Private Sub bgwUpdateComment_RunWorkerCompleted(sender As Object, e As RunWorkerCompletedEventArgs) Handles bgwUpdateComment.RunWorkerCompleted

    End Sub

    Private Sub wubpButtonPanel_ButtonClick(ByVal sender As Object, ByVal e As ButtonEventArgs) Handles wubpButtonPanel.ButtonClick
        Try
            ' The tag is compared loosely with "sign"; other panel buttons are ignored here.
            If e.Button.Properties.Tag = "sign" Then
                openSignShiftOverhand()
            End If
        Catch ex As Exception
            logg("Errors occurred in ucAdmin_shift_handover - wubpButtonPanel_Click, message : " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub openSignShiftOverhand()
        ' The uncoded-stops check runs before anything else. When it refuses, its own message box
        ' has already explained why, and nothing further happens.
        If CheckAllowSigning() = True Then

            Try
                Dim bolCheckComments As Boolean = True
                Dim strMissingCommentMachines As String = ""

                Dim lstMachinesMissingComments As New List(Of String)
                ' Loads a fresh machine list from the data manager synchronously on the UI thread;
                ' this local dsData hides the report field of the same name within this method.
                Dim dsData As DataSet = dmDataManager.loadSynchronusData(New clsDataDescriptor(clsData.enmDataType.Machine, False))

                If dsData IsNot Nothing AndAlso dsData.Tables.Count > 0 AndAlso dsData.Tables(0).Rows.Count > 0 Then
                    For Each drCurrent As DataRow In dsData.Tables(0).Rows
                        Dim strObject_no As String = IIf(IsDBNull(drCurrent("object_no")), "", drCurrent("object_no"))
                        Dim strLine_no As String = IIf(IsDBNull(drCurrent("line_no")), "", drCurrent("line_no"))
                        Dim strParent As String = IIf(IsDBNull(drCurrent("parent")), "no", drCurrent("parent"))

                        ' Only machines that have both an object number and a line number, and
                        ' whose parent value is yes in any case, need a comment; a missing parent
                        ' value counts as no.
                        If Not String.IsNullOrEmpty(strObject_no) AndAlso Not String.IsNullOrEmpty(strLine_no) Then
                            If strParent.ToLower = "yes" Then
                                lstMachinesMissingComments.Add(strObject_no)
                            End If
                        End If

                    Next
                End If

                ' Loops over the view's data rows, so rows hidden by a grid filter are not
                ' checked. Example: machine M1 in the list with runtime 0.8 and a blank comment
                ' blocks signing and is listed, while a runtime of exactly 0.5 is not checked.
                For i As Integer = 0 To gvShift_handover.DataRowCount - 1
                    If gvShift_handover.GetRowCellValue(i, "total_runtime_shift") > 0.5 Then
                        If IIf(IsDBNull(gvShift_handover.GetRowCellValue(i, "comment")), "", gvShift_handover.GetRowCellValue(i, "comment")) = "" Then

                            If lstMachinesMissingComments.Contains(IIf(IsDBNull(gvShift_handover.GetRowCellValue(i, "machine_id")), "", gvShift_handover.GetRowCellValue(i, "machine_id"))) Then
                                bolCheckComments = False
                                strMissingCommentMachines = strMissingCommentMachines & (gvShift_handover.GetRowCellValue(i, "machine_id") & vbCrLf)
                            End If


                        End If
                    End If

                Next


                ' All required comments exist, so the signing control is hosted in a 450 by 400
                ' borderless dialog whose minimum and maximum sizes equal its size, which keeps it
                ' from being resized.
                If bolCheckComments = True Then
                    Dim frmEmpty_form As New frmEmpty_user_control_form
                    Dim strOther_info2 As String = meOther.EditValue
                    If strOther_info2 Is Nothing Then strOther_info2 = ""

                    Dim ucSign_shift_handover As ucShiftHandoverSigning = New ucShiftHandoverSigning(intReport_number, strOther_info2)

                    frmEmpty_form.Text = ""
                    frmEmpty_form.ControlBox = False
                    frmEmpty_form.FormBorderStyle = FormBorderStyle.None
                    frmEmpty_form.Size = New Point(450, 400)
                    frmEmpty_form.MaximumSize = frmEmpty_form.Size
                    frmEmpty_form.MinimumSize = frmEmpty_form.Size
                    ucSign_shift_handover.Dock = DockStyle.Fill
                    frmEmpty_form.Controls.Add(ucSign_shift_handover)
                    ucSign_shift_handover.Visible = True

                    frmEmpty_form.ShowDialog()
                    ' The form is disposed after the modal dialog closes, and the report is
                    ' downloaded again so the grid shows the result of signing.
                    frmEmpty_form.Dispose()

                    loadShiftHandoverData()
                Else
                    ' Lists each blocking machine id on its own line after the translated message.
                    MsgBox(tlFensavo.Tl(5844) + vbCrLf + strMissingCommentMachines, MsgBoxStyle.Exclamation, tlFensavo.Tl(5832))
                End If

            Catch ex As Exception
                logg("Errors occurred in ucAdmin_shift_handover - openSignShiftOverhand, message : " & ex.Message, Nothing)
            End Try

        End If
    End Sub

    ''' <summary>
    ''' Toggles the parent form's window state and swaps the caption of the button tagged maximize,
    ''' matched in any case, between the two translated texts.
    ''' </summary>
    Private Sub MaximizeWindow()
        If ParentForm.WindowState <> FormWindowState.Normal Then  'maximized -> go to normal
            ParentForm.WindowState = FormWindowState.Normal

            For Each btn As WindowsUIButton In bpButton_panel_close.Buttons
                Select Case UCase(btn.Tag)
                    Case "MAXIMIZE"
                        btn.Caption = tlFensavo.Tl(1673)
                End Select
            Next
        Else  'normal -> go to maximized
            ParentForm.WindowState = FormWindowState.Maximized
            For Each btn As WindowsUIButton In bpButton_panel_close.Buttons
                Select Case UCase(btn.Tag)
                    Case "MAXIMIZE"
                        btn.Caption = tlFensavo.Tl(1092)
                End Select
            Next

        End If
    End Sub

    Private Function CheckAllowSigning() As Boolean
        ' With the setting off, signing is allowed without asking the service about uncoded stops.
        If Not ShouldUncodedStopsCheckBeRun() Then Return True

        If dsData IsNot Nothing AndAlso dsData.Tables.Count > 0 AndAlso dsData.Tables(0).Rows.Count > 0 Then
            ' The shift period and department come from the first report row only; DBNull values
            ' become empty strings.
            Dim strStart_date As String = IIf(IsDBNull(dsData.Tables(0).Rows(0).Item("start_date")), "", dsData.Tables(0).Rows(0).Item("start_date"))
            Dim strEnd_Date As String = IIf(IsDBNull(dsData.Tables(0).Rows(0).Item("stop_date")), "", dsData.Tables(0).Rows(0).Item("stop_date"))
            Dim strDepartment As String = IIf(IsDBNull(dsData.Tables(0).Rows(0).Item("department")), "", dsData.Tables(0).Rows(0).Item("department"))
            If Not String.IsNullOrEmpty(strStart_date) AndAlso Not String.IsNullOrEmpty(strEnd_Date) Then
                Dim json_send_data As New FensavoJsonSendData(FensavoJsonFunctions.Functions.get_machines_with_uncoded_stops) With {.company_id = StrCompany_id, .company_key = StrCompany_key}
                json_send_data.AddValue("department", strDepartment)
                json_send_data.AddValue("start_date", strStart_date)
                json_send_data.AddValue("stop_date", strEnd_Date)

                Dim objReturnData As FensavoReturnData = json_send_data.Execute()
                Dim ds_machines_uncoded_stops As DataSet = Nothing

                ' A non-zero call_code is only logged. The dataset then stays Nothing and the
                ' method returns True, so a failed call does not block signing.
                If objReturnData.call_code = 0 Then
                    ds_machines_uncoded_stops = objReturnData.GetReturnValue
                Else
                    logg("frmScheduler - btnPrint_Click, bwPrinter_DoWork, stop_time call_code: " & objReturnData.call_code & ", call_message: " & objReturnData.call_message)
                End If

                If ds_machines_uncoded_stops IsNot Nothing AndAlso Not ds_machines_uncoded_stops.Tables.Count = 0 AndAlso ds_machines_uncoded_stops.Tables(0).Rows.Count > 0 Then
                    Dim sMachines As String = ""

                    ' Builds a comma-separated list; for example, rows M1 and M2 give "M1, M2".
                    For Each dr As DataRow In ds_machines_uncoded_stops.Tables(0).Rows
                        If Not String.IsNullOrEmpty(sMachines) Then
                            sMachines = sMachines + ", "
                        End If
                        sMachines = sMachines & dr("machine_id")
                    Next

                    MsgBox(tlFensavo.Tl(7630) + vbCrLf + sMachines)
                    Return False
                Else
                    Return True
                End If
            Else
                ' Missing dates, like a missing or empty report below, refuse signing and show a
                ' message.
                logg("start date or stop date is empty")
                MsgBox("start date or stop date is empty")
                Return False
            End If
        Else
            logg("nothing to verify. ")
            MsgBox("Could not find any data to verify, aborting.")
            Return False
        End If
    End Function

    ''' <summary>
    ''' Reads the check_uncoded_stops value of the shift_handover_signing multitable setting. Only a
    ''' first cell equal to "1" turns the check on, while an invalid reply or an empty table turns
    ''' it off.
    ''' </summary>
    Private Function ShouldUncodedStopsCheckBeRun() As Boolean
        Dim json_send_data As New FensavoJsonSendData(FensavoJsonFunctions.Functions.get_multitable_value) With {.company_id = StrCompany_id, .company_key = StrCompany_key}
        json_send_data.AddValue("table_name", "shift_handover_signing")
        json_send_data.AddValue("field_name", "check_uncoded_stops")

        Dim objReturnData As FensavoReturnData = json_send_data.Execute()

        If objReturnData.ValidReturnData Then
            Dim ds_multitable_data As DataSet = objReturnData.GetReturnValue
            If ds_multitable_data IsNot Nothing AndAlso ds_multitable_data.Tables.Count > 0 AndAlso ds_multitable_data.Tables(0).Rows.Count > 0 Then
                If CStr(ds_multitable_data.Tables(0).Rows(0).Item(0)) = "1" Then
                    Return True
                End If
            End If
        End If
        Return False
    End Function

End Class
