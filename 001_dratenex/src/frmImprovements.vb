' Lists, adds, edits and deletes improvement records through the objws web service, optionally
' limited to one machine given to the constructor. The constructor starts two background workers:
' one fetches the lookup lists that fill the machine, department, zone, category, tool and owner
' combos, the other fetches the improvement list for the grid. Each worker's DoWork fills a
' dataset field, and its RunWorkerCompleted handler binds that data on the UI thread. Edit copies
' the selected grid row into the inputs and keeps its record_no. Save and Update both go through
' save_improvement, then reload the grid and clear the inputs. Empty number boxes are sent as -1,
' and Edit turns -1 back into an empty box.
Imports System.ComponentModel
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls

Public Class frmImprovements
    ''' <summary>
    ''' Starts True, but the constructor always overwrites it. When True, frmImprovements_Shown
    ''' hides Delete, Save and Update, while Edit stays visible.
    ''' </summary>
    Private bolRead_only As Boolean = True
    ''' <summary>
    ''' Optional machine filter. It is passed to the improvements query, as an empty string when
    ''' Nothing, and appended to the header in translate_form.
    ''' </summary>
    Private strSelected_machine As String

    ''' <summary>
    ''' The ds fields are assigned on the worker threads in the DoWork handlers and read in the
    ''' matching RunWorkerCompleted handlers. If a DoWork call throws, the field keeps whatever it
    ''' held before.
    ''' </summary>
    Private dsImprovements As DataSet
    Private dsMachines As DataSet
    Private dsTools As DataSet
    Private dsCategory As DataSet
    Private dsZone As DataSet
    Private dsDepartment As DataSet
    Private dsOwners As DataSet
    ''' <summary>
    ''' Holds the record_no of the row btnEdit_Click copied into the inputs. Deleting that row or
    ''' reloading the list does not change it.
    ''' </summary>
    Private intRecord_no As Integer
    ''' <summary>
    ''' Slider position kept by cbxFinished_CheckedChanged. Example: with the slider at 50, checking
    ''' Finished stores 50 here and moves the slider to 100, and unchecking moves it back to 50.
    ''' </summary>
    Private status As Integer

    ''' <summary>
    ''' Loaded once in the constructor. adjust_table and restore_xml_settings use it to turn grid
    ''' field names into column captions.
    ''' </summary>
    Private ttTranslate As Translate_Tables
    ''' <summary>
    ''' Layout store for gcImprovements, given the current user as Owner and "improvements" as
    ''' function and menu name. restore_xml_settings calls its load_settings before reading the
    ''' layout file.
    ''' </summary>
    Private lhLayout_handler As Layout_Handler

    ''' <summary>
    ''' Combo item that pairs the shown Text with the Id that save_improvement sends to the service.
    ''' ToString supplies the text the combo displays.
    ''' </summary>
    Private Class TextToId
        Public Text As String
        Public Id As String
        Public Sub New(text As String, id As String)
            Me.Text = text
            Me.Id = id
        End Sub

        Public Overrides Function ToString() As String
            Return Text
        End Function

        ''' <summary>
        ''' Comparing with a String compares Id, so an item equals its own id string; btnEdit_Click
        ''' and clear_input assign id strings to SelectedItem on this basis. Any other argument
        ''' falls back to Object's reference equality.
        ''' </summary>
        Public Overrides Function Equals(ByVal obj As Object) As Boolean
            If TypeOf obj Is String Then
                Return Id.Equals(obj)
            Else
                Return MyBase.Equals(obj)
            End If
        End Function

    End Class

    ''' <summary>
    ''' Both background loads start here, before the form is shown, and may finish in either order.
    ''' gcImprovements stays disabled until bgwLoad_improvements_RunWorkerCompleted has bound a
    ''' dataset.
    ''' </summary>
    Sub New(bolRead_only As Boolean, Optional strSelected_machine As String = Nothing)
        ' This call is required by the designer.
        InitializeComponent()

        Me.bolRead_only = bolRead_only
        Me.strSelected_machine = strSelected_machine

        ttTranslate = New Translate_Tables
        ' Translations must be loaded here, before the completed handlers ask ttTranslate for
        ' column captions.
        ttTranslate.load_translation()

        lhLayout_handler = New Layout_Handler(gcImprovements)
        lhLayout_handler.Owner = usFensavo.Username
        lhLayout_handler.function_name = "improvements"
        lhLayout_handler.custom_overview_menu_name = "improvements"

        gcImprovements.Enabled = False

        load_checklists()
        load_improvements()
    End Sub

    ''' <summary>
    ''' Runs after the constructor, so the background loads may still be running at this point. The
    ''' date box starts at Now, as clear_input also sets it.
    ''' </summary>
    Private Sub frmImprovements_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        If bolRead_only Then
            btnDelete.Visible = False
            btnSave.Visible = False
            btnUpdate.Visible = False

        End If

        deDate.EditValue = Now

        translate_form()

        'Dom fokus
        memDescription.Focus()
    End Sub

    ''' <summary>
    ''' Fills every caption from tlFensavo.Tl by a fixed text number, and labels that sit before an
    ''' input get a trailing colon. When a machine filter is set, the header also gets " - ", the
    ''' machine label text and the machine id.
    ''' </summary>
    Private Sub translate_form()

        btnCancel.Text = tlFensavo.Tl(484)
        btnDelete.Text = tlFensavo.Tl(281)
        btnEdit.Text = tlFensavo.Tl(506)
        btnSave.Text = tlFensavo.Tl(515)
        btnUpdate.Text = tlFensavo.Tl(169)

        lblAvailability_improvement.Text = tlFensavo.Tl(3302) & ":"
        lblCategory.Text = tlFensavo.Tl(332) & ":"
        lblDate.Text = tlFensavo.Tl(41) & ":"
        lblDepartment.Text = tlFensavo.Tl(2) & ":"
        lblDescription.Text = tlFensavo.Tl(19) & ":"
        lblImprovements_header.Text = tlFensavo.Tl(3301)
        If Not String.IsNullOrEmpty(strSelected_machine) Then
            lblImprovements_header.Text = lblImprovements_header.Text & " - " & tlFensavo.Tl(1) & ": " & strSelected_machine
        End If
        Me.Text = tlFensavo.Tl(3301)
        lblMachine_id.Text = tlFensavo.Tl(1) & ":"
        lblPart_no.Text = tlFensavo.Tl(604) & ":"
        lblPerformance_improvement.Text = tlFensavo.Tl(3303) & ":"
        lblQuality_improvement.Text = tlFensavo.Tl(3304) & ":"
        lblTool_id.Text = tlFensavo.Tl(496) & ":"
        lblZone.Text = tlFensavo.Tl(331) & ":"

        lblPlanned_finished.Text = tlFensavo.Tl(5896)
        lblPlanned_time.Text = tlFensavo.Tl(2587)
        lblPlanned_cost.Text = tlFensavo.Tl(5897)
        lblOwner.Text = tlFensavo.Tl(778)
        lblPlanned_comment.Text = tlFensavo.Tl(1134)

        lblFinished_date.Text = tlFensavo.Tl(5898)
        lblReal_time.Text = tlFensavo.Tl(5899)
        lblReal_cost.Text = tlFensavo.Tl(5900)
        ' tbcStatus_EditValueChanged replaces this text with a fixed "Status (...)" text whenever
        ' the slider reaches 0, 25, 50, 75 or 100.
        lblStatus.Text = tlFensavo.Tl(32)
        lblFinished.Text = tlFensavo.Tl(4861)
        lblFinished_comment.Text = tlFensavo.Tl(1134)

        tabpDetails.Text = tlFensavo.Tl(66)
        tabpFinished.Text = tlFensavo.Tl(4861)
        tabpPlanned.Text = tlFensavo.Tl(1533)
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Only fills dsImprovements, because it runs off the UI thread; binding happens in
    ''' RunWorkerCompleted. Exceptions are logged and not rethrown, so the completed handler sees
    ''' either new data or the previous dataset.
    ''' </summary>
    Private Sub bgwLoad_improvements_DoWork(sender As Object, e As DoWorkEventArgs) Handles bgwLoad_improvements.DoWork
        Try
            dsImprovements = objws.fensavo_get_improvements(StrCompany_id, StrCompany_key, IIf(strSelected_machine Is Nothing, "", strSelected_machine))
        Catch ex As Exception
            logg("Exception in frmImprovements - bgwLoad_improvements_DoWork, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Binds table 0 and enables the grid only when a dataset exists, so after a failed first load
    ''' the grid stays disabled. The order matters: adjust_table sets captions and hides columns,
    ''' restore_xml_settings then applies the saved layout and translates captions again, and
    ''' add_multiline attaches the memo editors last.
    ''' </summary>
    Private Sub bgwLoad_improvements_RunWorkerCompleted(sender As Object, e As RunWorkerCompletedEventArgs) Handles bgwLoad_improvements.RunWorkerCompleted
        Try
            If dsImprovements IsNot Nothing Then
                gcImprovements.DataSource = dsImprovements.Tables(0)
                gcImprovements.Enabled = True
                adjust_table()
                restore_xml_settings(gcImprovements, lhLayout_handler)
                add_multiline()
            End If
        Catch ex As Exception
            logg("Exception in frmImprovements - bgwLoad_improvements_RunWorkerCompleted, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' The list is reloaded and the inputs cleared only when the save succeeds. A failed save
    ''' leaves the typed values in place for correction.
    ''' </summary>
    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        If save_improvement(False) Then
            load_improvements()
            clear_input()
        End If
    End Sub

    ''' <summary>
    ''' Returns True only when the service call reports success. Every other path shows a message
    ''' and returns False, and an unexpected exception is also logged. With update False a new
    ''' record is created, and intRecord_no is not sent.
    ''' </summary>
    Private Function save_improvement(update As Boolean) As Boolean
        Try
            If validate_input() Then
                ' The date goes out as text in the fixed yyyy-MM-dd HH:mm:ss form, while the
                ' planned and finished dates below are passed as DateTime values.
                Dim str_date As String = deDate.DateTime.ToString("yyyy-MM-dd HH:mm:ss")
                Dim str_description As String = memDescription.Text
                ' Each of these five combos must have a TextToId selected. Otherwise DirectCast
                ' throws, and the outer Catch logs the error and shows the save-failed message.
                Dim str_department As String = DirectCast(cbxDepartment.SelectedItem, TextToId).Id
                Dim str_zone As String = DirectCast(cbxZone.SelectedItem, TextToId).Id
                Dim str_category As String = DirectCast(cbxCategory.SelectedItem, TextToId).Id
                Dim str_machine_id As String = DirectCast(cbxMachines.SelectedItem, TextToId).Id
                Dim str_tool_id As String = DirectCast(cbxTools.SelectedItem, TextToId).Id
                Dim str_part_no As String = txtPart_no.Text.Trim
                Dim bol_availability_improvement As Boolean = cbxAvailability_improvement.Checked
                Dim bol_performance_improvement As Boolean = cbxPerformance_improvement.Checked
                Dim bol_quality_improvement As Boolean = cbxQuality_improvement.Checked

                Dim dat_planned_finished As DateTime = dePlanned_finished.DateTime
                Dim db_planned_time As Double
                Dim db_planned_cost As Double
                Dim str_owner As String
                Dim str_planned_comment As String
                Dim dat_finished_date As DateTime = deFinished_date.DateTime
                Dim db_real_time As Double
                Dim db_real_cost As Double
                Dim int_status As Integer
                Dim bln_finished As Boolean
                Dim str_finished_comment As String

                ' An empty box is sent as -1. Otherwise Visual Basic's implicit conversion turns
                ' the trimmed text into a Double using the current culture's number format. Text
                ' that is not a number throws, which shows the message and stops the save.
                ' Example: "" becomes -1 and " 2.5 " becomes 2.5 where the decimal separator is a
                ' point.
                If IsDBNull(txtPlanned_time.Text) Or txtPlanned_time.Text = "" Then
                    db_planned_time = -1
                Else
                    Try
                        db_planned_time = txtPlanned_time.Text.Trim
                    Catch ex As Exception
                        MsgBox(tlFensavo.Tl(5891)) 'Ogiltig input för planerad tid.
                        Return False
                    End Try
                End If

                ' Same rule as planned time: empty becomes -1, and text that is not a number shows
                ' the message and returns False.
                If IsDBNull(txtPlanned_cost.Text) Or txtPlanned_cost.Text = "" Then
                    db_planned_cost = -1
                Else
                    Try
                        db_planned_cost = txtPlanned_cost.Text.Trim
                    Catch ex As Exception
                        MsgBox(tlFensavo.Tl(5893)) 'Ogiltig input för planerad kostnad.
                        Return False
                    End Try
                End If
                ' The owner sent is the value of the selected owner item, the user picked in
                ' cmbOwner.
                str_owner = DirectCast(cmbOwner.SelectedItem, TextToValue).value
                ' Visual Basic's string comparison treats Nothing and "" as equal, so a cleared
                ' comment in either form is sent as "".
                str_planned_comment = memPlanned_comment.EditValue
                If (str_planned_comment = Nothing) Then
                    str_planned_comment = ""
                End If

                If IsDBNull(txtReal_time.Text) Or txtReal_time.Text = "" Then
                    db_real_time = -1
                Else
                    Try
                        ' Unlike the other three numbers, real time goes through StringToDouble.
                        ' An exception from it stops the save in the same way.
                        db_real_time = StringToDouble(txtReal_time.Text.Trim)
                    Catch ex As Exception
                        MsgBox(tlFensavo.Tl(5895)) 'Ogiltig input för verklig tid.
                        Return False
                    End Try
                End If

                ' Same rule again: empty becomes -1, and unconvertible text shows the message and
                ' returns False.
                If IsDBNull(txtReal_cost.Text) Or txtReal_cost.Text = "" Then
                    db_real_cost = -1
                Else
                    Try
                        db_real_cost = txtReal_cost.Text.Trim
                    Catch ex As Exception
                        MsgBox(tlFensavo.Tl(5894)) 'Ogiltig input för verklig kostnad.
                        Return False
                    End Try
                End If

                ' The slider value and the Finished flag are sent as two separate values. The two
                ' event handlers keep Finished checked exactly when the slider is at 100.
                int_status = tbcStatus.Value
                bln_finished = cbxFinished.Checked
                str_finished_comment = memFinished_comment.EditValue
                If (str_finished_comment = Nothing) Then
                    str_finished_comment = ""
                End If

                If update Then
                    ' Sends the same fields as a new save, plus intRecord_no, which is set only in
                    ' btnEdit_Click and put back to 0 by clear_input.
                    If Not objws.fensavo_update_improvements(StrCompany_id, StrCompany_key, intRecord_no, str_date, str_description, str_department, str_zone, str_category, str_machine_id, str_tool_id, str_part_no, bol_availability_improvement, bol_performance_improvement, bol_quality_improvement, usFensavo.Username, dat_planned_finished, db_planned_time, db_planned_cost, str_owner, str_planned_comment, dat_finished_date, db_real_time, db_real_cost, int_status, bln_finished, str_finished_comment) Then
                        MsgBox(tlFensavo.Tl(3305) & ".", MsgBoxStyle.Exclamation, tlFensavo.Tl(3301))
                        Return False
                    End If
                Else
                    ' The new record carries the current user's name, just as the update call
                    ' does.
                    If Not objws.fensavo_save_new_improvement(StrCompany_id, StrCompany_key, str_date, str_description, str_department, str_zone, str_category, str_machine_id, str_tool_id, str_part_no, bol_availability_improvement, bol_performance_improvement, bol_quality_improvement, usFensavo.Username, dat_planned_finished, db_planned_time, db_planned_cost, str_owner, str_planned_comment, dat_finished_date, db_real_time, db_real_cost, int_status, bln_finished, str_finished_comment) Then
                        MsgBox(tlFensavo.Tl(3306) & ".", MsgBoxStyle.Exclamation, tlFensavo.Tl(3301))
                        Return False
                    End If
                End If

                Return True
            End If
        Catch ex As Exception
            ' Reached for anything thrown outside the inner conversion Try blocks, such as a
            ' failed combo cast or an exception from the service call.
            logg("Exception in frmImprovements - save_improvement, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            MsgBox(tlFensavo.Tl(3307) & ". " & tlFensavo.Tl(2381) & ".", MsgBoxStyle.Critical, tlFensavo.Tl(3301))
        End Try
        Return False
    End Function

    ''' <summary>
    ''' Puts every input back to its start value after a successful save or update. Setting the
    ''' slider to 0 fires tbcStatus_EditValueChanged, which unchecks Finished. Example: slider at
    ''' 100 with Finished checked; the slider goes to 0, Finished is unchecked, and CheckedChanged
    ''' then sees 0 rather than 100 and leaves the slider there.
    ''' </summary>
    Private Sub clear_input()
        cbxAvailability_improvement.Checked = False
        ' Under TextToId.Equals the empty string equals the Id of the placeholder item each lookup
        ' list starts with.
        cbxCategory.SelectedItem = ""
        cbxDepartment.SelectedItem = ""
        cbxMachines.SelectedItem = ""
        cbxPerformance_improvement.Checked = False
        cbxQuality_improvement.Checked = False
        cbxTools.SelectedItem = ""
        cbxZone.SelectedItem = ""

        memDescription.Text = ""
        txtPart_no.Text = ""

        deDate.EditValue = Now

        '~ plannerad --------------
        dePlanned_finished.DateTime = Now
        txtPlanned_time.Text = ""
        txtPlanned_cost.Text = ""
        ' Index 0 is the owner placeholder once bgwLoad_input_data_RunWorkerCompleted has filled
        ' the list.
        cmbOwner.SelectedIndex = 0
        memPlanned_comment.EditValue = ""

        '~ färdigställd
        deFinished_date.DateTime = Now
        txtReal_time.Text = ""
        txtReal_cost.Text = ""
        tbcStatus.Value = 0
        cbxFinished.Checked = False
        memFinished_comment.EditValue = ""
        ' The cleared form edits no record, so a later Update writes none of the earlier ones.
        intRecord_no = 0


    End Sub

    Private Function validate_input() As Boolean
        Return True
    End Function

    ''' <summary>
    ''' Six service calls run one after another on the worker thread. The first one that throws
    ''' stops the rest, and their datasets keep their earlier value. Department, zone and category
    ''' all come from the same list call, with the selectors 1, 2 and 3.
    ''' </summary>
    Private Sub bgwLoad_input_data_DoWork(sender As Object, e As DoWorkEventArgs) Handles bgwLoad_input_data.DoWork
        Try
            dsMachines = objws.fensavo_get_machine_list_3_0(StrCompany_id, StrCompany_key)
            dsDepartment = objws.fensavo_get_dep_list(StrCompany_id, StrCompany_key, 1)
            dsZone = objws.fensavo_get_dep_list(StrCompany_id, StrCompany_key, 2)
            dsCategory = objws.fensavo_get_dep_list(StrCompany_id, StrCompany_key, 3)
            dsTools = objws.fensavo_get_tools(StrCompany_id, StrCompany_key)
            dsOwners = objwsAdmin.fensavo_get_users_3_0_N(StrCompany_id, StrCompany_key)
        Catch ex As Exception
            logg("Exception in frmImprovements - bgwLoad_input_data_DoWork, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds each lookup combo: clear it, add a placeholder item, then add one TextToId for
    ''' every row whose id and text are both non-null. Rows missing either value are skipped.
    ''' BeginUpdate and EndUpdate keep the list from redrawing for each item. A dataset that
    ''' ds_is_valid rejects leaves only the placeholder.
    ''' </summary>
    Private Sub bgwLoad_input_data_RunWorkerCompleted(sender As Object, e As RunWorkerCompletedEventArgs) Handles bgwLoad_input_data.RunWorkerCompleted
        Try

            '~ Datakällor
            Dim cbxi As ComboBoxItemCollection = cbxMachines.Properties.Items
            cbxi.BeginUpdate()
            cbxi.Clear()

            cbxi.Add(New TextToId("<" & tlFensavo.Tl(570) & ">", ""))
            If ds_is_valid(dsMachines) Then
                For Each row As DataRow In dsMachines.Tables(0).Rows
                    If Not IsDBNull(row.Item("object_no")) And Not IsDBNull(row.Item("object_description")) Then
                        ' The combo shows object_description, and save_improvement sends
                        ' object_no.
                        cbxi.Add(New TextToId(row.Item("object_description"), row.Item("object_no")))
                    End If
                Next
            End If
            cbxi.EndUpdate()
            cbxMachines.SelectedItem = ""

            cbxi = cbxDepartment.Properties.Items
            cbxi.BeginUpdate()
            cbxi.Clear()

            cbxi.Add(New TextToId("<" & tlFensavo.Tl(570) & ">", ""))
            If ds_is_valid(dsDepartment) Then
                For Each row As DataRow In dsDepartment.Tables(0).Rows
                    If Not IsDBNull(row.Item("description")) And Not IsDBNull(row.Item("code")) Then
                        cbxi.Add(New TextToId(row.Item("description"), row.Item("code")))
                    End If
                Next
            End If
            cbxi.EndUpdate()
            cbxDepartment.SelectedItem = ""

            cbxi = cbxZone.Properties.Items
            cbxi.BeginUpdate()
            cbxi.Clear()

            cbxi.Add(New TextToId("<" & tlFensavo.Tl(570) & ">", ""))
            If ds_is_valid(dsZone) Then
                For Each row As DataRow In dsZone.Tables(0).Rows
                    If Not IsDBNull(row.Item("description")) And Not IsDBNull(row.Item("code")) Then
                        cbxi.Add(New TextToId(row.Item("description"), row.Item("code")))
                    End If
                Next
            End If
            cbxi.EndUpdate()
            cbxZone.SelectedItem = ""

            cbxi = cbxCategory.Properties.Items
            cbxi.BeginUpdate()
            cbxi.Clear()

            cbxi.Add(New TextToId("<" & tlFensavo.Tl(570) & ">", ""))
            If ds_is_valid(dsCategory) Then
                For Each row As DataRow In dsCategory.Tables(0).Rows
                    If Not IsDBNull(row.Item("description")) And Not IsDBNull(row.Item("code")) Then
                        cbxi.Add(New TextToId(row.Item("description"), row.Item("code")))
                    End If
                Next
            End If
            cbxi.EndUpdate()
            cbxCategory.SelectedItem = ""

            cbxi = cbxTools.Properties.Items
            cbxi.BeginUpdate()
            cbxi.Clear()

            cbxi.Add(New TextToId("<" & tlFensavo.Tl(570) & ">", ""))
            If ds_is_valid(dsTools) Then
                For Each row As DataRow In dsTools.Tables(0).Rows
                    If Not IsDBNull(row.Item("tool_id")) And Not IsDBNull(row.Item("tool_description")) Then
                        cbxi.Add(New TextToId(row.Item("tool_description"), row.Item("tool_id")))
                    End If
                Next
            End If
            cbxi.EndUpdate()
            cbxTools.SelectedItem = ""

            ' The owner placeholder is added only when dsOwners passes ds_is_valid. First and last
            ' names are trimmed and joined with one space, so " first " and "last " become "first
            ' last".
            If ds_is_valid(dsOwners) Then
                cmbOwner.Properties.Items.Add(New TextToValue("", "<" & tlFensavo.Tl(580) & ">"))
                For Each dr As DataRow In dsOwners.Tables(0).Rows
                    If Not IsDBNull(dr.Item("username")) And Not IsDBNull(dr.Item("first_name")) And Not IsDBNull(dr.Item("last_name")) Then
                        Dim firstname As String = dr.Item("first_name")
                        Dim lastname As String = dr.Item("last_name")
                        firstname = firstname.Trim
                        lastname = lastname.Trim
                        cmbOwner.Properties.Items.Add(New TextToValue(dr.Item("username"), firstname & " " & lastname))
                    End If
                Next
                cmbOwner.SelectedIndex = 0
            End If

            ' Both dates start at Now, as clear_input also sets them.
            dePlanned_finished.DateTime = Now
            deFinished_date.DateTime = Now

        Catch ex As Exception
            logg("Exceptino in frmImprovements - bgwLoad_input_data_RunWorkerCompleted, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' If a load is already running, this call does nothing. A reload asked for during it, such as
    ''' right after a save, is dropped, and the grid shows whatever the running load fetched.
    ''' </summary>
    Private Sub load_improvements()
        If Not bgwLoad_improvements.IsBusy Then
            bgwLoad_improvements.RunWorkerAsync()
        End If
    End Sub

    ''' <summary>
    ''' Called only from the constructor. The IsBusy check keeps RunWorkerAsync from being called on
    ''' a worker that is still running.
    ''' </summary>
    Private Sub load_checklists()
        If Not bgwLoad_input_data.IsBusy Then
            bgwLoad_input_data.RunWorkerAsync()
        End If
    End Sub

    ''' <summary>
    ''' Copies the selected grid row into the inputs and keeps its record_no for btnUpdate_Click.
    ''' IIf evaluates both branches, so each cell is read twice. A DBNull cell gets the fallback
    ''' named in its line instead.
    ''' </summary>
    Private Sub btnEdit_Click(sender As Object, e As EventArgs) Handles btnEdit.Click
        Try
            If gvImprovements.SelectedRowsCount = 0 Then
                MsgBox(tlFensavo.Tl(2407) & ".", MsgBoxStyle.Information, tlFensavo.Tl(3301))
                Exit Sub
            Else

                ' With several rows selected, only the first selected handle is used.
                Dim int_row_handle As Integer = gvImprovements.GetSelectedRows(0)
                intRecord_no = gvImprovements.GetRowCellValue(int_row_handle, "record_no")
                memDescription.Text = IIf(IsDBNull(gvImprovements.GetRowCellValue(int_row_handle, "improvement_description")), "", gvImprovements.GetRowCellValue(int_row_handle, "improvement_description"))
                ' A null date assigns Nothing, which sets the default DateTime value.
                deDate.DateTime = IIf(IsDBNull(gvImprovements.GetRowCellValue(int_row_handle, "improvement_date")), Nothing, gvImprovements.GetRowCellValue(int_row_handle, "improvement_date"))
                ' Id strings are assigned here and are matched to the combo item whose Id equals
                ' them through TextToId.Equals.
                cbxDepartment.SelectedItem = IIf(IsDBNull(gvImprovements.GetRowCellValue(int_row_handle, "department")), "", gvImprovements.GetRowCellValue(int_row_handle, "department"))
                cbxZone.SelectedItem = IIf(IsDBNull(gvImprovements.GetRowCellValue(int_row_handle, "zone")), "", gvImprovements.GetRowCellValue(int_row_handle, "zone"))
                cbxCategory.SelectedItem = IIf(IsDBNull(gvImprovements.GetRowCellValue(int_row_handle, "category")), "", gvImprovements.GetRowCellValue(int_row_handle, "category"))
                cbxMachines.SelectedItem = IIf(IsDBNull(gvImprovements.GetRowCellValue(int_row_handle, "machine_id")), "", gvImprovements.GetRowCellValue(int_row_handle, "machine_id"))
                cbxTools.SelectedItem = IIf(IsDBNull(gvImprovements.GetRowCellValue(int_row_handle, "tool_id")), "", gvImprovements.GetRowCellValue(int_row_handle, "tool_id"))
                txtPart_no.Text = IIf(IsDBNull(gvImprovements.GetRowCellValue(int_row_handle, "part_no")), "", gvImprovements.GetRowCellValue(int_row_handle, "part_no"))
                cbxAvailability_improvement.Checked = IIf(IsDBNull(gvImprovements.GetRowCellValue(int_row_handle, "availability_improvement")), False, gvImprovements.GetRowCellValue(int_row_handle, "availability_improvement"))
                cbxPerformance_improvement.Checked = IIf(IsDBNull(gvImprovements.GetRowCellValue(int_row_handle, "performance_improvement")), False, gvImprovements.GetRowCellValue(int_row_handle, "performance_improvement"))
                cbxQuality_improvement.Checked = IIf(IsDBNull(gvImprovements.GetRowCellValue(int_row_handle, "quality_improvement")), False, gvImprovements.GetRowCellValue(int_row_handle, "quality_improvement"))

                '~ plannerad ---------- 
                dePlanned_finished.DateTime = IIf(IsDBNull(gvImprovements.GetRowCellValue(int_row_handle, "planned_finished")), Now, gvImprovements.GetRowCellValue(int_row_handle, "planned_finished"))
                txtPlanned_time.Text = IIf(IsDBNull(gvImprovements.GetRowCellValue(int_row_handle, "planned_time")), "", gvImprovements.GetRowCellValue(int_row_handle, "planned_time"))
                txtPlanned_cost.Text = IIf(IsDBNull(gvImprovements.GetRowCellValue(int_row_handle, "planned_cost")), "", gvImprovements.GetRowCellValue(int_row_handle, "planned_cost"))
                memPlanned_comment.EditValue = IIf(IsDBNull(gvImprovements.GetRowCellValue(int_row_handle, "planned_comment")), "", gvImprovements.GetRowCellValue(int_row_handle, "planned_comment"))
                cmbOwner.SelectedItem = IIf(IsDBNull(gvImprovements.GetRowCellValue(int_row_handle, "owner")), "", gvImprovements.GetRowCellValue(int_row_handle, "owner"))

                '~ färdigställd
                deFinished_date.DateTime = IIf(IsDBNull(gvImprovements.GetRowCellValue(int_row_handle, "finished_date")), Now, gvImprovements.GetRowCellValue(int_row_handle, "finished_date"))
                txtReal_time.Text = IIf(IsDBNull(gvImprovements.GetRowCellValue(int_row_handle, "real_time")), "", gvImprovements.GetRowCellValue(int_row_handle, "real_time"))
                txtReal_cost.Text = IIf(IsDBNull(gvImprovements.GetRowCellValue(int_row_handle, "real_cost")), "", gvImprovements.GetRowCellValue(int_row_handle, "real_cost"))
                ' Setting the slider fires tbcStatus_EditValueChanged, which sets Finished from
                ' the new value. The stored finished flag is applied on the next line, after that.
                tbcStatus.Value = IIf(IsDBNull(gvImprovements.GetRowCellValue(int_row_handle, "status")), 0, gvImprovements.GetRowCellValue(int_row_handle, "status"))
                cbxFinished.Checked = IIf(IsDBNull(gvImprovements.GetRowCellValue(int_row_handle, "finished")), False, gvImprovements.GetRowCellValue(int_row_handle, "finished"))
                memFinished_comment.EditValue = IIf(IsDBNull(gvImprovements.GetRowCellValue(int_row_handle, "finished_comment")), "", gvImprovements.GetRowCellValue(int_row_handle, "finished_comment"))

                ' Turns the -1 written by save_improvement back into an empty box. The text is
                ' compared with -1 as a number, so "-1" becomes empty and any other number stays.
                ' Text that cannot be converted throws, and the Catch ends the copy there.
                If (txtPlanned_time.Text <> "" AndAlso txtPlanned_time.Text = -1) Then
                    txtPlanned_time.Text = ""
                End If

                If (txtPlanned_cost.Text <> "" AndAlso txtPlanned_cost.Text = -1) Then
                    txtPlanned_cost.Text = ""
                End If

                If (txtReal_time.Text <> "" AndAlso txtReal_time.Text = -1) Then
                    txtReal_time.Text = ""
                End If

                If (txtReal_cost.Text <> "" AndAlso txtReal_cost.Text = -1) Then
                    txtReal_cost.Text = ""
                End If

            End If
        Catch ex As Exception
            logg("Exception in frmImprovements - btnEdit_Click, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Same flow as btnSave_Click, but save_improvement(True) updates the record whose number
    ''' btnEdit_Click stored in intRecord_no.
    ''' </summary>
    Private Sub btnUpdate_Click(sender As Object, e As EventArgs) Handles btnUpdate.Click
        If save_improvement(True) Then
            load_improvements()
            clear_input()
        End If
    End Sub

    ''' <summary>
    ''' Deletes the first selected row on click and reloads the list only when the service reports
    ''' success. The inputs are left as they are.
    ''' </summary>
    Private Sub btnDelete_Click(sender As Object, e As EventArgs) Handles btnDelete.Click
        Try
            If gvImprovements.SelectedRowsCount = 0 Then
                MsgBox(tlFensavo.Tl(2406) & ".", MsgBoxStyle.Information, tlFensavo.Tl(3301))
                Exit Sub
            Else

                Dim int_row_handle As Integer = gvImprovements.GetSelectedRows(0)
                ' The record to delete; the one Edit chose for Update stays as it is.
                Dim intDelete_record_no As Integer = gvImprovements.GetRowCellValue(int_row_handle, "record_no")

                If Not objws.fensavo_delete_improvements(StrCompany_id, StrCompany_key, intDelete_record_no, usFensavo.Username) Then
                    MsgBox(tlFensavo.Tl(3308) & ".", MsgBoxStyle.Exclamation, tlFensavo.Tl(3301))
                Else
                    load_improvements()
                End If
            End If
        Catch ex As Exception
            logg("Exception in frmImprovements - btnDelete_Click, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            MsgBox(tlFensavo.Tl(3308) & ". " & tlFensavo.Tl(2381) & ".", MsgBoxStyle.Critical, tlFensavo.Tl(3301))
        End Try
    End Sub

    ''' <summary>
    ''' Gives the three long-text columns a read-only, word-wrapping memo editor and turns on
    ''' RowAutoHeight, so rows grow to show the whole text. An exception, for example from a column
    ''' that is not in the view, stops the remaining assignments and is only logged.
    ''' </summary>
    Private Sub add_multiline()
        Try
            Dim text As New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit
            With text
                .ReadOnly = True
                .AutoHeight = True
                .Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
            End With
            gcImprovements.RepositoryItems.Add(text)
            gvImprovements.Columns("improvement_description").ColumnEdit = text
            gvImprovements.OptionsView.RowAutoHeight = True

            Dim pl_comment As New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit
            With pl_comment
                .ReadOnly = True
                .AutoHeight = True
                .Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
            End With
            gcImprovements.RepositoryItems.Add(pl_comment)
            gvImprovements.Columns("planned_comment").ColumnEdit = pl_comment
            gvImprovements.OptionsView.RowAutoHeight = True

            Dim fi_comment As New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit
            With fi_comment
                .ReadOnly = True
                .AutoHeight = True
                .Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
            End With
            gcImprovements.RepositoryItems.Add(fi_comment)
            gvImprovements.Columns("finished_comment").ColumnEdit = fi_comment
            gvImprovements.OptionsView.RowAutoHeight = True


        Catch ex As Exception
            logg("Exception in frmImprovements - add_multiline, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Captions each column from ttTranslate by field name, and shows improvement_date in the "g"
    ''' format (the current culture's short date plus short time). It hides record_no and
    ''' company_id, which stay in the bound data for btnEdit_Click and btnDelete_Click to read.
    ''' </summary>
    Private Sub adjust_table()
        Try
            For Each column As DevExpress.XtraGrid.Columns.GridColumn In gvImprovements.Columns
                column.Caption = ttTranslate.translate(column.FieldName)
                If (column.FieldName = "improvement_date") Then
                    column.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
                    column.DisplayFormat.FormatString = "g"
                End If

                If (column.FieldName = "record_no") Then
                    column.Visible = False
                End If

                If (column.FieldName = "company_id") Then
                    column.Visible = False
                End If

            Next
        Catch ex As Exception
            logg("Exception in frmImprovements - translate_tables, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub


    ''' <summary>
    ''' Calls the handler's load_settings, then applies the layout file named by
    ''' usFensavo.Overview_xml_filename if it exists. Without that file, every column is hidden and
    ''' the customization window opens so the user can pick columns. It then best-fits the columns,
    ''' turns off auto width so the fitted widths stay, and translates the captions again. Because
    ''' it runs after adjust_table, the layout's column state is applied on top of what adjust_table
    ''' set.
    ''' </summary>
    Sub restore_xml_settings(ByRef gcTable As DevExpress.XtraGrid.GridControl, ByRef lhLayout_handler As Layout_Handler)
        Try
            If gcTable IsNot Nothing AndAlso lhLayout_handler IsNot Nothing Then
                lhLayout_handler.load_settings()
            End If

            If My.Computer.FileSystem.FileExists(usFensavo.Overview_xml_filename) Then
                gcTable.MainView.RestoreLayoutFromXml(usFensavo.Overview_xml_filename)
            Else
                Dim gv As DevExpress.XtraGrid.Views.Grid.GridView
                gv = gcTable.ViewCollection(0)
                For Each c As DevExpress.XtraGrid.Columns.GridColumn In gv.Columns
                    c.Visible = False
                Next
                gv.ShowCustomization()
            End If

            Dim view1 As DevExpress.XtraGrid.Views.Grid.GridView = gcTable.ViewCollection(0)
            view1.BestFitColumns()
            view1.OptionsView.ColumnAutoWidth = False


            For Each c As DevExpress.XtraGrid.Columns.GridColumn In view1.Columns
                c.Caption = ttTranslate.translate(c.FieldName)
            Next
        Catch ex As Exception
            logg("Errors occurred in frmImprovements - restore_xml_settings message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Keeps Finished checked exactly when the slider is at 100, and writes the percentage into the
    ''' status label for 25, 50 and 75. At 0 and 100 the label shows no number, and any other value
    ''' leaves the label as it was. Example: 50 gives "Status (50%)" and unchecks Finished.
    ''' </summary>
    Private Sub tbcStatus_EditValueChanged(sender As Object, e As EventArgs) Handles tbcStatus.EditValueChanged
        Try
            If tbcStatus.Value = 100 Then
                cbxFinished.Checked = True
            Else
                cbxFinished.Checked = False
            End If

            Select Case tbcStatus.Value
                Case 0
                    lblStatus.Text = "Status (%)"
                Case 25
                    lblStatus.Text = "Status (" & tbcStatus.Value & "%)"
                Case 50
                    lblStatus.Text = "Status (" & tbcStatus.Value & "%)"
                Case 75
                    lblStatus.Text = "Status (" & tbcStatus.Value & "%)"
                Case 100
                    lblStatus.Text = "Status (%)"
            End Select

        Catch ex As Exception
            logg("Errors occurred in frmImprovements - tbcStatus_EditValueChanged message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' This handler and tbcStatus_EditValueChanged set each other's control, so a change in one
    ''' re-enters the other. Checking keeps the current slider position in status before moving the
    ''' slider to 100, and unchecking while the slider is at 100 moves it back to that kept position.
    ''' </summary>
    Private Sub cbxFinished_CheckedChanged(sender As Object, e As EventArgs) Handles cbxFinished.CheckedChanged
        Try
            If cbxFinished.Checked = True Then
                status = tbcStatus.Value
                tbcStatus.Value = 100
            ElseIf tbcStatus.Value = 100 Then
                tbcStatus.Value = status
            End If
        Catch ex As Exception
            logg("Errors occurred in frmImprovements - cbxFinished_CheckedChanged message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

End Class
