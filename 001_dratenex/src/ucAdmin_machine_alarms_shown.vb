' Lets an administrator choose a user and decide which machines' alarms are shown to that user,
' using two grids: the left grid lists machines not assigned and the right grid lists assigned
' ones. A background worker downloads the machine list, the users and the alarm user settings. Its
' completion fills the user combo, and the settings for the chosen user seed lstMachines_right.
' Every move button edits that list and then calls update_views, which splits the machine table
' between the two grids. Update sends the list to the service and reloads everything.
Imports DevExpress.XtraTab
Imports Newtonsoft.Json
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports DevExpress.XtraLayout
Imports dratenex.ucOverview
Imports DevExpress.XtraEditors.Controls
Imports System.Drawing.Printing

Public Class ucAdmin_machine_alarms_shown
    ''' <summary>
    ''' Filled by download_users on the worker thread and read afterwards on the UI thread;
    ''' update_lists checks for Nothing before using the machine and settings data.
    ''' </summary>
    Dim dsMachines, dsUsers, dsUser_settings As DataSet
    Dim ttTranslate As Translate_Tables
    Dim lhLayout_left, lhLayour_right As Layout_Handler
    ''' <summary>
    ''' Holds the object_no values assigned to selected_user; it alone decides which grid each
    ''' machine appears in and what btnUpdate_Click sends.
    ''' </summary>
    Dim lstMachines_right As New List(Of String)
    Dim selected_user As String

    Private Sub load_control() Handles Me.Load
        ' RunWorkerCompleted is raised on the UI thread, so it cannot run before this handler
        ' returns and the translation table and layout handlers below exist.
        If bgwLoad_users.IsBusy <> True Then bgwLoad_users.RunWorkerAsync()
        If bgwLoad_user_settings.IsBusy <> True Then bgwLoad_user_settings.RunWorkerAsync()

        ttTranslate = New Translate_Tables
        ttTranslate.load_translation()

        lhLayout_left = New Layout_Handler(gcLeft)
        lhLayout_left.Owner = usFensavo.Username
        lhLayout_left.function_name = "admin_machine_alarm_left"
        lhLayout_left.custom_overview_menu_name = "table"

        lhLayour_right = New Layout_Handler(gcRight)
        lhLayour_right.Owner = usFensavo.Username
        lhLayour_right.function_name = "admin_machine_alarm_right"
        lhLayour_right.custom_overview_menu_name = "table"

        Call translate_form()
    End Sub

    Private Sub translate_form()
        lblHeader.Text = tlFensavo.Tl(4298)
        lblUser.Text = tlFensavo.Tl(3612)

        btnUpdate.Text = tlFensavo.Tl(169) ' Update

    End Sub

    Private Sub download_users() Handles bgwLoad_users.DoWork
        dsMachines = objws.fensavo_get_machine_list(StrCompany_id, StrCompany_key)
        dsUsers = objwsAdmin.fensavo_get_users_3_0_N(StrCompany_id, StrCompany_key)
        dsUser_settings = objwsAdmin.fensavo_get_alarm_user_settings(StrCompany_id, StrCompany_key)
    End Sub

    Private Sub load_users_complete() Handles bgwLoad_users.RunWorkerCompleted
        Try
            If ds_is_valid(dsUsers) Then
                cmbUser.Properties.Items.Clear()

                For Each entity As DataRow In dsUsers.Tables(0).Rows
                    Dim id As String = IIf(IsDBNull(entity("username")), "", entity("username"))
                    ' Names are trimmed and nulls become empty, so first " John " with a null last
                    ' name gives "John " and the item reads "jd - John ".
                    Dim full_name As String = If(IsDBNull(entity("first_name")), "", LTrim(RTrim(entity("first_name")))) & " " & If(IsDBNull(entity("last_name")), "", LTrim(RTrim(entity("last_name"))))

                    ' Rows without a username are skipped, so every combo item carries a non-empty
                    ' value.
                    If id <> "" Then
                        cmbUser.Properties.Items.Add(New TextToValue(id, id & " - " & full_name))
                    End If
                Next

                If cmbUser.Properties.Items.Count > 0 Then
                    ' Selecting the first user may also raise SelectedIndexChanged, which rebuilds
                    ' the lists for that user.
                    cmbUser.SelectedIndex = 0
                End If
            End If

            Call update_lists()

        Catch ex As Exception
            logg("Error in ucAdmin_machine_alarms_shown - load_users_complete, message = " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Handles both the settings worker's completion and user changes; it replaces
    ''' lstMachines_right with the machine_id of every settings row whose username matches the
    ''' chosen user.
    ''' </summary>
    Private Sub update_lists() Handles bgwLoad_user_settings.RunWorkerCompleted
        If dsMachines IsNot Nothing And dsUser_settings IsNot Nothing Then
            If cmbUser.Properties.Items.Count > 0 Then
                selected_user = CType(cmbUser.SelectedItem, TextToValue).value
                lstMachines_right.Clear()

                For Each entity As DataRow In dsUser_settings.Tables(0).Rows
                    ' The list is cleared just above, so switching users drops any unsaved moves.
                    If entity("username") = selected_user Then
                        lstMachines_right.Add(entity("machine_id"))
                    End If
                Next

                Call update_views()
            End If
        End If
    End Sub

    Private Sub cmbUser_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbUser.SelectedIndexChanged
        Call update_lists()
    End Sub

    Private Sub btnRight_selected_Click(sender As Object, e As EventArgs) Handles btnRight_selected.Click
        Try
            Dim selected_rows() As Integer = gvLeft.GetSelectedRows

            If selected_rows.Length > 0 Then
                For Each row In selected_rows
                    Dim dr As DataRow = gvLeft.GetDataRow(row)
                    ' The left grid only shows machines not already in the list, so each id added
                    ' here is new.
                    lstMachines_right.Add(dr("object_no"))
                Next

                Call update_views()
            End If
        Catch ex As Exception
            logg("Error in ucAdmin_machine_alarms_shown - btnRight_selected_Click, message = " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Both views filter the same machine table, so a machine is in exactly one grid. For the list
    ''' {M1, M2}, the left filter is "object_no not in ('M1', 'M2')" and the right filter is
    ''' "object_no in ('M1', 'M2')".
    ''' </summary>
    Private Sub update_views()
        Dim dv_l As New DataView
        Dim dv_r As New DataView
        dv_l.Table = dsMachines.Tables(0)
        dv_r.Table = dsMachines.Tables(0)
        Dim all_selected As String = ""
        Dim i As Boolean = True

        For Each element In lstMachines_right
            If i = False Then
                all_selected &= ", "
            End If
            all_selected &= "'" & element & "'"

            i = False
        Next

        If all_selected <> "" Then
            dv_l.RowFilter = "object_no not in (" & all_selected & ")"
            dv_r.RowFilter = "object_no in (" & all_selected & ")"
        Else
            dv_l.RowFilter = ""
            ' With an empty list the IN clause would be invalid, so the left view shows everything
            ' and "1 = 2" is never true, which leaves the right grid empty.
            dv_r.RowFilter = "1 = 2"
        End If

        ' ToTable copies the filtered rows, so the grids are bound to snapshots and must be
        ' rebuilt after every change to the list.
        gcLeft.DataSource = dv_l.ToTable
        gcRight.DataSource = dv_r.ToTable

        Call restore_xml_settings(gcLeft, lhLayout_left)
        Call restore_xml_settings(gcRight, lhLayour_right)
    End Sub

    Private Sub btnLeft_selected_Click(sender As Object, e As EventArgs) Handles btnLeft_selected.Click
        Try
            Dim selected_rows() As Integer = gvRight.GetSelectedRows

            If selected_rows.Length > 0 Then
                For Each row In selected_rows
                    Dim dr As DataRow = gvRight.GetDataRow(row)
                    ' Removes only the first matching entry for each selected machine.
                    lstMachines_right.Remove(dr("object_no"))
                Next

                Call update_views()
            End If
        Catch ex As Exception
            logg("Error in ucAdmin_machine_alarms_shown - btnLeft_selected_Click, message = " & ex.Message)
        End Try
    End Sub

    Private Sub btnRight_all_Click(sender As Object, e As EventArgs) Handles btnRight_all.Click
        Try
            ' Selecting every row first lets the same per-row loop as the single-selection move
            ' transfer the whole left grid.
            gvLeft.SelectAll()
            Dim selected_rows() As Integer = gvLeft.GetSelectedRows

            If selected_rows.Length > 0 Then
                For Each row In selected_rows
                    Dim dr As DataRow = gvLeft.GetDataRow(row)
                    lstMachines_right.Add(dr("object_no"))
                Next

                Call update_views()
            End If
        Catch ex As Exception
            logg("Error in ucAdmin_machine_alarms_shown - btnRight_all_Click, message = " & ex.Message)
        End Try
    End Sub

    Private Sub btnLeft_all_Click(sender As Object, e As EventArgs) Handles btnLeft_all.Click
        Try
            lstMachines_right.Clear()

            Call update_views()
        Catch ex As Exception
            logg("Error in ucAdmin_machine_alarms_shown - btnLeft_all_Click, message = " & ex.Message)

        End Try
    End Sub

    ''' <summary>
    ''' Loads the handler's settings, then restores the saved layout file if it exists. Otherwise it
    ''' hides every column and shows only object_no and object_description, in that order, with
    ''' translated captions. Both grids use the same usFensavo.Overview_xml_filename path.
    ''' </summary>
    Private Sub restore_xml_settings(ByRef gcTable As GridControl, ByRef lhLayout_handler As Layout_Handler)
        Try
            If gcTable IsNot Nothing AndAlso lhLayout_handler IsNot Nothing Then
                lhLayout_handler.load_settings()
            End If

            If My.Computer.FileSystem.FileExists(usFensavo.Overview_xml_filename) Then
                gcTable.MainView.RestoreLayoutFromXml(usFensavo.Overview_xml_filename)
            Else
                Dim grid_view As Views.Grid.GridView = gcTable.ViewCollection(0)

                For Each col As Columns.GridColumn In grid_view.Columns
                    col.Visible = False
                    col.Caption = ttTranslate.translate(col.FieldName)
                Next

                grid_view.Columns("object_no").Visible = True
                grid_view.Columns("object_description").Visible = True
                grid_view.Columns("object_no").VisibleIndex = 0
                grid_view.Columns("object_description").VisibleIndex = 1

                grid_view.BestFitColumns()

                ' Turning off auto width keeps the best-fit widths instead of stretching the
                ' columns to fill the grid.
                grid_view.OptionsView.ColumnAutoWidth = False
            End If
        Catch ex As Exception
            logg("Errors occurred in ucAdmin_machine_alarms_shown - load_xml_settings message : " & ex.Message)
        End Try
    End Sub

    Private Sub btnUpdate_Click(sender As Object, e As EventArgs) Handles btnUpdate.Click
        Try
            ' The upper bound is Count - 1, so an empty list gives a zero-length array and clears
            ' the user's assignments.
            Dim array_for_updating(lstMachines_right.Count - 1) As String
            Dim index As Integer = 0

            For Each element In lstMachines_right
                array_for_updating(index) = element

                index += 1
            Next

            objwsAdmin.fensavo_update_alarm_user_settings(StrCompany_id, StrCompany_key, selected_user, array_for_updating)

            ' Reloading refills the combo and selects index 0 again, so the view returns to the
            ' first user after saving.
            If bgwLoad_users.IsBusy <> True Then bgwLoad_users.RunWorkerAsync()

        Catch ex As Exception
            logg("Errors occurred in ucAdmin_machine_alarms_shown - btnUpdate_Click message : " & ex.Message)
        End Try
    End Sub
End Class
