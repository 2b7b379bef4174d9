''' <summary>
''' Lets the user pick a source record from a date- and type-filtered grid and create a new internal
''' activity linked to it, returning the new id in StartedRecordNo or -1. Load prepares the column
''' translations and, for a logged-in user, a layout handler for the grid; Shown reads the default
''' type code, fills the type combo, sets a one-day window and runs the first search. Each search
''' reloads the grid, restores a saved layout or falls back to standard columns, then translates
''' captions. Create temporarily rewrites the mother activity's machine id and record link, starts
''' an activity and fills in its data, undoing both on failure.
''' </summary>
Public Class frmInternal_activity_chooser_sf2
    ''Standard type
    Private strStandard_type_code As String

    ''Mother
    Private iaMother As Internal_activity

    ''Layout Handler
    Private WithEvents lhAvailable_layout_handler As Layout_Handler

    ''Translate
    Private ttTranslate As Translate_Tables

    ''Return value
    Public StartedRecordNo As Integer = -1

    ''' <summary>
    ''' Only the captions are set here; the types and the grid are filled later from the Shown
    ''' handler, after Load has created the translation tables.
    ''' </summary>
    Public Sub New(iaMother As Internal_activity)
        InitializeComponent()

        Me.iaMother = iaMother

        translate_form()
    End Sub

    ''' <summary>
    ''' Every caption comes from the shared lookup by numeric key; the Search group box and the
    ''' Search button share one key.
    ''' </summary>
    Private Sub translate_form()
        Me.Text = tlFensavo.Tl(3554)

        gbxSearch.Text = tlFensavo.Tl(415) 'Search

        lblDate_from.Text = tlFensavo.Tl(50)  'Start date
        lblDate_to.Text = tlFensavo.Tl(52)  'End date
        lblType.Text = tlFensavo.Tl(361)  'Type
        btnSearch.Text = tlFensavo.Tl(415) 'Search


        gbxSelection.Text = tlFensavo.Tl(480)  'Selection

        btnCancel.Text = tlFensavo.Tl(484)  'Cancel
        btnCreate.Text = tlFensavo.Tl(4895)  'Create
    End Sub

    Private Sub frmInternal_activity_chooser_sf2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        CenterForm(Me, Me.Owner)

        ' Must exist before load_activities calls translate_tables; Shown always runs after Load,
        ' so the first search finds it ready.
        ttTranslate = New Translate_Tables
        ttTranslate.load_translation()

        ''Load settings for available
        If Not usFensavo Is Nothing Then
            ' Without a named user the layout handler stays Nothing, and
            ' restore_available_xml_settings then skips loading saved settings.
            If Not String.IsNullOrEmpty(usFensavo.Username) Then
                Me.lhAvailable_layout_handler = New Layout_Handler(Me.gcAvailable)
                lhAvailable_layout_handler.Owner = usFensavo.Username
                lhAvailable_layout_handler.function_name = "internal_activity_sf2_available"
                lhAvailable_layout_handler.custom_overview_menu_name = "table_available"
            End If
        End If
    End Sub

    Private Sub get_standard_type()
        Try
            ' On failure the code stays Nothing, which makes load_types select the first type
            ' instead of a default.
            strStandard_type_code = get_multitable_value("internal_activity_sf2", "sf2_standard_type_code")
        Catch ex As Exception
            logg("Exception in frmInternal_activity_chooser_sf2 - get_standard_type, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    Private Sub load_types()
        Dim dsTypes As DataSet
        Dim colItems As DevExpress.XtraEditors.Controls.ComboBoxItemCollection

        Try
            cbxTypes.Properties.Items.Clear()

            dsTypes = objws.fensavo_get_internal_activity_types(StrCompany_id, StrCompany_key)

            If ds_is_valid(dsTypes) Then
                colItems = cbxTypes.Properties.Items
                ' EndUpdate sits in Finally so the combo is not left in update mode if building an
                ' item throws.
                colItems.BeginUpdate()
                Try
                    For Each Trow As DataRow In dsTypes.Tables(0).Rows
                        ' A DBNull code or description becomes an empty string, so every row
                        ' yields an item.
                        colItems.Add(New Internal_Activity_Type(CStr(IIf(IsDBNull(Trow("code")), "", Trow("code"))), CStr(IIf(IsDBNull(Trow("description")), "", Trow("description")))))
                    Next
                Finally
                    colItems.EndUpdate()
                End Try

                ''Set default selected
                If cbxTypes.Properties.Items.Count > 0 Then
                    If String.IsNullOrEmpty(strStandard_type_code) Then
                        cbxTypes.SelectedIndex = 0
                    Else
                        ' Assigning a string works through Internal_Activity_Type.Equals, which
                        ' treats a string as equal to the item whose Code matches, not its
                        ' displayed description.
                        cbxTypes.SelectedItem = strStandard_type_code
                    End If
                End If
            End If
        Catch ex As Exception
            logg("Exception in frmInternal_activity_chooser_sf2 - load_types, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    Private Sub load_activities()
        Dim dsActivtities As DataSet

        Try
            ' The grid is cleared first, so a failed query leaves it empty rather than showing the
            ' previous results.
            gcAvailable.DataSource = Nothing

            Dim dtFrom As DateTime = deDate_from.DateTime
            Dim dtTo As DateTime = deDate_to.DateTime

            Dim I_id As String
            Try
                ' With no type selected the cast yields Nothing and reading Code throws; the catch
                ' then sends "-1" as the type filter.
                I_id = CType(cbxTypes.SelectedItem, Internal_Activity_Type).Code
            Catch ex As Exception
                I_id = -1
            End Try

            ' Both dates go as formatted strings; the search is also limited to the mother
            ' activity's current machine id.
            dsActivtities = objws.fensavo_get_internal_activity_sf0_16_1_10(StrCompany_id, StrCompany_key, dtFrom.ToString("yyyy-MM-dd HH:mm:ss"), dtTo.ToString("yyyy-MM-dd HH:mm:ss"), I_id, iaMother.Machine_Id)

            If ds_is_valid(dsActivtities) Then
                gcAvailable.DataSource = dsActivtities.Tables(0)

                dsActivtities.Tables(0).Copy.Rows.Clear()
            End If

            ''Restore xml settings
            restore_available_xml_settings()

            ''Translate columns
            translate_tables()
        Catch ex As Exception
            logg("Exception in frmInternal_activity_chooser_sf2 - load_activities, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    Public Sub restore_available_xml_settings()
        Try
            ''Delete xml
            Try
                ' A missing file makes the delete throw, which is ignored; deleting first stops an
                ' old layout file from being applied to this grid.
                My.Computer.FileSystem.DeleteFile(usFensavo.Overview_xml_filename)
            Catch ex As Exception
                'Do nothing, it could be that the file does not exist
            End Try

            ''Try to laod settings
            If Not Me.lhAvailable_layout_handler Is Nothing Then
                lhAvailable_layout_handler.load_settings()
            End If

            ' The layout is applied only if the file exists after load_settings; otherwise the
            ' fixed column set is used.
            If My.Computer.FileSystem.FileExists(usFensavo.Overview_xml_filename) Then
                gcAvailable.MainView.RestoreLayoutFromXml(usFensavo.Overview_xml_filename)
            Else
                ''definitions for standard order
                set_standard_columns_available()
            End If
        Catch ex As Exception
            logg("Errors occurred in frminternal_activity_viewer - load_xml_settings message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Runs after the layout restore, so captions from a restored layout are always replaced by
    ''' translated field names.
    ''' </summary>
    Private Sub translate_tables()
        Try
            ''Following is to translate the column names
            For Each A_column As DevExpress.XtraGrid.Columns.GridColumn In gvAvailable.Columns
                A_column.Caption = ttTranslate.translate(A_column.FieldName)
            Next
        Catch ex As Exception
            logg("Exception in frmInternal_activity_chooser_sf2 - translate_tables, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Only timestamp, machine_id and description stay visible; timestamp is sorted ascending and
    ''' shown to the minute.
    ''' </summary>
    Private Sub set_standard_columns_available()
        Try
            ''Remove all columns and add the ones we want...
            For Each A_column As DevExpress.XtraGrid.Columns.GridColumn In gvAvailable.Columns
                If A_column.FieldName = "timestamp" Then
                    A_column.Visible = True
                    A_column.SortIndex = 1
                    A_column.SortMode = DevExpress.XtraGrid.ColumnSortMode.Value
                    A_column.SortOrder = DevExpress.Data.ColumnSortOrder.Ascending
                    A_column.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
                    A_column.DisplayFormat.FormatString = "yyyy-MM-dd HH:mm"
                ElseIf A_column.FieldName = "machine_id" Then
                    A_column.Visible = True
                ElseIf A_column.FieldName = "description" Then
                    A_column.Visible = True
                Else
                    A_column.Visible = False
                End If
            Next
        Catch ex As Exception
            logg("Exception in frmInternal_activity_chooser_sf2 - set_standard_columns_available, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' The order matters: the standard type must be read before load_types selects a default, and
    ''' the dates must be set before the first search.
    ''' </summary>
    Private Sub frmInternal_activity_chooser_sf2_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        Try
            ''Load standard type
            get_standard_type()

            ''Load types
            load_types()

            ''Set dates
            deDate_to.DateTime = New DateTime(Now.Year, Now.Month, Now.Day, Now.Hour, Now.Minute, 0)
            ' Seconds are dropped, so at 14:37:25 the window runs from 14:37:00 the previous day
            ' to 14:37:00 today.
            deDate_from.DateTime = (New DateTime(Now.Year, Now.Month, Now.Day, Now.Hour, Now.Minute, 0)).AddDays(-1)

            ''Default focus
            btnSearch.Focus()

            ''Load activities
            load_activities()
        Catch ex As Exception
            logg("Exception in frmInternal_activity_chooser_sf2 - frmInternal_activity_chooser_sf2_Shown, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub btnSearch_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnSearch.Click
        Try
            load_activities()
        Catch ex As Exception
            logg("Exception in frmInternal_activity_chooser_sf2 - btnSearch_Click, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    Private Sub btnCreate_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnCreate.Click
        ' These flags tell the catch block what to undo: blnStarted means the new activity must be
        ' deleted, blnParams_set means the mother's fields must be restored.
        Dim ai As Integer = -1
        Dim blnStarted As Boolean = False
        Dim blnParams_set As Boolean = False
        Dim objOld_machine_id As Object = Nothing
        Dim objOld_record_link As Object = Nothing
        Try
            ''Mother
            If iaMother Is Nothing Then
                MsgBox("Misslyckades med att skapa testet. Se logg för mer information.", MsgBoxStyle.Exclamation, "Skapa test")
                logg("frmInternal_activity_chooser_sf2 - iaMaster is nothing. This should not be the case...", Nothing, "yyyy-MM-dd HH:mm:ss", "")
                Return
            End If

            ''Record no
            If gvAvailable.SelectedRowsCount > 0 Then
                Dim drv As DataRowView = gvAvailable.GetRow(gvAvailable.GetSelectedRows()(0))
                If Not drv Is Nothing Then
                    ' The old values are kept before overwriting, so every failure path below can
                    ' put them back.
                    objOld_machine_id = iaMother.Machine_Id
                    objOld_record_link = iaMother.Other_record_link
                    blnParams_set = True
                    ''Set some params at once
                    iaMother.Machine_Id = IIf(IsDBNull(drv("machine_id")), "ALL", drv("machine_id"))
                    iaMother.Other_record_link = drv("record_no")

                    ''Start activity so that we have an id for the create_standard_data_form
                    ai = iaMother.start_activity(StrEmployee, True, DateTime.MinValue, 1)
                    blnStarted = True

                    ''More data          
                    Dim timestamp As Object = drv("timestamp")
                    ' Missing part and order fields default to an empty string or -1 before being
                    ' written.
                    Dim part_no As String = IIf(IsDBNull(drv("part_no")), "", drv("part_no"))
                    Dim part_type_id As String = IIf(IsDBNull(drv("part_type_id")), "", drv("part_type_id"))
                    Dim card_no As Integer = IIf(IsDBNull(drv("card_no")), -1, drv("card_no"))
                    Dim p_order As Integer = IIf(IsDBNull(drv("p_order")), -1, drv("p_order"))

                    ''Set timestamp
                    If Not objws.fensavo_update_internal_activity_checklist_value_by_name_16_1_15(StrCompany_id, StrCompany_key, ai, timestamp, 1, "timestamp", "") Then
                        objws.fensavo_delete_internal_activity_batch(StrCompany_id, StrCompany_key, ai)
                        iaMother.Machine_Id = objOld_machine_id
                        iaMother.Other_record_link = objOld_record_link
                        MsgBox("Misslyckades med att skapa testet. Aktiviteten saknar en checklista med timestamp.", MsgBoxStyle.Information, "Skapa test")
                        Me.StartedRecordNo = -1
                        Return
                    End If

                    ''Set work order info
                    If Not objws.fensavo_update_internal_activity_work_order_info(StrCompany_id, StrCompany_key, ai, part_no, part_type_id, card_no, p_order) Then
                        objws.fensavo_delete_internal_activity_batch(StrCompany_id, StrCompany_key, ai)
                        iaMother.Machine_Id = objOld_machine_id
                        iaMother.Other_record_link = objOld_record_link
                        MsgBox("Misslyckades med att skapa testet. Misslyckades med att uppdatera produktionsinställningar på testet.", MsgBoxStyle.Information, "Skapa test")
                        Me.StartedRecordNo = -1
                        Return
                    End If

                    ''Go
                    Me.StartedRecordNo = ai
                    Me.Close()
                End If
            End If
        Catch ex As Exception
            logg("Exception in frmInternal_activity_chooser_sf2 - btnCreate_Click, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            ' The activity is deleted only if start_activity returned. A failed delete is logged
            ' separately, so the user still sees the message.
            If blnStarted Then
                Try
                    objws.fensavo_delete_internal_activity_batch(StrCompany_id, StrCompany_key, ai)
                Catch exDelete As Exception
                    logg("Exception in frmInternal_activity_chooser_sf2 - btnCreate_Click delete, message: " & exDelete.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
                End Try
                MsgBox("Misslyckades med att skapa testet. Se logg för mer information.", MsgBoxStyle.Exclamation, "Skapa test")
                Me.StartedRecordNo = -1
            End If
            ' Restores the mother whether or not the activity was started, since the exception may
            ' have come before start_activity.
            If blnParams_set Then
                iaMother.Machine_Id = objOld_machine_id
                iaMother.Other_record_link = objOld_record_link
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Combo item for an activity type: ToString shows the description in the list, while Equals
    ''' compares by code.
    ''' </summary>
    Private Class Internal_Activity_Type
        Public Code As String
        Public Description As String

        Public Sub New(Code As String, Description As String)
            Me.Code = Code
            Me.Description = Description
        End Sub

        Public Overrides Function ToString() As String
            Return Description
        End Function

        Public Overrides Function Equals(ByVal obj As Object) As Boolean
            If obj Is Nothing Then
                Return False
            ElseIf TypeOf obj Is Internal_Activity_Type Then
                Return String.Equals(DirectCast(obj, Internal_Activity_Type).Code, Me.Code)
            Else
                ' A non-item object matches through its string form, so the string "ABC" equals
                ' the item whose Code is "ABC".
                Return obj.ToString.Equals(Me.Code)
            End If
        End Function
    End Class

End Class
