' Fills lookup dictionaries and combo boxes from the loaded datasets, filters the admin and
' standard calendar grids, and drives the admin buttons for calendar adjustments. The object-type
' combo decides which single object selector is enabled, using the same type numbers 1 to 7 that
' create_dictionaries puts in dictTypes and that btnEdit_Click reads from a row's object_type.
' btnEdit_Click copies the selected grid row into the editors and stores its record_no in
' selected_row, which btnUpdate_Click then checks before saving. Deleting goes through a web
' service call and then reloads the adjustments with a background worker.
Imports DevExpress.XtraEditors.Controls
Imports System.ComponentModel
Imports DevExpress.XtraBars.Ribbon
Imports DevExpress.XtraEditors.ViewInfo
Imports dratenex.modShared
Imports DevExpress.XtraEditors

Partial Public Class frmCalendar_adjustment2
    Inherits DevExpress.XtraEditors.XtraForm


    ''' <summary>
    ''' Only dictTypes is cleared, so calling this again keeps the entries already in the other
    ''' dictionaries and adds only keys not yet present. Any exception stops the remaining loops and
    ''' is only logged, so the dictionaries after the failing one stay unfilled.
    ''' </summary>
    Private Sub create_dictionaries()
        Try
            dictTypes.Clear()
            ' The keys 1 to 7 are the type numbers that cbxObject_type_SelectedIndexChanged and
            ' btnEdit_Click switch on.
            dictTypes.Add(1, tlFensavo.Tl(274))  'ALL
            dictTypes.Add(2, tlFensavo.Tl(2))  'DEPARTMENT
            dictTypes.Add(3, tlFensavo.Tl(331))  'ZONE
            dictTypes.Add(4, tlFensavo.Tl(332))  'CATEGORY
            dictTypes.Add(5, tlFensavo.Tl(17))  'MACHINE
            dictTypes.Add(6, tlFensavo.Tl(18))  'CALENDAR
            ' Key 7 matches the 'Line' case in the object-type handler.
            dictTypes.Add(7, tlFensavo.Tl(939))

            ' The ContainsKey check skips duplicate codes, so the first row's description wins and
            ' Add never throws on a repeated code.
            For Each rowDepartment As DataRow In dsDepartments.Tables(0).Rows
                If Not (dictDepartments.ContainsKey(rowDepartment.Item("code"))) Then
                    dictDepartments.Add(rowDepartment.Item("code"), rowDepartment.Item("description"))
                End If
            Next

            For Each rowZone As DataRow In dsZones.Tables(0).Rows
                If Not (dictZones.ContainsKey(rowZone.Item("code"))) Then
                    dictZones.Add(rowZone.Item("code"), rowZone.Item("description"))
                End If
            Next

            For Each rowCategory As DataRow In dsCategories.Tables(0).Rows
                If Not (dictCategories.ContainsKey(rowCategory.Item("code"))) Then
                    dictCategories.Add(rowCategory.Item("code"), rowCategory.Item("description"))
                End If
            Next

            ' Machines are keyed by object_no, not by a code column.
            For Each rowMachine As DataRow In dsMachines.Tables(0).Rows
                If Not (dictMachines.ContainsKey(rowMachine.Item("object_no"))) Then
                    dictMachines.Add(rowMachine.Item("object_no"), rowMachine.Item("object_description"))
                End If
            Next

            For Each rowShift As DataRow In dsShifts.Tables(0).Rows
                If Not (dictShifts.ContainsKey(rowShift.Item("shift_code"))) Then
                    dictShifts.Add(rowShift.Item("shift_code"), rowShift.Item("shift_description"))
                End If
            Next
            For Each rowCalendar As DataRow In dsCalendar.Tables(0).Rows
                If Not (dictCalendars.ContainsKey(rowCalendar.Item("calendar_id"))) Then
                    dictCalendars.Add(rowCalendar.Item("calendar_id"), rowCalendar.Item("calendar_description"))
                End If
            Next

            ' Despite the loop variable's name, this walks the line dataset and keys entries by
            ' line_id.
            For Each rowCalendar As DataRow In dsLine.Tables(0).Rows
                If Not (dictLines.ContainsKey(rowCalendar.Item("line_id"))) Then
                    dictLines.Add(rowCalendar.Item("line_id"), rowCalendar.Item("line_description"))
                End If
            Next

        Catch ex As Exception

            logg("Could not create dictionaries in frmCalendar_adjustment - create_dictionaries, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")

        End Try

    End Sub

    ''' <summary>
    ''' Each caption is the translation of the column's field name, so this must run after both
    ''' grids have their columns.
    ''' </summary>
    Private Sub translate_column_headers()

        For Each c As DevExpress.XtraGrid.Columns.GridColumn In gvAdmin.Columns
            c.Caption = ttTranslate.translate(c.FieldName)
        Next
        For Each c As DevExpress.XtraGrid.Columns.GridColumn In gvCalendar.Columns
            c.Caption = ttTranslate.translate(c.FieldName)
        Next

    End Sub

    ''' <summary>
    ''' When checked, only rows whose end_time is later than the current moment are kept. The filter
    ''' compares against a literal built from Now in year-to-second order.
    ''' </summary>
    Private Sub update_grid_admin() Handles ceAdmin.CheckedChanged

        If ceAdmin.Checked Then
            dvAdmin.RowFilter = "end_time > '" & Now.ToString("yyyy-MM-dd HH:mm:ss") & "'"
        Else
            dvAdmin.RowFilter = ""
        End If

        ' ToTable copies the filtered rows into a new table, so the grid shows a snapshot that
        ' only changes when this handler runs again.
        gcAdmin.DataSource = dvAdmin.ToTable
    End Sub

    ''' <summary>
    ''' Same filter logic as update_grid_admin, applied to the standard calendar view and grid.
    ''' </summary>
    Private Sub update_grid_standard(sender As Object, e As EventArgs) Handles ceStandard.CheckedChanged

        If ceStandard.Checked Then
            dvStandard.RowFilter = "end_time > '" & Now.ToString("yyyy-MM-dd HH:mm:ss") & "'"
        Else
            dvStandard.RowFilter = ""
        End If

        gcCalendar.DataSource = dvStandard.ToTable

    End Sub

    ''' <summary>
    ''' Expects "code" and "description" columns in the first table. For example, code 10 with
    ''' description Assembly shows as "10 - Assembly", with 10 as the item's value.
    ''' </summary>
    Private Sub load_combobox(ByRef cb As ComboBoxEdit, ByRef ds As DataSet)
        Try
            cb.Properties.Items.Clear()
            For Each row As DataRow In ds.Tables(0).Rows
                cb.Properties.Items.Add(New TextToValue(row("code"), row("code") & " - " & row("description")))
            Next


            ' An empty dataset leaves the combo with no selection. Otherwise the first item is
            ' preselected, and this can raise the combo's SelectedIndexChanged.
            If cb.Properties.Items.Count > 0 Then cb.SelectedIndex = 0

        Catch ex As Exception
            logg("Could not load data to combobox in frmCalendar_adjustment - load_combobox, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try

    End Sub
    ''' <summary>
    ''' Same pattern as load_combobox, but it reads the machine columns object_no and
    ''' object_description.
    ''' </summary>
    Private Sub load_machines(ByRef cb As ComboBoxEdit, ByRef ds As DataSet)
        Try
            cb.Properties.Items.Clear()
            For Each row As DataRow In ds.Tables(0).Rows
                cb.Properties.Items.Add(New TextToValue(row("object_no"), row("object_no") & " - " & row("object_description")))
            Next


            If cb.Properties.Items.Count > 0 Then cb.SelectedIndex = 0

        Catch ex As Exception
            logg("Could not load data to combobox in frmCalendar_adjustment - load_machines, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try

    End Sub
    Private Sub load_shifts(ByRef cb As ComboBoxEdit, ByRef ds As DataSet)
        Try
            cb.Properties.Items.Clear()
            For Each row As DataRow In ds.Tables(0).Rows
                ' Shift items are wrapped in TextToID rather than TextToValue, unlike the other
                ' loaders.
                cb.Properties.Items.Add(New TextToID(row("shift_code"), row("shift_code") & " - " & row("shift_description")))
            Next


            If cb.Properties.Items.Count > 0 Then cb.SelectedIndex = 0

        Catch ex As Exception
            logg("Could not load data to combobox in frmCalendar_adjustment - load_machines, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try

    End Sub
    ''' <summary>
    ''' Same pattern, keyed by calendar_id with calendar_description as text.
    ''' </summary>
    Private Sub load_calendars(ByRef cb As ComboBoxEdit, ByRef ds As DataSet)
        Try
            cb.Properties.Items.Clear()
            For Each row As DataRow In ds.Tables(0).Rows
                cb.Properties.Items.Add(New TextToValue(row("calendar_id"), row("calendar_id") & " - " & row("calendar_description")))
            Next


            If cb.Properties.Items.Count > 0 Then cb.SelectedIndex = 0

        Catch ex As Exception
            logg("Could not load data to combobox in frmCalendar_adjustment - load calendars, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try

    End Sub

    ''' <summary>
    ''' The table and column names come from the clsData object instead of being fixed. The For Each
    ''' evaluates getData() once before iterating.
    ''' </summary>
    Private Sub load_line(ByRef cb As ComboBoxEdit, data As clsData)
        Try
            cb.Properties.Items.Clear()
            For Each row As DataRow In data.getData().Tables(data.dataTableName).Rows
                cb.Properties.Items.Add(New TextToValue(row(data.codeName), row(data.codeName) & " - " & row(data.descriptionName)))
            Next


            If cb.Properties.Items.Count > 0 Then cb.SelectedIndex = 0

        Catch ex As Exception
            logg("Could not load data to combobox in frmCalendar_adjustment - load line, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try

    End Sub


    ''' <summary>
    ''' Cases 2 to 7 each enable exactly one selector and disable the rest. Case 1 (ALL) and any
    ''' unknown type disable every selector, so the user can only pick an object for the chosen
    ''' type.
    ''' </summary>
    Private Sub cbxObject_type_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbxObject_type.SelectedIndexChanged
        ' TryCast expects the selected item to be a TextToID whose ID is one of the dictTypes
        ' keys.
        Select Case TryCast(cbxObject_type.SelectedItem, TextToID).ID
            Case 1 'ALL
                cbxDepartment.Enabled = False
                cbxZone.Enabled = False
                cbxCategory.Enabled = False
                cbxMachine.Enabled = False
                cmbCalendar.Enabled = False
                cmbLine.Enabled = False
            Case 2 'DEPARTMENT
                cbxDepartment.Enabled = True
                cbxZone.Enabled = False
                cbxCategory.Enabled = False
                cbxMachine.Enabled = False
                cmbCalendar.Enabled = False
                cmbLine.Enabled = False
            Case 3 'ZONE
                cbxDepartment.Enabled = False
                cbxZone.Enabled = True
                cbxCategory.Enabled = False
                cbxMachine.Enabled = False
                cmbCalendar.Enabled = False
                cmbLine.Enabled = False
            Case 4 'CATEGORY
                cbxDepartment.Enabled = False
                cbxZone.Enabled = False
                cbxCategory.Enabled = True
                cbxMachine.Enabled = False
                cmbCalendar.Enabled = False
                cmbLine.Enabled = False
            Case 5 'MACHINE
                cbxDepartment.Enabled = False
                cbxZone.Enabled = False
                cbxCategory.Enabled = False
                cbxMachine.Enabled = True
                cmbCalendar.Enabled = False
                cmbLine.Enabled = False

            Case 6 'Calendar
                cbxDepartment.Enabled = False
                cbxZone.Enabled = False
                cbxCategory.Enabled = False
                cbxMachine.Enabled = False
                cmbCalendar.Enabled = True
                cmbLine.Enabled = False

            Case 7 'Line
                cbxDepartment.Enabled = False
                cbxZone.Enabled = False
                cbxCategory.Enabled = False
                cbxMachine.Enabled = False
                cmbCalendar.Enabled = False
                cmbLine.Enabled = True
            Case Else
                cbxDepartment.Enabled = False
                cbxZone.Enabled = False
                cbxCategory.Enabled = False
                cbxMachine.Enabled = False
                cmbCalendar.Enabled = False
                cmbLine.Enabled = False
        End Select
    End Sub

    Private Sub btnDelete_Click(sender As Object, e As EventArgs) Handles btnDelete.Click
        Try
            ' The confirmation comes first. After a Yes, the delete only happens when exactly one
            ' admin row is selected, so zero or several selected rows do nothing.
            If MsgBox(tlFensavo.Tl(4563), MsgBoxStyle.Question + MsgBoxStyle.YesNo, StrApp) = MsgBoxResult.Yes Then
                If gvAdmin.SelectedRowsCount = 1 Then
                    ' The record number comes from the underlying DataRow of the first selected
                    ' grid handle.
                    Dim rowNo As Integer = gvAdmin.GetDataRow(gvAdmin.GetSelectedRows(0))("record_no")
                    DeleteAdjustment(rowNo)
                End If
            End If
        Catch ex As Exception
            logg("could not delete row in frmCalerndar_adjustments - btnDelete_Click, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    Private Sub DeleteAdjustment(record_no As Integer)
        ' Record numbers of zero or below are ignored, so no service call and no reload happen.
        If record_no > 0 Then
            objws.fensavo_delete_calendar_adjustment(StrCompany_id, StrCompany_key, record_no)
            ' If a reload is already running, no second one is started, and that running load
            ' alone decides what the grid shows after this delete.
            If Not bgwLoad_calendar_adjustments.IsBusy Then
                bgwLoad_calendar_adjustments.RunWorkerAsync()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Copies the single selected adjustment into the editors and remembers its record_no in
    ''' selected_row for btnUpdate_Click.
    ''' </summary>
    Private Sub btnEdit_Click(sender As Object, e As EventArgs) Handles btnEdit.Click
        Try
            If gvAdmin.SelectedRowsCount = 1 Then
                Dim row As DataRow = gvAdmin.GetDataRow(gvAdmin.GetSelectedRows(0))
                selected_row = row("record_no")

                ' A record_no of -1 disables Update, and the editors keep their previous values.
                If selected_row <> -1 Then
                    Dim typeno As Integer = row("object_type")
                    cbxObject_type.SelectedItem = typeno
                    ' object_id goes into the selector matching the type number. Type 1 (ALL) has
                    ' no selector to fill.
                    Select Case typeno
                        Case 2
                            cbxDepartment.SelectedItem = row("object_id")
                        Case 3
                            cbxZone.SelectedItem = row("object_id")
                        Case 4
                            cbxCategory.SelectedItem = row("object_id")
                        Case 5
                            cbxMachine.SelectedItem = row("object_id")
                        Case 6
                            cmbCalendar.SelectedItem = row("object_id")
                        Case 7
                            cmbLine.SelectedItem = row("object_id")
                        Case 1
                    End Select
                    ' Each timestamp is split between two editors: for a start at 14:30, the date
                    ' editor gets that day at midnight and the time editor gets the TimeSpan
                    ' 14:30:00.
                    deStart_time.DateTime = CDate(row("start_time")).Date
                    teStart_time.EditValue = CDate(row("start_time")).TimeOfDay
                    deEnd_time.DateTime = CDate(row("end_time")).Date
                    teEnd_time.EditValue = CDate(row("end_time")).TimeOfDay
                    cbxShift_code.SelectedItem = row("shift_code")
                    ' Update stays enabled after this until a later edit finds a row with
                    ' record_no -1.
                    btnUpdate.Enabled = True

                Else
                    btnUpdate.Enabled = False
                End If

            End If

        Catch ex As Exception
            logg("could not delete row in frmCalerndar_adjustments - btnEdit_Click, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    Private Sub btnUpdate_Click(sender As Object, e As EventArgs) Handles btnUpdate.Click
        Try
            ' Saving as an update needs selected_row, set by btnEdit_Click, to be something other
            ' than -1. The True flag marks an update, and btnCreate_Click passes False.
            If selected_row <> -1 Then save_row(True, "manual creation")
        Catch ex As Exception
            logg("could not delete row in frmCalerndar_adjustments - btnUpdate_Click, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try

    End Sub

    Private Sub btnCreate_Click(sender As Object, e As EventArgs) Handles btnCreate.Click
        Try
            ' Saves the current editor values with the same origin text as an update, but with
            ' False for a new row.
            save_row(False, "manual creation")
        Catch ex As Exception
            logg("could not delete row in frmCalerndar_adjustments - btnCreate_Click, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
End Class
