' Lets the user fetch box rows by a numeric serial number, show them in a grid whose visible
' columns come from a saved layout or a fixed default set, and edit the first row in a modal
' dialog. The fetch handler sets serial_no, and load_data fills dsData from the web service, so a
' fetch has to succeed before editing, because the edit handler reads row 0 of dsData. After the
' dialog closes, the same serial_no is reloaded. update_row sends the whole dataset back,
' including the added sign column.
Imports DevExpress.XtraGrid.Columns
Public Class uc5054_edit_SF90_box
    Private dsData As New DataSet
    Private serial_no As String
    Private user As String
    Private lhLayout_handler As Layout_Handler, tlTable As New Translate_Tables
    Public Sub New()
        InitializeComponent()
        ' The layout handler is tied to gcData and set up here, before load_data asks it to apply
        ' saved settings.
        lhLayout_handler = New Layout_Handler(gcData)

        'Viktigt att hårdkodade överskrifder anges med lowercase på variablerna.
        lhLayout_handler.Owner = usFensavo.Username
        lhLayout_handler.function_name = "SF90_edit_box"
        lhLayout_handler.custom_overview_menu_name = "table"

        Try
            ' A failed translation load is ignored so the control can still be created.
            tlTable.load_translation()
        Catch ex As Exception

        End Try

    End Sub

    Private Sub btnFetch_flag_Click(sender As Object, e As EventArgs) Handles btnFetch_flag.Click
        Try
            serial_no = InputBox("Ange serienummer att hämta.", "Vilket serienummer vill du redigera?",
                                     IIf(StrCompany_id = "1001", "773763", ""))
            ' A cancelled prompt also returns an empty string, so it ends here without fetching.
            If serial_no = "" Then Exit Sub
            If Not IsNumeric(Trim(serial_no)) Then
                MsgBox("Serienummer måste vara numeriskt.", MsgBoxStyle.Critical, StrApp)
                Exit Sub
            End If
            ' The trimmed string is compared as a number against the largest Int32 value, so
            ' "2147483647" passes and "2147483648" is rejected.
            If Trim(serial_no) > 2147483647 Then
                MsgBox("Orimligt serienummer, hämtning avbryts.", MsgBoxStyle.Critical, StrApp)
            Else
                load_data()
            End If

        Catch ex As Exception
            logg("Exception occurred in btnFetch_flag_Click, message : " & ex.Message)
        End Try
    End Sub

    Private Sub load_data()
        Try
            dsData = objws.fensavo_get_sf90_box_row(StrCompany_id, StrCompany_key, serial_no)
            If ds_is_valid(dsData) Then
                If dsData.Tables(0).Rows.Count > 1 Then
                    show_three_second_message("Mer än en rad påträffades, vilket tyder på felaktig data." & vbCrLf &
                    "Endast första radens värden tillåts ändras.", Me.ParentForm)
                End If
                ' Adds a sign column and fills it only in row 0 with the current user, so the
                ' dataset later passed to update_row carries the editor's name.
                Dim dcData As New DataColumn
                dcData.DataType = Type.GetType("System.String")
                dcData.ColumnName = "sign"
                dsData.Tables(0).Columns.Add(dcData)
                dsData.Tables(0).Rows(0).Item("sign") = usFensavo.Username
                gcData.DataSource = dsData
                gcData.DataSource = dsData.Tables(0)
                ' Hiding every column first means a column is shown only if the saved layout or
                ' load_default_layout turns it on.
                For Each dcColumn As GridColumn In gvData.Columns
                    dcColumn.Visible = False
                Next

                lhLayout_handler.load_settings_to_grid(False)

                'Om inte meas har sparat layout ge standard layout
                If gvData.VisibleColumns.Count = 0 Then
                    load_default_layout()
                End If

            Else
                MsgBox("Serienummer kunde inte hittas, hämtning avbryts.", MsgBoxStyle.Critical, StrApp)
                ' Clearing serial_no and the grid keeps a failed fetch from leaving earlier rows
                ' on screen.
                serial_no = ""
                gcData.DataSource = Nothing
            End If


        Catch ex As Exception
            logg("Exception occurred in load_data, message : " & ex.Message)
        End Try

    End Sub

    Private Sub load_default_layout()
        Try
            For Each dcColumn As GridColumn In gvData.Columns
                ' Matches on grid column names; only these six become visible, and all others stay
                ' hidden as load_data left them.
                Select Case dcColumn.Name
                    Case "colmachine_id", "colpack_flag_id", "colfrom_flag_id", "colserial_no", "colwork_order_no",
                         "colstorage_type"
                        dcColumn.Visible = True

                    Case Else

                End Select
            Next
        Catch ex As Exception
            logg("Exception occurred in load_default_layout, message : " & ex.Message)
        End Try

    End Sub

    Private Sub btnEdit_col_Click(sender As Object, e As EventArgs) Handles btnEdit_col.Click
        Try
            Dim fmEmpty_user_control_form As New frmEmpty_user_control_form With {
                 .StartPosition = FormStartPosition.CenterScreen,
                 .Text = tlFensavo.Tl(6834),
                 .Size = New Point(555, 300)
             }
            ' Setting the minimum and maximum to the same size keeps the dialog from being
            ' resized.
            fmEmpty_user_control_form.MinimumSize = fmEmpty_user_control_form.Size
            fmEmpty_user_control_form.MaximumSize = fmEmpty_user_control_form.Size
            ' Only row 0 is handed to the edit control, which matches the warning that only the
            ' first row may be changed.
            fmEmpty_user_control_form.Controls.Add(
             New uc5054_edit_sf90_data(dsData.Tables(0).Rows(0), "BOX"))
            fmEmpty_user_control_form.Dock = DockStyle.Fill
            fmEmpty_user_control_form.ShowDialog()
            fmEmpty_user_control_form.Dispose()
            ' Re-fetches with the unchanged serial_no so the grid shows the stored values after
            ' the dialog.
            load_data()

        Catch ex As Exception
            logg("Exception occurred in btnEdit_col_Click, message : " & ex.Message)
        End Try
    End Sub
    Private Sub btnUpdate_flag_Click(sender As Object, e As EventArgs)
        update_row(True)
    End Sub

    Private Sub update_row(Optional show_status As Boolean = False)
        Try
            ' On failure, the message appears only when show_status is False, and the method
            ' returns before the success message.
            If Not objws.fensavo_update_sf90_box_rows(StrCompany_id, StrCompany_key, dsData) Then
                If Not show_status Then show_three_second_message("Uppdatering av rad misslyckades, visade värden motsvarar inte innehållet i databasen.",
                                                 Me.ParentForm)
                Exit Sub
            End If
            If show_status Then show_three_second_message("Posten är uppdaterad.", Me.ParentForm)

        Catch ex As Exception
            logg("Exception in uc5054_SF90_edit_pallet_flag, message : " & ex.Message)
        End Try
    End Sub


    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        ' Closes the form that hosts this control.
        Me.ParentForm.Close()
    End Sub

End Class
