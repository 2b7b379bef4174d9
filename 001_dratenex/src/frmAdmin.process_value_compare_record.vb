' Fills the admin form's process-value pickers from process headings returned by
' objws.fensavo_get_process_headings_3_0. The parameterless loader passes an empty machine id,
' binds two search look-up editors through LoadSearchLookUpEditProcessValue, and fills three combo
' boxes with "machine_id:parameter_name" entries. The overload that takes a machine id fills five
' other combo boxes with parameter names only. Every list gets a placeholder entry with id -1,
' which is selected after loading, so a value of -1 means nothing is chosen. Exceptions are
' logged, left as a breadcrumb and sent to Bugsnag rather than rethrown, which can leave controls
' partly filled.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Columns
Partial Public Class frmAdmin
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' The placeholder row is inserted into the caller's DataTable itself, so the caller's later
    ''' loops see it too. Passing the same DataSet twice yields one placeholder, and both editors
    ''' show it, even when the second call passes False.
    ''' </summary>
    Private Sub LoadSearchLookUpEditProcessValue(ByVal dsData As DataSet, ByVal sleSearch_look_up_edit As DevExpress.XtraEditors.SearchLookUpEdit, Optional bolNone_row As Boolean = True)
        Try
            ' Set none row on the dataset
            If bolNone_row AndAlso ds_is_valid(dsData) AndAlso (IsDBNull(dsData.Tables(0).Rows(0)("parameter_name")) OrElse dsData.Tables(0).Rows(0)("parameter_name") <> "<" & tlFensavo.Tl(580) & ">") Then
                ' Create an empty row in the DataTable.
                Dim drNew As DataRow = dsData.Tables(0).NewRow()
                drNew("record_no") = -1
                drNew("parameter_name") = "<" & tlFensavo.Tl(580) & ">"
                ' Insert the empty row at the first position of the DataTable.
                dsData.Tables(0).Rows.InsertAt(drNew, 0)
            End If

            ' AutoPopulateColumns is turned off so the popup keeps only the three columns added
            ' below, instead of one column per table column.
            sleSearch_look_up_edit.Properties.DataSource = Nothing
            sleSearch_look_up_edit.Properties.PopupView.OptionsBehavior.AutoPopulateColumns = False
            ' A new DataView is built over the modified table, so the inserted placeholder row is
            ' part of the bound data.
            sleSearch_look_up_edit.Properties.DataSource = New DataView(dsData.Tables(0))
            sleSearch_look_up_edit.Properties.DisplayMember = "parameter_name"
            sleSearch_look_up_edit.Properties.ValueMember = "record_no"

            sleSearch_look_up_edit.Properties.PopupView.Columns.Clear()

            ' record_no is the ValueMember. It stays in the view as a hidden column, so it is not
            ' shown while the value still comes from it.
            Dim col_record_no As GridColumn = sleSearch_look_up_edit.Properties.PopupView.Columns.AddField("record_no")
            col_record_no.Visible = False
            col_record_no.Caption = tlFensavo.Tl(2239)

            Dim col_machine_id As GridColumn = sleSearch_look_up_edit.Properties.PopupView.Columns.AddField("machine_id")
            col_machine_id.VisibleIndex = 0
            col_machine_id.Caption = tlFensavo.Tl(1)

            Dim col_parameter_name As GridColumn = sleSearch_look_up_edit.Properties.PopupView.Columns.AddField("parameter_name")
            col_parameter_name.VisibleIndex = 1
            col_parameter_name.Caption = tlFensavo.Tl(2147)

            ' Selects the row whose record_no is -1, which is the placeholder. If no row has -1,
            ' no row matches this value.
            sleSearch_look_up_edit.EditValue = -1

        Catch ex As Exception
            'Catch the exception.
            logg("Exception in frmAdmin - LoadSearchLookUpEdit, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            ' The error is reported and swallowed, so callers continue with whatever binding was
            ' completed.
            LeaveBreadCrumbs("Errors occurred frmAdmin - LoadSearchLookUpEdit", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    Private Sub load_process_value_compare_process_record()
        Try
            cbxProcess_value_alarm_compare_process_record_link_1.Items.Clear()
            cbxProcess_value_alarm_compare_process_record_link_1.Items.Add(New TextToID(-1, "<Ingen>"))

            cbxProcess_value_good_qty_order_number.Items.Clear()
            cbxProcess_value_good_qty_order_number.Items.Add(New TextToID(-1, "<Ingen>"))

            cmbStop_reason_stop_code_record_link.Items.Clear()
            cmbStop_reason_stop_code_record_link.Items.Add(New TextToID(-1, "<Ingen>"))

            ' The empty machine id differs from the overload below, which passes a specific
            ' machine id.
            Dim dsData As DataSet = objws.fensavo_get_process_headings_3_0(StrCompany_id, StrCompany_key, "")
            If ds_is_valid(dsData) Then
                LoadSearchLookUpEditProcessValue(dsData, sluProcess_value_cloned_value)
                ' False is enough here because the previous call has already inserted the
                ' placeholder into this same table.
                LoadSearchLookUpEditProcessValue(dsData, sluProcess_value_other_change_value, False)
                Dim _text As String
                Dim _id As Integer
                For Each drRow As DataRow In dsData.Tables(0).Rows
                    ' For machine_id "M1" and parameter_name "Temp", the text is "M1:Temp". A
                    ' DBNull name gives Nothing.
                    _text = IIf(IsDBNull(drRow("parameter_name")), Nothing, drRow("machine_id") & ":" & drRow("parameter_name"))
                    _id = IIf(IsDBNull(drRow("record_no")), -1, drRow("record_no"))
                    ' Rows with a null name, a null record_no (mapped to -1) or a non-positive id
                    ' are skipped. This also drops the -1 placeholder row that
                    ' LoadSearchLookUpEditProcessValue inserted, so the combos keep only their own
                    ' "<Ingen>" entry.
                    If String.IsNullOrEmpty(_text) = False AndAlso _id > 0 Then
                        cbxProcess_value_alarm_compare_process_record_link_1.Items.Add(New TextToID(_id, _text))
                        cbxProcess_value_good_qty_order_number.Items.Add(New TextToID(_id, _text))
                        cmbStop_reason_stop_code_record_link.Items.Add(New TextToID(_id, _text))
                    End If
                Next
            End If

            ' Index 0 is always the "<Ingen>" entry added before the fetch, so this is valid even
            ' when the dataset was not valid.
            cbxProcess_value_alarm_compare_process_record_link_1.SelectedIndex = 0
            cbxProcess_value_good_qty_order_number.SelectedIndex = 0
            cmbStop_reason_stop_code_record_link.SelectedIndex = 0

        Catch ex As Exception
            'Catch the exception.
            logg("Exception in frmAdmin - load_process_value_compare_process_record, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmAdmin - load_process_value_compare_process_record", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Reloads the machine-specific pickers. It clears them first, so repeated calls for different
    ''' machines do not pile up entries.
    ''' </summary>
    Private Sub load_process_value_compare_process_record(ByVal machine_id As String)
        Try
            cbxProcess_values_compare_process_value_1.Items.Clear()
            cbxProcess_values_compare_process_value_2.Items.Clear()
            ' These two controls keep their items under Properties, while the other three expose
            ' Items directly.
            cbxProcess_values_arithmetic_process_value_1.Properties.Items.Clear()
            cbxProcess_values_arithmetic_process_value_2.Properties.Items.Clear()
            cbxProcess_values_interval_link.Items.Clear()

            cbxProcess_values_compare_process_value_1.Items.Add(New TextToID(-1, "<Ingen>"))
            cbxProcess_values_compare_process_value_2.Items.Add(New TextToID(-1, "<Ingen>"))
            cbxProcess_values_arithmetic_process_value_1.Properties.Items.Add(New TextToID(-1, "<Ingen>"))
            cbxProcess_values_arithmetic_process_value_2.Properties.Items.Add(New TextToID(-1, "<Ingen>"))
            cbxProcess_values_interval_link.Items.Add(New TextToID(-1, "<Ingen>"))

            Dim dsData As DataSet = objws.fensavo_get_process_headings_3_0(StrCompany_id, StrCompany_key, machine_id)
            If ds_is_valid(dsData) Then
                Dim _text As String
                Dim _id As Integer
                For Each drRow As DataRow In dsData.Tables(0).Rows
                    ' Unlike the parameterless loader, the text is not prefixed with the machine
                    ' id.
                    _text = IIf(IsDBNull(drRow("parameter_name")), Nothing, drRow("parameter_name"))
                    _id = IIf(IsDBNull(drRow("record_no")), -1, drRow("record_no"))
                    If String.IsNullOrEmpty(_text) = False AndAlso _id > 0 Then
                        cbxProcess_values_compare_process_value_1.Items.Add(New TextToID(_id, _text))
                        cbxProcess_values_compare_process_value_2.Items.Add(New TextToID(_id, _text))
                        cbxProcess_values_arithmetic_process_value_1.Properties.Items.Add(New TextToID(_id, _text))
                        cbxProcess_values_arithmetic_process_value_2.Properties.Items.Add(New TextToID(_id, _text))
                        cbxProcess_values_interval_link.Items.Add(New TextToID(_id, _text))
                    End If
                Next
            End If

            ' Resets all five pickers to the "<Ingen>" entry, so any earlier selection is lost on
            ' each reload.
            cbxProcess_values_compare_process_value_1.SelectedIndex = 0
            cbxProcess_values_compare_process_value_2.SelectedIndex = 0
            cbxProcess_values_arithmetic_process_value_1.SelectedIndex = 0
            cbxProcess_values_arithmetic_process_value_2.SelectedIndex = 0
            cbxProcess_values_interval_link.SelectedIndex = 0
        Catch ex As Exception
            'Catch the exception.
            logg("Exception in frmAdmin - load_process_value_compare_process_record, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmAdmin - load_process_value_compare_process_record", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try
    End Sub
End Class
