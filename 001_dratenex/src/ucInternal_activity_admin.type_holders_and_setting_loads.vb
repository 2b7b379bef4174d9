' Fills this control's combo boxes and activity grid when background workers finish. Each worker
' either fetches a DataSet from a web service in DoWork or does nothing there, and the matching
' RunWorkerCompleted handler builds the list on the UI thread. Two small holder classes pair
' display text with a stored key, so a list shows the text while lookups match the key through
' Equals. The activities load restores the grid layout only on its first run, guarded by
' bolLoad_layout, and fills three output-activity combo boxes from the same rows. Completed
' handlers log exceptions instead of raising them, and two workers rethrow so that their completed
' handler can show the error.
Imports System.Data.SqlClient

Partial Public Class ucInternal_activity_admin
    Inherits System.Windows.Forms.UserControl

#Region "TypeHolders"
    ''' <summary>
    ''' Pairs a display text with a string code, and ToString returns Text so a combo box shows the
    ''' text while code keeps the value.
    ''' </summary>
    Private Class TextToValue
        Public Text As String
        Public Value As String

        Public Sub New(text As String, value As String)
            Me.Text = text
            Me.Value = value
        End Sub

        Public Overrides Function ToString() As String
            Return Text
        End Function

        ''' <summary>
        ''' Matches any object whose ToString equals Value, so New TextToValue("Z1: Hall",
        ''' "Z1").Equals("Z1") is True; anything else falls back to reference equality.
        ''' </summary>
        Public Overrides Function Equals(obj As Object) As Boolean
            If obj.ToString().Equals(Value) Then
                Return True
            Else
                Return MyBase.Equals(obj)
            End If
        End Function
    End Class

    ''' <summary>
    ''' Pairs an integer key with display text, which ToString returns for display in the list.
    ''' </summary>
    Private Class IDToText
        Public Id As Integer
        Public Text As String
        Public Sub New(id As Integer, text As String)
            Me.Id = id
            Me.Text = text
        End Sub

        Public Overrides Function ToString() As String
            Return Text
        End Function

        ''' <summary>
        ''' Compares only the Id and ignores Text, so an item (4, "A") equals the boxed Integer 4
        ''' and also New IDToText(4, "B").
        ''' </summary>
        Public Overrides Function Equals(obj As Object) As Boolean
            If (TypeOf obj Is IDToText) Then
                Return (DirectCast(obj, IDToText).Id.Equals(Me.Id))
            ElseIf (TypeOf obj Is Integer) Then
                Return (CInt(obj).Equals(Me.Id))
            Else
                Return MyBase.Equals(obj)
            End If
        End Function
    End Class

#End Region

#Region "Helper functions"
    ''' <summary>
    ''' Rebuilds the zone list from the DataSet in e.Result, with "ALL" as the first entry and one
    ''' "code: description" entry per usable row. When the DataSet is not valid, no entries are
    ''' added, so the list stays empty and nothing is selected.
    ''' </summary>
    Private Sub bgwload_zones_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwload_zones.RunWorkerCompleted
        Try
            cbxZone.Items.Clear()
            Dim ds As DataSet = CType(e.Result, DataSet)
            Dim code As String
            Dim desc As String
            If ds_is_valid(ds) Then
                cbxZone.Items.Add(New TextToValue(tlFensavo.Tl(570), "ALL"))
                For Each dr As DataRow In ds.Tables(0).Rows
                    ' DBNull cells become empty strings, and the check below then skips the row
                    ' instead of adding a half-empty entry.
                    code = IIf(IsDBNull(dr.Item("code")), "", dr.Item("code"))
                    desc = IIf(IsDBNull(dr.Item("description")), "", dr.Item("description"))
                    ' A row with code "Z1" and description "Hall" shows "Z1: Hall" and keeps "Z1"
                    ' as its value for TextToValue.Equals.
                    If (Not String.IsNullOrEmpty(code) And Not String.IsNullOrEmpty(desc)) Then cbxZone.Items.Add(New TextToValue(code & ": " & desc, code))
                Next
            End If
            If cbxZone.Items.Count > 0 Then cbxZone.SelectedIndex = 0
        Catch ex As Exception
            logg("Exception in bgwload_zones_RunWorkerCompleted - load_zones, message: " & ex.Message)
        End Try
    End Sub

    Private Sub bgwload_authentication_mode_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bgwload_authentication_mode.DoWork

    End Sub

    ''' <summary>
    ''' Builds a fixed list of four modes keyed by string codes, so the code NO_SIGNATURE, added
    ''' first, becomes the default selection.
    ''' </summary>
    Private Sub bgwload_authentication_mode_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwload_authentication_mode.RunWorkerCompleted
        Try
            cbxAuthentication_mode.Items.Clear()
            cbxAuthentication_mode.Items.Add(New TextToValue("<" & tlFensavo.Tl(580) & ">", "NO_SIGNATURE"))
            cbxAuthentication_mode.Items.Add(New TextToValue(tlFensavo.Tl(2878), "USER_WITH_VERIFICATION"))
            cbxAuthentication_mode.Items.Add(New TextToValue(tlFensavo.Tl(2879), "USER_WITHOUT_VERIFICATION"))
            cbxAuthentication_mode.Items.Add(New TextToValue(tlFensavo.Tl(7798), "USER_WITH_MANUAL_VERIFICATION")) 'Nytt i 16.1.3
            If cbxAuthentication_mode.Items.Count > 0 Then cbxAuthentication_mode.SelectedIndex = 0
        Catch ex As Exception
            logg("Exception in bgwload_authentication_mode_RunWorkerCompleted - load_authentication_mode, message: " & ex.Message)
        End Try
    End Sub

    Private Sub bgwload_special_functions_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bgwload_special_functions.DoWork
    End Sub

    ''' <summary>
    ''' The -1 entry is always present, and the extra entries are added only when StrCompany_id is
    ''' "1001" or real_or_test returns "5072" for it. For any other company the combo is disabled
    ''' and keeps only the -1 entry.
    ''' </summary>
    Private Sub bgwload_special_functions_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwload_special_functions.RunWorkerCompleted
        Try
            cbxSpecial_function.Items.Clear()
            cbxSpecial_function.Items.Add(New IDToText(-1, "<" & tlFensavo.Tl(580) & ">"))
            If (StrCompany_id = "1001") Or (real_or_test(StrCompany_id) = "5072") Then
                ' The keys are not in list order (0, 4, 1, then 2, 3), which is harmless because
                ' IDToText.Equals matches on Id, not on position.
                cbxSpecial_function.Items.Add(New IDToText(0, "Förnätningstest EN ISO 10147"))
                cbxSpecial_function.Items.Add(New IDToText(4, "Förnätningstest ASTM D2765"))
                cbxSpecial_function.Items.Add(New IDToText(1, "Homogenitetstest"))
                ' The last two entries appear only when ShowFromVersion returns True for the given
                ' version string.
                If ShowFromVersion("16.1.5") Then
                    cbxSpecial_function.Items.Add(New IDToText(2, "Mätprotokoll - MFR"))
                    cbxSpecial_function.Items.Add(New IDToText(3, "Mätprotokoll - Skyddsrör"))
                End If
            Else
                cbxSpecial_function.Enabled = False
            End If
            If cbxSpecial_function.Items.Count > 0 Then cbxSpecial_function.SelectedIndex = 0
        Catch ex As Exception
            logg("Exception in bgwload_special_functions_RunWorkerCompleted - load_special_functions, message: " & ex.Message)
        End Try
    End Sub

    Private Sub bgwload_input_groups_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bgwload_input_groups.DoWork
        ' Runs off the UI thread and passes the company id and key to the admin service, whose
        ' DataSet becomes e.Result.
        Try
            ' If the call throws, the error is passed on in e.Error to the completed handler.
            e.Result = objwsAdmin.fensavo_get_setting_input_groups(StrCompany_id, StrCompany_key)
        Catch ex As Exception
            logg("Exception in bgwload_input_groups_RunWorkerCompleted - load_input_groups, message: " & ex.Message)
            ' Rethrowing after logging is what puts the exception into e.Error for the completed
            ' handler.
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' On error, shows the message and returns before Clear, so the previous list stays as it was.
    ''' </summary>
    Private Sub bgwload_input_groups_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwload_input_groups.RunWorkerCompleted
        Try
            If e.Error IsNot Nothing Then
                MessageBox.Show(e.Error.Message)
                Exit Sub
            End If
            cbxInput_group.Items.Clear()
            cbxInput_group.Items.Add(New IDToText(-1, "<" & tlFensavo.Tl(580) & ">"))
            Dim ds As DataSet = CType(e.Result, DataSet)
            Dim desc As String
            Dim record_no As Integer
            Dim input As Boolean
            If ds_is_valid(ds) Then
                For Each dr As DataRow In ds.Tables(0).Rows
                    desc = IIf(IsDBNull(dr.Item("description")), "", dr.Item("description"))
                    ' A DBNull record_no becomes -1, which the filter below treats as unusable.
                    record_no = IIf(IsDBNull(dr.Item("record_no")), -1, dr.Item("record_no"))
                    ' A DBNull input flag counts as False, so such rows are skipped.
                    input = IIf(IsDBNull(dr.Item("input")), False, dr.Item("input"))
                    'Only inputgroups that have input=1, a valid description and an id other than -1 should be loaded
                    If (Not String.IsNullOrEmpty(desc) And record_no <> -1 And input) Then cbxInput_group.Items.Add(New IDToText(record_no, desc))
                Next
            End If
            cbxInput_group.SelectedItem = -1
        Catch ex As Exception
            logg("Exception in bgwload_input_groups_RunWorkerCompleted - load_input_groups, message: " & ex.Message)
        End Try
    End Sub

    Private Sub bgwload_duration_type_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bgwload_duration_type.DoWork

    End Sub

    ''' <summary>
    ''' Replaces the list with two entries keyed 0 and 1.
    ''' </summary>
    Private Sub bgwload_duration_type_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwload_duration_type.RunWorkerCompleted
        Try
            cbxDuration_type.Items.Clear()
            cbxDuration_type.Items.Add(New TextToID(0, tlFensavo.Tl(5004)))
            cbxDuration_type.Items.Add(New TextToID(1, tlFensavo.Tl(80)))
            cbxDuration_type.SelectedItem = 0
        Catch ex As Exception
            logg("Exception in bgwload_duration_type_RunWorkerCompleted - load_duration_type, message: " & ex.Message)
        End Try
    End Sub

    Private Sub bgwload_extra_info_types_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bgwload_extra_info_types.DoWork

    End Sub

    ''' <summary>
    ''' Puts a -1 placeholder first, then entries keyed 0 and 1, in the editor's Properties.Items
    ''' collection.
    ''' </summary>
    Private Sub bgwload_extra_info_types_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwload_extra_info_types.RunWorkerCompleted
        Try
            cbeExtra_info_1.Properties.Items.Clear()
            cbeExtra_info_1.Properties.Items.Add(New TextToID(-1, "<" & tlFensavo.Tl(4421) & ">"))
            cbeExtra_info_1.Properties.Items.Add(New TextToID(0, tlFensavo.Tl(5110)))
            cbeExtra_info_1.Properties.Items.Add(New TextToID(1, tlFensavo.Tl(5111)))
            cbeExtra_info_1.SelectedItem = -1
        Catch ex As Exception
            logg("Exception in bgwload_extra_info_types_RunWorkerCompleted - load_duration_type, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' A failed service call is logged but not rethrown, so e.Error stays empty and the completed
    ''' handler runs its normal path with e.Result unset.
    ''' </summary>
    Private Sub bgwload_process_values_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bgwload_process_values.DoWork
        Try
            e.Result = objwsAdmin.fensavo_get_machine_process_parameters_for_company(StrCompany_id, StrCompany_key)
        Catch ex As Exception
            logg("Exception in bgwload_process_values_DoWork - load_process_values, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Starts with a -1 placeholder, then adds one entry per row whose parameter_name is not
    ''' DBNull, keyed by that row's record_no. Rows with a null name add nothing.
    ''' </summary>
    Private Sub bgwload_process_values_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwload_process_values.RunWorkerCompleted
        Try
            Dim ds As DataSet = CType(e.Result, DataSet)
            cmbProcess_values.Properties.Items.Clear()
            cmbProcess_values.Properties.Items.Add(New TextToID(-1, "<" & tlFensavo.Tl(4475) & ">"))
            Dim strDesc As String
            If ds_is_valid(ds) Then
                For Each dr As DataRow In ds.Tables(0).Rows
                    If Not IsDBNull(dr.Item("parameter_name")) Then
                        strDesc = dr.Item("parameter_name")
                        Dim it = New TextToID(dr.Item("record_no"), strDesc)
                        cmbProcess_values.Properties.Items.Add(it)
                    Else
                        cmbProcess_values.SelectedIndex = 0
                    End If
                Next
            End If
            ' Selects the first entry, the placeholder, once the list is built.
            If cmbProcess_values.Properties.Items.Count > 0 Then cmbProcess_values.SelectedIndex = 0
        Catch ex As Exception
            logg("Exception in bgwload_process_values_RunWorkerCompleted - load_process_values, message: " & ex.Message)
        End Try
    End Sub

    Private Sub bgwload_function_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bgwload_function.DoWork
    End Sub
    ''' <summary>
    ''' Fills the list only when it is empty, so running this worker again does not duplicate the
    ''' two fixed entries.
    ''' </summary>
    Private Sub bgwload_function_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwload_function.RunWorkerCompleted
        Try
            If cmbFunction.Properties.Items.Count() = 0 Then
                cmbFunction.Properties.Items.Add(New TextToID(-1, "<" & tlFensavo.Tl(4421) & ">"))
                cmbFunction.Properties.Items.Add(New TextToID(1, "5060-UNByte"))
            End If
        Catch ex As Exception
            logg("Exception in bgwload_function_RunWorkerCompleted - load_function, message: " & ex.Message)
        End Try
    End Sub

    Private Sub bgwload_multiple_order_settings_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bgwload_multiple_order_settings.DoWork
    End Sub
    ''' <summary>
    ''' The list is filled only once, as for cmbFunction, but the first entry is selected again on
    ''' every run.
    ''' </summary>
    Private Sub bgwload_multiple_order_settings_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwload_multiple_order_settings.RunWorkerCompleted
        Try
            If cmbMultiple_order_settings.Properties.Items.Count() = 0 Then
                cmbMultiple_order_settings.Properties.Items.Add(New TextToID(0, "<" & tlFensavo.Tl(1032) & ">"))
                cmbMultiple_order_settings.Properties.Items.Add(New TextToID(1, tlFensavo.Tl(6536)))
            End If
            If cmbMultiple_order_settings.Properties.Items.Count > 0 Then cmbMultiple_order_settings.SelectedIndex = 0
        Catch ex As Exception
            logg("Exception in bgwload_multiple_order_settings_RunWorkerCompleted - load_function, message: " & ex.Message)
        End Try
    End Sub

    Private Sub bgwload_activities_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bgwload_activities.DoWork
        Try
            ' The third argument True asks for the full activity list rather than only the
            ' editable ones.
            e.Result = objwsAdmin.fensavo_get_internal_activities_3_0_S(StrCompany_id, StrCompany_key, True)
        Catch ex As Exception
            logg("Exception in bgwload_activities_DoWork - load_activities, message: " & ex.Message)
            ' Rethrown so that the completed handler sees it in e.Error and shows it.
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' On error, shows the message and returns, leaving the grid and all three output combos
    ''' unchanged.
    ''' </summary>
    Private Sub bgwload_activities_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwload_activities.RunWorkerCompleted
        Try
            If e.Error IsNot Nothing Then
                MessageBox.Show(e.Error.Message)
                Exit Sub
            End If
            Dim ds As DataSet = CType(e.Result, DataSet)
            If ds_is_valid(ds) Then
                ' Binds the grid to the first table, or clears it when the DataSet is not valid,
                ' so old rows are not kept.
                gcActivities.DataSource = ds.Tables(0)
            Else
                gcActivities.DataSource = Nothing
            End If

            If bolLoad_layout Then
                ' The flag is cleared before the restore, so a restore that throws is not retried
                ' on later loads.
                bolLoad_layout = False
                restore_xml_settings(gcActivities, lhLayout_handler, "internal_activities")
            End If
            'Load comboboxen
            cmbOutput_on_deviation_create_activity.Items.Clear()
            ' All three combos get the same list: a -1 placeholder, then each row that has a
            ' non-empty description, keyed by its record_no.
            cmbOutput_on_ok_create_activity.Items.Clear()
            cmbOutput_on_create_create_activity.Items.Clear()

            Dim desc As String
            Dim rn As Integer
            cmbOutput_on_deviation_create_activity.Items.Add(New IDToText(-1, "<" & tlFensavo.Tl(4475) & ">"))
            cmbOutput_on_ok_create_activity.Items.Add(New IDToText(-1, "<" & tlFensavo.Tl(4475) & ">"))
            cmbOutput_on_create_create_activity.Items.Add(New IDToText(-1, "<" & tlFensavo.Tl(4475) & ">"))
            If ds_is_valid(ds) Then
                For Each dr As DataRow In ds.Tables(0).Rows
                    ' record_no is read without a DBNull check, so a null there throws and is
                    ' caught below, leaving the combos only partly filled.
                    rn = dr.Item("record_no")
                    desc = IIf(IsDBNull(dr.Item("description")), "", dr.Item("description"))
                    If Not String.IsNullOrEmpty(desc) Then
                        cmbOutput_on_deviation_create_activity.Items.Add(New IDToText(rn, desc))
                        cmbOutput_on_ok_create_activity.Items.Add(New IDToText(rn, desc))
                        cmbOutput_on_create_create_activity.Items.Add(New IDToText(rn, desc))
                    End If
                Next
            End If
            'StandardFÖRKLARING, 20180205, 0/1 i input-argumentet betyder inget. Den avgör om du ska ladda alla eller bara de du kan editera. Admin ska ladda alla.
            cmbOutput_on_deviation_create_activity.SelectedItem = -1
            cmbOutput_on_ok_create_activity.SelectedItem = -1
            cmbOutput_on_create_create_activity.SelectedItem = -1

            ' Hides each column for which IsColumnVisible returns False and sets its caption from
            ' tlTable.translate. This loop never sets Visible to True, so a hidden column stays
            ' hidden on reload.
            For Each c As DevExpress.XtraGrid.Columns.GridColumn In gvActivities.Columns
                If Not IsColumnVisible(c.FieldName) Then c.Visible = False
                c.Caption = tlTable.translate(c.FieldName)
            Next
            ' Sizes the columns to their content after the captions are set, so the new caption
            ' widths are taken into account.
            gvActivities.BestFitColumns()
        Catch ex As Exception
            logg("Exception in bgwload_activities_RunWorkerCompleted - load_activities, message: " & ex.Message)
        End Try
    End Sub

    Private Sub bgwload_tools_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bgwload_tools.DoWork
        Try
            ' Uses objws rather than objwsAdmin, and a failure is logged but not rethrown, so the
            ' completed handler still runs with e.Result unset.
            e.Result = objws.fensavo_get_tools_main(StrCompany_id, StrCompany_key)
        Catch ex As Exception
            logg("Exception in bgwload_tools_DoWork - load_tools, message: " & ex.Message)
        End Try
    End Sub

    Private Sub bgwload_tools_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwload_tools.RunWorkerCompleted
        Try
            ' Passes e.Result unchanged to add_tools_to_grid_look_up, which fills cbxTool_id from
            ' it.
            add_tools_to_grid_look_up(cbxTool_id, e.Result)
        Catch ex As Exception
            logg("Exception in bgwload_tools_RunWorkerCompleted - load_tools, message: " & ex.Message)
        End Try
    End Sub
#End Region

#Region "Events"

    Private Sub cbxPart_no_SelectedValueChanged(sender As Object, e As EventArgs) Handles cbxPart_no.SelectedValueChanged
        Try
            ' Selecting another part reloads the operation numbers through load_op_no.
            load_op_no()
        Catch ex As Exception
            logg("Exception in ucInternal_activity_admin - cbxPart_no_SelectedIndexChanged, message: " & ex.Message)
        End Try
    End Sub

    Private Sub cbxUseMultipleChecklists_CheckedChanged(sender As Object, e As EventArgs) Handles cbxUseMultipleChecklists.CheckedChanged
        ' Keeps the checklist control's Enabled state in step with the checkbox each time it
        ' changes.
        activityMultipleChecklist.Enabled = cbxUseMultipleChecklists.Checked
    End Sub

#End Region
End Class
