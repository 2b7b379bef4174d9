' Lists saved report settings in a DevExpress grid and lets the user load one into the edit
' fields, save the edited values back, delete it, or ask for it to run now. The constructor first
' builds dict, which maps report identities to translated report names. The Load event then calls
' load_form, which fills the grid, the schedule, message group and printer combos, the label
' captions and the saved grid layout. LoadGridControl reads dict, so dict must be filled first.
' btnEdit_Click stores the chosen record number, XML and report name in fields, and
' btnUpdate_Click sends those fields back together with the edited values. Each combo holds
' TextToValue items whose value is the stored key, and select_by_value maps stored keys back to
' items.
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraEditors.Repository 'Used for including images in grid
Imports DevExpress.XtraGrid.Columns
Imports System.IO

Public Class ucAdmin_report_settings
    ''' <summary>
    ''' Looked up by field name to give grid column captions; load_form loads it before the grid is
    ''' built.
    ''' </summary>
    Dim ttTranslate As New Translate_Tables
    Private WithEvents DataManager As clsDataManager = usFensavo.dataManager
    Private dictDataManagerObjects As New Dictionary(Of String, clsDataObjectContainer)
    ''' <summary>
    ''' Created at the end of load_form, so it is Nothing during the first LoadGridControl call and
    ''' set for every later reload.
    ''' </summary>
    Private WithEvents lhReport_settings_layout_handler As Layout_Handler
    ''' <summary>
    ''' Record number of the row last picked by Edit or Delete. btnUpdate saves to this
    ''' record.
    ''' </summary>
    Private intRecord_no As Integer
    Private dictSchedule_options As Dictionary(Of String, String)
    Dim imageRepository As New RepositoryItemPictureEdit
    Private ds As DataSet
    ''' <summary>
    ''' Maps a report identity to its translated name, filled once in the constructor;
    ''' LoadGridControl uses it for the translated_report column.
    ''' </summary>
    Private dict As New Dictionary(Of String, String)
    Private dset As DataSet
    Private dr As DataRow
    ''' <summary>
    ''' When False, LoadGridControl keeps only rows whose user_name equals the logged-in user.
    ''' </summary>
    Private show_all_users As Boolean
    ''' <summary>
    ''' Hidden xml_data and report_name of the row last loaded by Edit; these cannot be edited on
    ''' the form, so btnUpdate_Click sends them back unchanged.
    ''' </summary>
    Private selectedXml As String
    Private selectedReportName As String

    ''' <summary>
    ''' show_all_users is stored before anything else runs, and dict is filled here, before the Load
    ''' event, so it is ready when LoadGridControl first reads it.
    ''' </summary>
    Public Sub New(show_all_users As Boolean)
        Me.show_all_users = show_all_users
        InitializeComponent()
        load_unbound_column_data()
    End Sub

#Region "Methods"
    ''' <summary>
    ''' The order matters: translations load before the grid so captions can be translated, and the
    ''' layout handler comes last so its load_settings call applies the stored layout to the filled
    ''' grid.
    ''' </summary>
    Public Sub load_form()
        ttTranslate.load_translation()
        LoadGridControl()
        load_schedule_options()
        translate_form()
        load_message_groups()
        load_printers()
        lhReport_settings_layout_handler = New Layout_Handler(gcReport_settings)
        ' The layout is stored per user under the "admin_report_settings" function name.
        lhReport_settings_layout_handler.Owner = usFensavo.Username
        lhReport_settings_layout_handler.function_name = "admin_report_settings"
        lhReport_settings_layout_handler.custom_overview_menu_name = "table"
        lhReport_settings_layout_handler.load_settings()
    End Sub

    ''' <summary>
    ''' Fills cmbPrinter with a placeholder item whose value is empty, then one item per printer,
    ''' shown as "number: name" with the number as value; a row with printer_no 3 and name Office
    ''' becomes "3: Office" with value "3".
    ''' </summary>
    Private Sub load_printers()
        Try
            Dim ds As DataSet = objws.fensavo_get_printer(StrCompany_id, StrCompany_key)
            If Not ds Is Nothing AndAlso ds.Tables.Count > 0 Then

                Dim strPrinter_no As String
                Dim strPrinter_name As String

                ' The empty-valued first item is what select_by_value falls back to when a stored
                ' printer is empty or no longer listed.
                cmbPrinter.Properties.Items.Add(New TextToValue("", tlFensavo.Tl(6325)))

                For Each dr As DataRow In ds.Tables(0).Rows
                    strPrinter_no = IIf(IsDBNull(dr.Item("printer_no")), "", dr.Item("printer_no"))
                    strPrinter_name = IIf(IsDBNull(dr.Item("printer_name")), "", dr.Item("printer_name"))
                    ' Rows that lack either a number or a name get no item.
                    If Not String.IsNullOrEmpty(strPrinter_no) AndAlso Not String.IsNullOrEmpty(strPrinter_name) Then
                        cmbPrinter.Properties.Items.Add(New TextToValue(strPrinter_no, strPrinter_no & ": " & strPrinter_name))
                    End If
                Next

                ' Selects the placeholder item.
                If cmbPrinter.Properties.Items.Count > 0 Then cmbPrinter.SelectedIndex = 0
            End If
        Catch ex As Exception
            logg("Exception in frmReport_settings - load_printers, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Fetches all report settings and adds a translated_report column filled from dict. It binds
    ''' either the whole table or only the current user's rows, then hides the internal columns,
    ''' sets captions and date formats, and fits column widths. Errors are logged, and the saved
    ''' layout is reapplied afterwards in a separate Try, so it is reapplied even if loading failed.
    ''' </summary>
    Private Sub LoadGridControl()
        Try
            Dim dsInternalReports As DataSet = objwsAdmin.fensavo_get_report_settings(StrCompany_id, StrCompany_key)
            Dim ds_tables As New DataSet
            If Not dsInternalReports Is Nothing AndAlso dsInternalReports.Tables.Count > 0 Then
                ' The column is added only when the returned table lacks it, because adding a
                ' column name that already exists throws.
                If Not dsInternalReports.Tables(0).Columns.Contains("translated_report") Then
                    dsInternalReports.Tables(0).Columns.Add("translated_report")
                End If
                For Each dr As DataRow In dsInternalReports.Tables(0).Rows
                    Dim strBaseReportIdentity As String
                    ' Keys are matched against the trimmed report_name; rows with no entry in dict
                    ' keep DBNull in translated_report.
                    strBaseReportIdentity = Trim(dr.Item("report_name"))
                    If dict.ContainsKey(strBaseReportIdentity) Then
                        dr("translated_report") = dict.Item(strBaseReportIdentity)
                    End If
                Next

                If Not dsInternalReports Is Nothing And dsInternalReports.Tables.Count > 0 Then
                    If show_all_users Then
                        gcReport_settings.DataSource = dsInternalReports.Tables(0)
                    Else 'only show the specific user report settings
                        Dim tblTemp As New DataTable
                        ' Clone copies only the schema; matching rows are then added by value
                        ' through ItemArray, so the grid shows a copy, not the fetched table.
                        tblTemp = dsInternalReports.Tables(0).Clone
                        For Each dr As DataRow In dsInternalReports.Tables(0).Rows
                            ' A null user_name is skipped before the comparison, so unowned rows
                            ' are never shown in the per-user view.
                            If Not IsDBNull(dr.Item("user_name")) AndAlso
                                dr.Item("user_name") = usFensavo.Username Then
                                tblTemp.Rows.Add(dr.ItemArray)
                            End If
                        Next
                        gcReport_settings.DataSource = tblTemp
                    End If

                    ' These columns stay in the data for Edit and Send to read, but they are
                    ' hidden from view.
                    For Each Col As GridColumn In gvReport_settings.Columns
                        If Col.FieldName = "record_no" Then Col.Visible = False
                        If Col.FieldName = "company_id" Then Col.Visible = False
                        If Col.FieldName = "report_name" Then Col.Visible = False
                        If Col.FieldName = "xml_data" Then Col.Visible = False
                        If Col.FieldName = "run_succeded" Then Col.Visible = False
                        If Col.FieldName = "custom_xml" Then Col.Visible = False
                        If Col.FieldName = "use_printer_name" Then Col.Visible = False
                        If Col.FieldName = "scheduled_printer_name" Then Col.Visible = False
                        Col.Caption = ttTranslate.translate(Col.FieldName)
                        ' translated_report takes the caption of report_name, which it replaces on
                        ' screen, and moves to visible position 2.
                        If Col.FieldName = "translated_report" Then Col.Caption = ttTranslate.translate("report_name")
                        If Col.FieldName = "translated_report" Then Col.VisibleIndex = 2

                        'Format date columns
                        If Col.FieldName = "next_report_run" Or
                            Col.FieldName = "most_recently_generated" Then
                            ' "G" shows the general date plus long time of the current culture.
                            Col.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
                            Col.DisplayFormat.FormatString = "G"
                        End If
                    Next
                    logg("5", Nothing, "yyyy-MM-dd HH:mm:ss", "")
                    gvReport_settings.BestFitColumns()
                    ' Turning auto width off after BestFitColumns keeps the fitted widths and lets
                    ' the grid scroll sideways rather than squeeze the columns.
                    gvReport_settings.OptionsView.ColumnAutoWidth = False

                Else
                    gcReport_settings.DataSource = Nothing
                End If
            End If
        Catch ex As Exception
            logg("Exception in ucAdmin_report_settings - LoadGridControl, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try

        'Call-back to the layout handler to apply the settings
        Try
            If Not lhReport_settings_layout_handler Is Nothing Then
                ' Reapplies the stored layout after a rebind; on the first call from load_form the
                ' handler is still Nothing, so this step is skipped.
                lhReport_settings_layout_handler.load_settings_to_grid(False)
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Resets the edit fields to their defaults after a save. intRecord_no, selectedXml and
    ''' selectedReportName keep their values, so a later Update still targets the last edited
    ''' record.
    ''' </summary>
    Private Sub clear_form()
        Try
            txtUser.Text = ""
            cmbPrinter.SelectedIndex = 0
            ceAvailable_for_all.Checked = False
            txtEmail.Text = ""
            txtFolder.Text = ""
            txtFile_name.Text = ""
            seCopies.Value = 0.0
            txtSetting_name.Text = ""
            ' Index 0 is the "none" schedule entry.
            If cmbSchedule_type.Properties.Items.Count >= 1 Then cmbSchedule_type.SelectedIndex = 0
            teSchedule_time.EditValue = "00:00:00"
            ceQuick_report.Checked = False
            ceOwn_data.Checked = False
            ceIn_etouch.Checked = False
            ceSave_to_archive.Checked = False
            ceTo_printer.Checked = False
            ' Resets the archive days to 1, the same default Edit uses when archive_days is null.
            seSave_to_archive_days.Value = 1
            If Me.cmbMessage_group.Properties.Items.Count > 0 Then cmbMessage_group.SelectedIndex = 0
            teNext_report_will_run.EditValue = Nothing
        Catch ex As Exception
            logg("Exception in ucAdmin_report_settings - clear_form, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds cmbMessage_group with a placeholder whose value is empty, followed by one "id:
    ''' description" item per group; btnUpdate_Click treats index 0 as no group.
    ''' </summary>
    Private Sub load_message_groups()
        Try
            Dim ds As DataSet = objwsAdmin.fensavo_get_message_group(StrCompany_id, StrCompany_key)
            If Not ds Is Nothing AndAlso ds.Tables.Count > 0 Then
                ' The items are cleared first, so a repeated call does not duplicate entries.
                Me.cmbMessage_group.Properties.Items.Clear()
                cmbMessage_group.Properties.Items.Add(New TextToValue("", "<" & tlFensavo.Tl(580) & ">"))
                For Each dr As DataRow In ds.Tables(0).Rows
                    Dim strGroup_id = IIf(IsDBNull(dr.Item("group_id")), Nothing, dr.Item("group_id"))
                    Dim strGroup_description = IIf(IsDBNull(dr.Item("group_description")), Nothing, dr.Item("group_description"))
                    cmbMessage_group.Properties.Items.Add(New TextToValue(strGroup_id, strGroup_id + ": " + strGroup_description))
                Next
                If cmbMessage_group.Properties.Items.Count > 0 Then
                    cmbMessage_group.SelectedIndex = 0
                End If
            End If
        Catch ex As Exception
            logg("Exception in frmReport_settings - load_message_groups, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Copies the first selected grid row into the edit fields, replacing each null with a default,
    ''' such as an empty text, False, 0 copies, 1 archive day or the current time. It also remembers
    ''' record_no, xml_data and report_name for btnUpdate_Click. With no row selected, indexing the
    ''' empty selection array throws and the handler only logs it.
    ''' </summary>
    Private Sub btnEdit_Click(sender As Object, e As EventArgs) Handles btnEdit.Click
        Try
            Dim dr As DataRow = gvReport_settings.GetDataRow(gvReport_settings.GetSelectedRows(0))
            If Not dr Is Nothing Then
                intRecord_no = dr.Item("record_no")
                txtUser.Text = IIf(IsDBNull(dr.Item("user_name")), "", dr.Item("user_name"))
                txtEmail.Text = IIf(IsDBNull(dr.Item("email_address")), "", dr.Item("email_address"))
                ceAvailable_for_all.Checked = IIf(IsDBNull(dr.Item("available_for_all")), False, dr.Item("available_for_all"))
                txtFolder.Text = IIf(IsDBNull(dr.Item("folder_name")), "", dr.Item("folder_name"))
                txtFile_name.Text = IIf(IsDBNull(dr.Item("file_name")), "", dr.Item("file_name"))
                seCopies.Value = IIf(IsDBNull(dr.Item("print_pages")), 0, dr.Item("print_pages"))
                txtSetting_name.Text = IIf(IsDBNull(dr.Item("setting_name")), "", dr.Item("setting_name"))
                teSchedule_time.Time = IIf(IsDBNull(dr.Item("schedule_time")), Now(), dr.Item("schedule_time"))
                ' The next-run editor is filled only when the value converts to a date; otherwise
                ' it is blanked.
                If IsDate(dr.Item("next_report_run")) Then
                    teNext_report_will_run.Time = IIf(IsDBNull(dr.Item("next_report_run")), "", dr.Item("next_report_run"))
                Else
                    teNext_report_will_run.Text = ""
                End If
                ' Stored keys such as "daily" are mapped back to their combo items, and unknown
                ' keys fall back to the first item.
                select_by_value(cmbSchedule_type, IIf(IsDBNull(dr.Item("schedule_type")), "", dr.Item("schedule_type")))
                ceQuick_report.Checked = IIf(IsDBNull(dr.Item("quick_report")), False, dr.Item("quick_report"))
                ceSave_to_archive.Checked = IIf(IsDBNull(dr.Item("save_to_archive")), False, dr.Item("save_to_archive"))
                seSave_to_archive_days.Value = IIf(IsDBNull(dr.Item("archive_days")), 1, dr.Item("archive_days"))
                selectedXml = IIf(IsDBNull(dr.Item("xml_data")), "", dr.Item("xml_data"))
                selectedReportName = IIf(IsDBNull(dr.Item("report_name")), "", dr.Item("report_name"))
                ceTo_printer.Checked = IIf(IsDBNull(dr.Item("to_printer")), False, dr.Item("to_printer"))
                ceIn_etouch.Checked = IIf(IsDBNull(dr.Item("available_in_etouch")), False, dr.Item("available_in_etouch"))
                ceOwn_data.Checked = IIf(IsDBNull(dr.Item("use_custom_xml")), False, dr.Item("use_custom_xml"))
                Dim use_group As String = IIf(IsDBNull(dr.Item("message_group")), "", dr.Item("message_group"))
                select_by_value(cmbMessage_group, use_group)
                Dim use_printer As String = IIf(IsDBNull(dr.Item("printer")), "", dr.Item("printer"))
                select_by_value(cmbPrinter, use_printer)
            End If
        Catch ex As Exception
            logg("Exception in ucAdmin_report_settings - edit_report_settings, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Collects the form values and sends them, together with the remembered record_no, XML and
    ''' report name, as one save request. On success it reloads the grid, clears the form and shows
    ''' a confirmation; otherwise it shows a failure message.
    ''' </summary>
    Private Sub btnUpdate_Click(sender As Object, e As EventArgs) Handles btnUpdate.Click
        Try
            'Callback to update all report settings
            Dim user As String = txtUser.Text.Trim
            Dim email As String = txtEmail.Text.Trim
            ' Sends the selected item's value, which is the printer number or empty for the
            ' placeholder, not the displayed text.
            Dim printer As String = (TryCast(cmbPrinter.SelectedItem, TextToValue)).value
            Dim folder As String = txtFolder.Text.Trim
            Dim file_name As String = txtFile_name.Text.Trim
            Dim available_for_all As Boolean = ceAvailable_for_all.Checked
            Dim copies As Integer = Convert.ToInt32(seCopies.Value)
            Dim setting_name As String = txtSetting_name.Text.Trim
            Dim schedule_time As Date = teSchedule_time.Time
            Dim schedule_type As String = (TryCast(cmbSchedule_type.SelectedItem, TextToValue)).value
            Dim quick_report As Boolean = If(ceQuick_report.Checked = True, True, False)
            Dim save_to_archive As Boolean = If(ceSave_to_archive.Checked = True, True, False)
            Dim archive_days As Integer = Convert.ToInt32(seSave_to_archive_days.Value)
            Dim message_group As String = ""
            ' Index 0 is the placeholder added by load_message_groups, so it sends an empty group.
            If Me.cmbMessage_group.Properties.Items.Count > 0 Then
                If cmbMessage_group.SelectedIndex = 0 Then
                    'Send empty message group
                Else
                    message_group = (DirectCast(cmbMessage_group.SelectedItem, TextToValue)).value
                End If
            End If
            Dim next_report_will_run As String
            ' Only a value that converts to a date is sent; anything else goes as an empty string.
            If IsDate(teNext_report_will_run.EditValue) Then
                next_report_will_run = teNext_report_will_run.EditValue
            Else
                next_report_will_run = ""
            End If
            Dim json_update_report_settings = New FensavoJsonSendData(FensavoJsonFunctions.Functions.save_report_settings)
            json_update_report_settings.AddValue("username", txtUser.Text)
            json_update_report_settings.AddValue("setting_name", setting_name)
            json_update_report_settings.AddValue("report_name", selectedReportName)
            json_update_report_settings.AddValue("xml", selectedXml)
            json_update_report_settings.AddValue("schedule_type", schedule_type)
            ' The time editor's value is sent as text in "yyyy-MM-dd HH:mm:ss" form.
            json_update_report_settings.AddValue("schedule_time", schedule_time.ToString("yyyy-MM-dd HH:mm:ss"))
            json_update_report_settings.AddValue("email", email)
            ' This flag is sent as the text "True" or "False", while the other flags are added as
            ' Boolean values.
            json_update_report_settings.AddValue("available_for_all", available_for_all.ToString)
            json_update_report_settings.AddValue("quick_report", quick_report)
            json_update_report_settings.AddValue("folder", folder)
            json_update_report_settings.AddValue("file_name", file_name)
            json_update_report_settings.AddValue("to_printer", ceTo_printer.Checked)
            json_update_report_settings.AddValue("print_pages", copies)
            json_update_report_settings.AddValue("printer", printer)
            json_update_report_settings.AddValue("in_etouch", ceIn_etouch.Checked)
            json_update_report_settings.AddValue("use_custom_xml", ceOwn_data.Checked)
            json_update_report_settings.AddValue("message_group", message_group)
            json_update_report_settings.AddValue("save_to_archive", save_to_archive)
            json_update_report_settings.AddValue("archive_days", archive_days)
            ' Identifies which stored record is overwritten; it is the value set by the last Edit
            ' or Delete.
            json_update_report_settings.AddValue("record_no", intRecord_no)
            json_update_report_settings.AddValue("next_report_run", next_report_will_run)
            ' The grid and form are refreshed only when the call returns valid data.
            If json_update_report_settings.Execute.ValidReturnData() Then
                LoadGridControl()
                clear_form()
                MsgBox(tlFensavo.Tl(1992))
            Else
                MsgBox(tlFensavo.Tl(2059))
            End If
        Catch ex As Exception
            logg("Exception in ucAdmin_report_settings - update_report_settings, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' After a Yes/No confirmation, deletes the selected record by its record_no and reloads the
    ''' grid. It also overwrites intRecord_no, so a later Update would send the deleted record's
    ''' number.
    ''' </summary>
    Private Sub btnDelete_Click(sender As Object, e As EventArgs) Handles btnDelete.Click
        Try
            If MsgBox(tlFensavo.Tl(4563), vbYesNo + vbQuestion, tlFensavo.Tl(1981)) = vbYes Then
                Dim dr As DataRow = gvReport_settings.GetDataRow(gvReport_settings.GetSelectedRows(0))
                If Not dr Is Nothing Then
                    intRecord_no = dr.Item("record_no")
                    objwsAdmin.fensavo_delete_report_settings(StrCompany_id, StrCompany_key, intRecord_no)
                    LoadGridControl()
                End If
            End If
        Catch ex As Exception
            logg("Exception in ucAdmin_report_settings - delete_report_settings, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Selects the first item whose value, compared as a string, equals strValue. When nothing
    ''' matches, it selects index 0, which is the placeholder or "none" entry in every combo filled
    ''' by this control. For example, "3" selects "3: Office", and "9" with no such printer selects
    ''' the empty placeholder.
    ''' </summary>
    Private Sub select_by_value(cmb As DevExpress.XtraEditors.ComboBoxEdit, strValue As String)
        For Each item As Object In cmb.Properties.Items
            Dim ttv As TextToValue = TryCast(item, TextToValue)
            If Not ttv Is Nothing AndAlso Convert.ToString(ttv.value) = strValue Then
                cmb.SelectedItem = item
                Exit Sub
            End If
        Next
        If cmb.Properties.Items.Count > 0 Then cmb.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' Each value is the key stored in schedule_type; "none" comes first as the default and is the
    ''' value btnSend_Click refuses.
    ''' </summary>
    Private Sub load_schedule_options()
        Try
            cmbSchedule_type.Properties.Items.Add(New TextToValue("none", "<" & tlFensavo.Tl(580) & ">"))
            cmbSchedule_type.Properties.Items.Add(New TextToValue("daily", tlFensavo.Tl(1039)))
            cmbSchedule_type.Properties.Items.Add(New TextToValue("monday", tlFensavo.Tl(1837)))
            cmbSchedule_type.Properties.Items.Add(New TextToValue("tuesday", tlFensavo.Tl(1838)))
            cmbSchedule_type.Properties.Items.Add(New TextToValue("wednesday", tlFensavo.Tl(1839)))
            cmbSchedule_type.Properties.Items.Add(New TextToValue("thursday", tlFensavo.Tl(1840)))
            cmbSchedule_type.Properties.Items.Add(New TextToValue("friday", tlFensavo.Tl(1841)))
            cmbSchedule_type.Properties.Items.Add(New TextToValue("saturday", tlFensavo.Tl(1842)))
            cmbSchedule_type.Properties.Items.Add(New TextToValue("sunday", tlFensavo.Tl(1843)))
            ' Range entries show two day captions joined by " - ", for example the first and last
            ' weekday labels.
            cmbSchedule_type.Properties.Items.Add(New TextToValue("monday_to_friday", tlFensavo.Tl(1837) & " - " & tlFensavo.Tl(1841)))
            cmbSchedule_type.Properties.Items.Add(New TextToValue("tuesday_to_saturday", tlFensavo.Tl(1838) & " - " & tlFensavo.Tl(1842)))
            cmbSchedule_type.Properties.Items.Add(New TextToValue("first_day_of_month", tlFensavo.Tl(1993)))
            If cmbSchedule_type.Properties.Items.Count >= 1 Then cmbSchedule_type.SelectedIndex = 0
        Catch ex As Exception
            logg("Exception in ucAdmin_report_settings - load_schedule_options, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Sets the selected record's next run to the current time on the server and reloads the grid,
    ''' so the new next_report_run value shows. Records scheduled as "none" are refused with a
    ''' message.
    ''' </summary>
    Private Sub btnSend_Click(sender As Object, e As EventArgs) Handles btnSend.Click
        Try
            Dim current_time As DateTime = Now()
            Dim schedule_type As String
            Dim intSend_record_no As Integer
            Dim dr As DataRow = gvReport_settings.GetDataRow(gvReport_settings.GetSelectedRows(0))
            If Not dr Is Nothing Then
                intSend_record_no = dr.Item("record_no")
                ' A null schedule_type cannot convert to String, so the cast throws and the
                ' handler only logs it.
                schedule_type = dr.Item("schedule_type")
            Else
                Exit Sub
            End If
            If schedule_type = "none" Then
                MsgBox(tlFensavo.Tl(5716), vbCritical, tlFensavo.Tl(5714))
            Else
                objwsAdmin.fensavo_update_next_report_run(StrCompany_id, StrCompany_key, current_time, intSend_record_no)
                LoadGridControl()
                MsgBox(tlFensavo.Tl(5715), vbInformation, tlFensavo.Tl(5714))
            End If
        Catch ex As Exception
            logg("Exception in ucAdmin_report_settings - load_schedule_options, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
#End Region

    ''' <summary>
    ''' Sets every button and label caption from numbered entries in the translation table.
    ''' </summary>
    Private Sub translate_form()
        btnDelete.Text = tlFensavo.Tl(281)
        btnEdit.Text = tlFensavo.Tl(506)
        btnSend.Text = tlFensavo.Tl(5721)
        btnUpdate.Text = tlFensavo.Tl(169)
        lblAvailable_for_all.Text = tlFensavo.Tl(3870)
        lblCopies.Text = tlFensavo.Tl(4437)
        lblEmail.Text = tlFensavo.Tl(5722)
        lblFile_name.Text = tlFensavo.Tl(3900)
        lblHeader.Text = tlFensavo.Tl(5714)
        lblPrinter.Text = tlFensavo.Tl(406)
        lblQuick_report.Text = tlFensavo.Tl(3871)
        lblSchedule_time.Text = tlFensavo.Tl(3862)
        lblSchedule_type.Text = tlFensavo.Tl(2479)
        lblSetting_name.Text = tlFensavo.Tl(4262)
        lblUser.Text = tlFensavo.Tl(117)
        lblFolder.Text = tlFensavo.Tl(875)
        lblSave_to_archive.Text = tlFensavo.Tl(6288)
        lblSave_to_archive_days.Text = tlFensavo.Tl(6289)
        lblIn_etouch.Text = tlFensavo.Tl(4984)
        lblTo_printer.Text = tlFensavo.Tl(4438)
        lblOwn_data.Text = tlFensavo.Tl(5037)
        lblMessage_group.Text = tlFensavo.Tl(5406)
        lblNext_report_will_run.Text = tlFensavo.Tl(7117)
    End Sub

    ''' <summary>
    ''' Fetches the report list and maps each report_identity to the translated text of its
    ''' report_translation entry. When an identity appears more than once, the first entry is kept.
    ''' Keys are stored as returned, while LoadGridControl trims report_name before looking them up.
    ''' </summary>
    Private Sub load_unbound_column_data()
        Try
            dset = objwsAdmin.fensavo_get_report_list(StrCompany_id, StrCompany_key)
            If ds_is_valid(dset) Then
                For Each dr In dset.Tables(0).Rows
                    If Not dict.ContainsKey(dr.Item("report_identity")) Then
                        dict.Add(dr.Item("report_identity"), tlFensavo.Tl(dr.Item("report_translation")))
                    End If
                Next
            End If
        Catch ex As Exception
            logg("Error in ucAdmin_report_settings - load_unbound_column_data, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    Private Sub ucAdmin_report_settings_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Everything except dict is loaded here, after construction.
        load_form()
    End Sub

    ''' <summary>
    ''' Opens the folder browser at the current folder text only when that directory exists, and
    ''' replaces the text only when the dialog returns OK.
    ''' </summary>
    Private Sub btnSelectFolder_Click(sender As Object, e As EventArgs) Handles btnSelectFolder.Click
        Try
            If Directory.Exists(txtFolder.Text) Then
                XtraFolderBrowserDialog1.SelectedPath = txtFolder.Text
            End If
            If XtraFolderBrowserDialog1.ShowDialog(Me) = DialogResult.OK Then
                txtFolder.Text = XtraFolderBrowserDialog1.SelectedPath
            End If
        Catch ex As Exception
            logg("Exception occured in frmImportOrdersFromFileSelection - btnSelectFile_Click, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
End Class
