' Lets the user pick a logged internal activity from a grid filtered by date range and type, then
' starts a new activity linked to it on the supplied internal activity object. When the form is
' shown, it reads a default type code, fills the type combo, sets a one-day window ending at the
' current minute and queries the web service. Search repeats that query with the current filters.
' After each load the grid gets a restored layout when one exists, otherwise a standard column
' set, and its captions are translated. Create starts the activity, copies the chosen row's
' timestamp and work order data onto it, and deletes the new record if either update fails;
' StartedRecordNo carries the result out once the form closes.
Imports DevExpress.XtraGrid.Views.Grid

Public Class frmInternal_activity_chooser_sf1
    ''' <summary>
    ''' Default type code filled by get_standard_type; when it is Nothing or empty, load_types
    ''' selects the first type instead.
    ''' </summary>
    Private strStandard_type_code As String
    ''' <summary>
    ''' Activity the form was opened for: its Machine_Id limits the search, and btnCreate changes
    ''' its Machine_Id and Other_record_link and calls start_activity on it.
    ''' </summary>
    Private iaMother As Internal_activity
    ''' <summary>
    ''' Created in the Load handler only when a user name is known; when it is Nothing,
    ''' restore_available_xml_settings skips load_settings.
    ''' </summary>
    Private WithEvents lhAvailable_layout_handler As Layout_Handler
    ''' <summary>
    ''' Created and loaded in the Load handler, before Shown triggers the first load_activities,
    ''' which uses it through translate_tables.
    ''' </summary>
    Private ttTranslate As Translate_Tables
    ''' <summary>
    ''' Stays -1 unless btnCreate completes both updates, and then holds the new record number;
    ''' every failure path sets it back to -1.
    ''' </summary>
    Public StartedRecordNo As Integer = -1

    ''' <summary>
    ''' Combo item pairing a type code with its text: the combo displays Description through
    ''' ToString, while equality goes by Code.
    ''' </summary>
    Private Class Internal_Activity_Type
        Public Code As String
        Public Description As String

        Public Sub New(Code As String, Description As String)
            Me.Code = Code
            Me.Description = Description
        End Sub

        Public Overloads Overrides Function ToString() As String
            Return Me.Description
        End Function

        ''' <summary>
        ''' Two items are equal when their codes match; any other object is compared through its
        ''' ToString against Code, so a plain code string such as strStandard_type_code compares
        ''' equal to the item holding that code, even though that item displays its description.
        ''' </summary>
        Public Overloads Overrides Function Equals(obj As Object) As Boolean
            If obj Is Nothing Then Return False
            If TypeOf obj Is Internal_Activity_Type Then Return String.Equals(DirectCast(obj, Internal_Activity_Type).Code, Me.Code)
            Return obj.ToString.Equals(Me.Code)
        End Function
    End Class

    ''' <summary>
    ''' translate_form runs here, so the static labels are already translated before Load and Shown
    ''' run.
    ''' </summary>
    Public Sub New(iaMother As Internal_activity)

        ' Detta anrop krävs av designer.
        InitializeComponent()

        ' Lägg till eventuell initialiseringskod efter InitializeComponent().
        Me.iaMother = iaMother
        translate_form()
    End Sub

    ''' <summary>
    ''' A failure is only logged, and the field keeps its earlier value (Nothing on first use), so
    ''' load_types then falls back to the first type.
    ''' </summary>
    Private Sub get_standard_type()
        Try
            strStandard_type_code = modShared.get_multitable_value("internal_activity_sf1", "sf1_standard_type_code")
        Catch ex As Exception
            modShared.logg("Exception in frmInternal_activity_chooser_sf1 - get_standard_type, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
    ''' <summary>
    ''' Rebuilds the type combo from the web service result, turning null code or description cells
    ''' into empty strings; when the DataSet is not valid the combo stays empty and no type is
    ''' selected.
    ''' </summary>
    Private Sub load_types()
        Try
            cbxTypes.Properties.Items.Clear()

            Dim ds As DataSet = objws.fensavo_get_internal_activity_types(StrCompany_id, StrCompany_key)
            If ds_is_valid(ds) Then
                With Me.cbxTypes.Properties.Items
                    ' The Finally ensures EndUpdate runs even if a row fails to convert partway
                    ' through the loop.
                    .BeginUpdate()

                    Try
                        For Each row As DataRow In ds.Tables(0).Rows
                            Dim strCode As String
                            Dim strDescription As String

                            strCode = IIf(IsDBNull(row.Item("code")), "", row.Item("code"))
                            strDescription = IIf(IsDBNull(row.Item("description")), "", row.Item("description"))

                            Dim item As Internal_Activity_Type = New Internal_Activity_Type(strCode, strDescription)
                            .Add(item)
                        Next
                    Finally
                        .EndUpdate()
                    End Try

                    If cbxTypes.Properties.Items.Count > 0 Then
                        If String.IsNullOrEmpty(strStandard_type_code) Then
                            Me.cbxTypes.SelectedIndex = 0
                        Else
                            ' A code string is assigned here, not an item;
                            ' Internal_Activity_Type.Equals is what lets a string compare equal to
                            ' the item with that code.
                            Me.cbxTypes.SelectedItem = strStandard_type_code
                        End If
                    End If
                End With
            End If
        Catch ex As Exception
            modShared.logg("Exception in frmInternal_activity_chooser_sf1 - load_types, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
    ''' <summary>
    ''' The grid is cleared first, so an invalid result or an exception leaves it empty rather than
    ''' showing the previous search.
    ''' </summary>
    Private Sub load_activities()
        Try
            gcAvailable.DataSource = Nothing

            Dim started_date As Date = deDate_from.DateTime
            Dim ended_date As Date = deDate_to.DateTime
            Dim type As String
            Try
                ' With no type selected the cast yields Nothing and reading Code throws, so the
                ' fallback sends the integer -1, converted to the string "-1", as the type.
                type = DirectCast(cbxTypes.SelectedItem, Internal_Activity_Type).Code
            Catch ex As Exception
                type = -1
            End Try

            ' Dates go to the service as "yyyy-MM-dd HH:mm:ss" text, and the search is also
            ' limited to the mother activity's machine id.
            Dim ds As DataSet = objws.fensavo_get_internal_activity_sf0_16_1_10(StrCompany_id,
                                                                                 StrCompany_key,
                                                                                 started_date.ToString("yyyy-MM-dd HH:mm:ss"),
                                                                                 ended_date.ToString("yyyy-MM-dd HH:mm:ss"),
                                                                                 type,
                                                                                 iaMother.Machine_Id)
            If ds_is_valid(ds) Then
                gcAvailable.DataSource = ds.Tables(0)
                ds.Tables(0).Copy.Rows.Clear()
            End If

            ' Layout and captions are applied after every load, including when no valid data
            ' arrived.
            restore_available_xml_settings()
            translate_tables()
        Catch ex As Exception
            modShared.logg("Exception in frmInternal_activity_chooser_sf1 - load_activities, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub


    ''' <summary>
    ''' Deletes the overview layout file first, ignoring a failed delete, so the grid is restored
    ''' from that file only if load_settings writes it again; otherwise, or when there is no layout
    ''' handler, the standard columns are set.
    ''' </summary>
    Public Sub restore_available_xml_settings()
        Try
            Try
                My.Computer.FileSystem.DeleteFile(usFensavo.Overview_xml_filename)
            Catch ex As Exception
            End Try

            If Not lhAvailable_layout_handler Is Nothing Then
                lhAvailable_layout_handler.load_settings()
            End If

            If My.Computer.FileSystem.FileExists(usFensavo.Overview_xml_filename) Then
                Me.gcAvailable.MainView.RestoreLayoutFromXml(usFensavo.Overview_xml_filename)
            Else
                set_standard_columns_available()
            End If
        Catch ex As Exception
            modShared.logg("Errors occurred in frminternal_activity_viewer - load_xml_settings message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
    ''' <summary>
    ''' Leaves only the timestamp, machine_id and description columns visible and hides every other
    ''' one; timestamp is sorted ascending by value and shown to the minute.
    ''' </summary>
    Private Sub set_standard_columns_available()
        Try
            For Each column As DevExpress.XtraGrid.Columns.GridColumn In gvAvailable.Columns
                If column.FieldName = "timestamp" Then
                    column.Visible = True
                    column.SortIndex = 1
                    column.SortMode = DevExpress.XtraGrid.ColumnSortMode.Value
                    column.SortOrder = DevExpress.Data.ColumnSortOrder.Ascending
                    column.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
                    column.DisplayFormat.FormatString = "yyyy-MM-dd HH:mm"
                ElseIf column.FieldName = "machine_id" Then
                    column.Visible = True
                ElseIf column.FieldName = "description" Then
                    column.Visible = True
                Else
                    column.Visible = False
                End If
            Next
        Catch ex As Exception
            modShared.logg("Exception in frmInternal_activity_chooser_sf1 - set_standard_columns_available, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' get_standard_type must run before load_types, which uses the code to preselect a type, and
    ''' both dates must be set before load_activities reads them.
    ''' </summary>
    Private Sub frmInternal_activity_chooser_sf1_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        Try
            get_standard_type()
            load_types()

            ' Seconds are zeroed and the start is exactly one day earlier: at 14:37:52 the window
            ' runs from 14:37:00 the previous day to 14:37:00 today.
            Me.deDate_to.DateTime = New DateTime(Now.Year, Now.Month, Now.Day, Now.Hour, Now.Minute, 0)
            Me.deDate_from.DateTime = New DateTime(Now.Year, Now.Month, Now.Day, Now.Hour, Now.Minute, 0).AddDays(-1)

            Me.btnSearch.Focus()

            load_activities()
        Catch ex As Exception
            modShared.logg("Exception in frmInternal_activity_chooser_sf1 - frmInternal_activity_chooser_sf1_Shown, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
    ''' <summary>
    ''' Load runs before Shown, so the translation table and layout handler exist by the time the
    ''' first search applies the layout and captions.
    ''' </summary>
    Private Sub frmInternal_activity_chooser_sf1_Load(sender As Object, e As EventArgs) Handles Me.Load
        CenterForm(Me, Me.Owner)
        ttTranslate = New Translate_Tables
        ttTranslate.load_translation()

        'Create layout handler
        If Not usFensavo Is Nothing AndAlso Not String.IsNullOrEmpty(usFensavo.Username) Then
            ' Layout settings are kept per user name, under this function name and menu name.
            lhAvailable_layout_handler = New Layout_Handler(Me.gcAvailable)
            lhAvailable_layout_handler.Owner = usFensavo.Username
            lhAvailable_layout_handler.function_name = "internal_activity_sf1_available"
            lhAvailable_layout_handler.custom_overview_menu_name = "table_available"
        End If
    End Sub
    Private Sub translate_form()
        Me.Text = tlFensavo.Tl(3554)

        Me.gbxSearch.Text = tlFensavo.Tl(415) 'Sök
        Me.lblDate_from.Text = tlFensavo.Tl(50) 'Från
        Me.lblDate_to.Text = tlFensavo.Tl(52) 'Till
        Me.lblType.Text = tlFensavo.Tl(361) 'Typ

        Me.btnSearch.Text = tlFensavo.Tl(415) 'Sök
        Me.gbxSelection.Text = tlFensavo.Tl(480) 'Urval
        Me.btnCancel.Text = tlFensavo.Tl(484) 'Avbryt
        Me.btnCreate.Text = tlFensavo.Tl(4895)
    End Sub
    ''' <summary>
    ''' Each column caption is looked up by the column's field name in the translation table loaded
    ''' in Load.
    ''' </summary>
    Private Sub translate_tables()
        Try
            For Each column As DevExpress.XtraGrid.Columns.GridColumn In gvAvailable.Columns
                column.Caption = ttTranslate.translate(column.FieldName)
            Next
        Catch ex As Exception
            modShared.logg("Exception in frmInternal_activity_chooser_sf1 - translate_tables, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    Private Sub btnSearch_Click(sender As Object, e As EventArgs) Handles btnSearch.Click
        Try
            load_activities()
        Catch ex As Exception
            modShared.logg("Exception in frminternal_activity_chooser_sf1 - btnSearch_Click, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Starts a new activity from the first selected grid row, then writes the row's timestamp and
    ''' work order data onto it; if either write fails, the new record is deleted and Machine_Id is
    ''' restored.
    ''' </summary>
    Private Sub btnCreate_Click(sender As Object, e As EventArgs) Handles btnCreate.Click
        Dim iCreated_record_no As Integer = -1
        Dim oOriginal_machine_id As Object = Nothing
        Try
            If iaMother Is Nothing Then
                MsgBox("Misslyckades med att skapa testet. Se logg för mer information.", vbExclamation, "Skapa test")
                logg("frmInternal_activity_chooser_sf1 - iaMaster is nothing. This should not be the case...", Nothing, "yyyy-MM-dd HH:mm:ss", "")
                Return
            End If

            ' Nothing happens when no row is selected; when several rows are selected, only the
            ' first one is used.
            If gvAvailable.SelectedRowsCount > 0 Then
                Dim current_index = gvAvailable.GetSelectedRows()(0)
                Dim rvCurrent As DataRowView = gvAvailable.GetRow(current_index)
                If Not rvCurrent Is Nothing Then
                    ' The original machine id is saved so that every failure path can restore it;
                    ' a null machine_id becomes "ALL".
                    oOriginal_machine_id = iaMother.Machine_Id
                    iaMother.Machine_Id = IIf(IsDBNull(rvCurrent.Item("machine_id")), "ALL", rvCurrent.Item("machine_id"))
                    iaMother.Other_record_link = CInt(rvCurrent.Item("record_no"))

                    Dim strPart_no, strPart_type_id As String
                    Dim iCard_no, iP_order As Integer
                    ' start_activity returns the new record number, which every later update and
                    ' any rollback delete target.
                    iCreated_record_no = iaMother.start_activity(StrEmployee, True, Date.MinValue, 1)
                    ' The timestamp is sent as text into the new activity's checklist value named
                    ' "timestamp"; null part fields become empty strings, and a null card_no or
                    ' p_order becomes -1.
                    Dim timestamp As Object = rvCurrent.Item("timestamp")
                    strPart_no = IIf(IsDBNull(rvCurrent.Item("part_no")), "", rvCurrent.Item("part_no"))
                    strPart_type_id = IIf(IsDBNull(rvCurrent.Item("part_type_id")), "", rvCurrent.Item("part_type_id"))
                    iCard_no = IIf(IsDBNull(rvCurrent.Item("card_no")), -1, rvCurrent.Item("card_no"))
                    iP_order = IIf(IsDBNull(rvCurrent.Item("p_order")), -1, rvCurrent.Item("p_order"))

                    If Not objws.fensavo_update_internal_activity_checklist_value_by_name_16_1_15(StrCompany_id,
                                                                                                    StrCompany_key,
                                                                                                    iCreated_record_no,
                                                                                                    CStr(timestamp),
                                                                                                    1,
                                                                                                    "timestamp",
                                                                                                    "") Then
                        ' The new record is deleted and Machine_Id restored before the user is
                        ' told, so no half-configured activity remains.
                        objws.fensavo_delete_internal_activity_batch(StrCompany_id, StrCompany_key, iCreated_record_no)
                        iaMother.Machine_Id = oOriginal_machine_id
                        MsgBox("Misslyckades med att skapa testet. Aktiviteten saknar en checklista med timestamp.", vbInformation, "Skapa test")
                        StartedRecordNo = -1
                        Return
                    End If

                    If Not objws.fensavo_update_internal_activity_work_order_info(StrCompany_id,
                                                                                   StrCompany_key,
                                                                                   iCreated_record_no,
                                                                                   strPart_no,
                                                                                   strPart_type_id,
                                                                                   iCard_no,
                                                                                   iP_order) Then
                        objws.fensavo_delete_internal_activity_batch(StrCompany_id, StrCompany_key, iCreated_record_no)
                        iaMother.Machine_Id = oOriginal_machine_id
                        MsgBox("Misslyckades med att skapa testet. Misslyckades med att uppdatera produktionsinställningar på testet.", vbInformation, "Skapa test")
                        StartedRecordNo = -1
                        Return
                    End If

                    ' On success iaMother keeps the chosen row's machine id, and the record number
                    ' is published before the form closes.
                    StartedRecordNo = iCreated_record_no
                    Me.Close()
                End If
            End If
        Catch ex As Exception
            modShared.logg("Exception in frmInternal_activity_chooser_sf1 - btnCreate_Click, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            ' Cleanup happens only when start_activity already returned a number; an earlier
            ' exception is just logged, without a message box. The delete has its own Try, so a
            ' second failure is logged and does not escape the handler.
            If iCreated_record_no <> -1 Then
                iaMother.Machine_Id = oOriginal_machine_id
                StartedRecordNo = -1
                Try
                    objws.fensavo_delete_internal_activity_batch(StrCompany_id, StrCompany_key, iCreated_record_no)
                Catch exDelete As Exception
                    modShared.logg("Exception in frmInternal_activity_chooser_sf1 - btnCreate_Click delete, message: " & exDelete.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
                End Try
                MsgBox("Misslyckades med att skapa testet. Se logg för mer information.", vbExclamation, "Skapa test")
            End If
        End Try
    End Sub
End Class
