' Lets the user load one pallet-flag record by its flag ID, show it in a single-row grid, and
' change it in place. The record comes from the web service into dsData. Each edit works on grid
' row 0, which is a row of that same table, so update_row can send the whole dataset back. Undo
' and redo clear and restore the machining and blasting times through two backup fields. Every
' action after fetching assumes a row is loaded; when none is, the resulting exception is caught
' and logged.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid

Public Class uc5054_SF90_edit_pallet_flag
    ''' <summary>
    ''' Holds the fetched record; update_row sends this whole dataset, so edits must be made on its
    ''' rows.
    ''' </summary>
    Dim dsData As New DataSet
    ''' <summary>
    ''' Row 0 of the loaded table; the column editor gets it, and its record_no is used to reload
    ''' afterwards.
    ''' </summary>
    Dim bckFetched_row As DataRow
    Dim rBacked_up_fetched_row As DataRow
    ''' <summary>
    ''' Last machining time cleared by undo; the default Date (Nothing) means there is nothing to
    ''' restore.
    ''' </summary>
    Dim strBck_time_in_machining As Date
    ''' <summary>
    ''' Last blasting time cleared by undo, with the same Nothing convention as the machining
    ''' backup.
    ''' </summary>
    Dim strBck_time_in_blasting As Date
    Dim current_flag_id As String
    Dim user As String
    Dim lhLayout_handler As Layout_Handler
    Dim tlTable As New Translate_Tables
    ''' <summary>
    ''' The layout handler is bound to gcData and saves and loads layouts under this function name.
    ''' A failure to load translations is ignored so the control still opens.
    ''' </summary>
    Public Sub New(ByVal user_id As String)
        InitializeComponent()
        user = user_id
        lhLayout_handler = New Layout_Handler(gcData)
        lhLayout_handler.Owner = usFensavo.Username
        lhLayout_handler.function_name = "SF90_edit_pallet_flag"
        lhLayout_handler.custom_overview_menu_name = "table"
        Try
            tlTable.load_translation()
        Catch ex As Exception

        End Try


    End Sub

    Private Sub btnFetch_flag_Click(sender As Object, e As EventArgs) Handles btnFetch_flag.Click
        Try
            ' InputBox returns an empty string on cancel, so cancelling leaves the control
            ' unchanged.
            current_flag_id = InputBox("Ange flaggID att hämta.", "Vilket flaggID vill du redigera?")
            If current_flag_id = "" Then
                Exit Sub
            ElseIf Not IsNumeric(Trim(current_flag_id)) Then
                MsgBox("FlaggID måste vara numeriskt.", vbCritical, StrApp)
                Exit Sub
            ElseIf CDbl(Trim(current_flag_id)) > Integer.MaxValue Then
                MsgBox("Orimligt flaggID, hämtning avbryts.", vbCritical, StrApp)
                Exit Sub
            End If


            dsData = objws.fensavo_get_sf90_row(StrCompany_id, StrCompany_key, CInt(current_flag_id))
            If ds_is_valid(dsData) Then
                ' Adds an extra string column named sign and fills it with the current user name
                ' before the grid is bound, so it is part of the dataset that is later saved.
                Dim sign_dc As New DataColumn
                sign_dc.DataType = Type.GetType("System.String")
                sign_dc.ColumnName = "sign"
                dsData.Tables(0).Columns.Add(sign_dc)
                dsData.Tables(0).Rows(0)("sign") = usFensavo.Username
                gcData.DataSource = dsData
                ' Replaces the typed ID with the stored record_no of the returned row.
                current_flag_id = dsData.Tables(0).Rows(0)("record_no")
                ' A new record clears both undo backups, so redo cannot put one flag's times onto
                ' another.
                strBck_time_in_blasting = Nothing
                strBck_time_in_machining = Nothing
                bckFetched_row = dsData.Tables(0).Rows(0)
                gcData.DataSource = dsData.Tables(0)
                ' Hides every column before the saved layout is applied. If that layout shows no
                ' columns, the default set is shown instead.
                For Each clm As GridColumn In gvData.Columns
                    clm.Visible = False
                Next
                lhLayout_handler.load_settings_to_grid(False)
                If gvData.VisibleColumns.Count = 0 Then
                    load_default_layout()
                End If
            Else
                MsgBox("FlaggID kunde inte hittas, hämtning avbryts.", vbCritical, StrApp)
                current_flag_id = ""
                gcData.DataSource = Nothing
                bckFetched_row = Nothing
            End If
        Catch ex As Exception
            logg("Exception occurred in btnFetch_flag_Click, message : " & ex.Message)
        End Try
    End Sub

    Private Sub translate_grid()
        Try
            For Each clm As GridColumn In gvData.Columns
                ' Sets each column caption to the translation of its field name.
                clm.Caption = tlTable.translate(clm.FieldName)
            Next
        Catch ex As Exception
            logg("Exception in translate_grid, message : " & ex.Message)
        End Try
    End Sub
    Private Sub load_default_layout()
        Try
            For Each grdClmn As GridColumn In gvData.Columns
                Select Case grdClmn.Name
                    ' Matches on the grid column Name, not FieldName, and shows only these nine
                    ' columns.
                    Case "colmachine_id", "colcard_no", "colpart_no", "colpart_description", "colpallet_no", "colflag_id", "colpallet_flag_type", "colTime_in_machining", "colTime_in_blasting"
                        grdClmn.Visible = True
                End Select
            Next
        Catch ex As Exception
            logg("Exception occurred in load_default_layout, message : " & ex.Message)
        End Try
    End Sub

    Private Sub btnUndo_Click(sender As Object, e As EventArgs) Handles btnUndo.Click
        Try
            ' Each click clears one time only, machining before blasting. For example, with both
            ' set, the first click clears machining and the second clears blasting. The cleared
            ' value is saved at once.
            Dim dr = gvData.GetDataRow(0)
            If Not IsDBNull(dr("time_in_machining")) Then
                strBck_time_in_machining = dr("time_in_machining")
                dr("time_in_machining") = DBNull.Value
                update_row()
            ElseIf Not IsDBNull(dr("time_in_blasting")) Then
                strBck_time_in_blasting = dr("time_in_blasting")
                dr("time_in_blasting") = DBNull.Value
                update_row()

            End If
        Catch ex As Exception
            logg("Exception occurred in btnUndo_click, message : " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Saves dsData through the service. show_status False gives only a failure notice that points
    ''' to the manual update button. True gives a success notice or a longer failure notice, shown
    ''' for 6 seconds.
    ''' </summary>
    Private Sub update_row(Optional show_status As Boolean = False)
        Try
            If Not objws.fensavo_update_sf90_row(StrCompany_id, StrCompany_key, dsData) Then
                If Not show_status Then
                    show_three_second_message("Uppdatering av rad misslyckades, försök uppdatera manuellt" & vbNewLine & "via 'Uppdatera pallflagga'", ParentForm)
                Else
                    show_three_second_message("Misslyckades uppdatera posten, vänligen försök igen." & vbNewLine & "Kvarstår felet efter ytterligare försök, kontakta Evrovo.", Parent,, 6)
                End If
            Else
                If show_status Then
                    show_three_second_message("Posten är uppdaterad.", ParentForm)
                End If
            End If
        Catch ex As Exception
            logg("Exception in uc5054_SF90_edit_pallet_flag, message : " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Reloads a record like the fetch button does, but keeps the current layout and the undo
    ''' backups. Its return value is False on every path.
    ''' </summary>
    Private Function load_flag(record_no As Integer) As Boolean
        Try
            dsData = objws.fensavo_get_sf90_row(StrCompany_id, StrCompany_key, record_no)
            If ds_is_valid(dsData) Then
                Dim sign_dc As New DataColumn
                sign_dc.DataType = Type.GetType("System.String")
                sign_dc.ColumnName = "sign"
                dsData.Tables(0).Columns.Add(sign_dc)
                dsData.Tables(0).Rows(0)("sign") = usFensavo.Username
                bckFetched_row = dsData.Tables(0).Rows(0)
                gcData.DataSource = dsData.Tables(0)
                gcData.Refresh()
            Else
                show_three_second_message("Data kunde inte laddas, försök manuellt via funktionen 'Hämta flagga'.", ParentForm)
            End If
        Catch ex As Exception
            logg("Exception occurred in load_flag, message : " & ex.Message)
        End Try
        Return False
    End Function
    Private Sub btnReprint_Click(sender As Object, e As EventArgs) Handles btnReprint.Click
        Try
            Dim dr = gvData.GetDataRow(0)
            ' GetDataRow returns Nothing when the grid has no row, which gives a notice instead of
            ' an exception.
            If IsNothing(dr) Then
                show_three_second_message("Ingen rad laddad, hämta pallflagga först.", ParentForm)
                Exit Sub
            Else
                ' PRINTED flags go straight to TOPRINT. Any other status needs a Yes answer, and
                ' anything else cancels.
                If dr("print_status").ToString <> "PRINTED" AndAlso MsgBox("Status på denna pallflagga är [" & dr("print_status").ToString & "] är du säker på att du vill ändra till 'TOPRINT'?",
                                                vbYesNo + vbQuestion, "Är du säker?") <> vbYes Then
                    Exit Sub
                End If
            End If
            dr("print_Status") = "TOPRINT"

            update_row()
        Catch ex As Exception
            logg("Exception in btnReprint_Click, message : " & ex.Message)
        End Try
    End Sub

    Private Sub btnUpdate_flag_Click(sender As Object, e As EventArgs) Handles btnUpdate_flag.Click
        ' The only caller that passes True, so only this button reports success.
        update_row(True)
    End Sub

    Private Sub btnRedo_Click(sender As Object, e As EventArgs) Handles btnRedo.Click
        Try
            ' Both backups still at the Date default means undo has not cleared anything since the
            ' last fetch.
            If strBck_time_in_machining = Nothing AndAlso strBck_time_in_blasting = Nothing Then
                show_three_second_message("Det finns inget att ångra.", ParentForm)
                Exit Sub
            End If
            Dim dr = gvData.GetDataRow(0)
            ' Restores in reverse undo order, blasting first. After two undo clicks, the first
            ' redo returns blasting and the second returns machining. The backups are not reset,
            ' so a time cleared again later can be restored again.
            If IsDBNull(dr("time_in_blasting")) AndAlso strBck_time_in_blasting <> Nothing Then
                dr("time_in_blasting") = strBck_time_in_blasting
                update_row()
            ElseIf IsDBNull(dr("time_in_machining")) AndAlso strBck_time_in_machining <> Nothing Then
                dr("time_in_machining") = strBck_time_in_machining
                update_row()
            End If
        Catch ex As Exception
            logg("Exception in btnRedo_Click, message : " & ex.Message)
        End Try

    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        ParentForm.Close()
    End Sub

    Private Sub btnAssign_dates_Click(sender As Object, e As EventArgs) Handles btnAssign_dates.Click
        Dim newDateVal_time_in_blasting As String
        Dim newDateVal As String
        Dim skip_flag As Boolean = False
        Try
            Dim dr = gvData.GetDataRow(0)
            ' Dates are filled one at a time. Blasting is filled first if it is empty, otherwise
            ' machining. When both are set, the user must undo first.
            If Not IsDBNull(dr("time_in_blasting")) AndAlso Not IsDBNull(dr("time_in_machining")) Then
                show_three_second_message("Datum är ej tomma, använd 'Ångra' först.", ParentForm,, 5)
                Exit Sub
            ElseIf IsDBNull(dr("time_in_blasting")) Then

                ' Asks again, prefilled with the current time, until the input parses as a date or
                ' is left empty, which ends the loop without a change.
                While Not skip_flag
                    newDateVal_time_in_blasting = XtraInputBox.Show("Ange nytt värde för 'Tid i blästring'.", "Ange nytt värde", Now.ToString)
                    If newDateVal_time_in_blasting = "" Then
                        skip_flag = True
                    ElseIf Not IsDate(newDateVal_time_in_blasting) AndAlso newDateVal_time_in_blasting <> "" Then
                        show_three_second_message(newDateVal_time_in_blasting & " är inte ett giltigt datum.", ParentForm)
                    Else
                        ' The text is written into the row and saved right away; one click fills
                        ' only one date.
                        dr("time_in_blasting") = newDateVal_time_in_blasting
                        update_row()
                        Exit Sub
                    End If
                End While
            ElseIf IsDBNull(dr("time_in_machining")) Then
                While Not skip_flag
                    newDateVal = XtraInputBox.Show("Ange nytt värde för 'Tid i bearbetning'.", "Ange nytt värde", Now.ToString)
                    If newDateVal = "" Then
                        skip_flag = True
                    ElseIf Not IsDate(newDateVal) AndAlso newDateVal <> "" Then
                        show_three_second_message(newDateVal & " är inte ett giltigt datum.", ParentForm)
                    Else
                        dr("time_in_machining") = newDateVal
                        update_row()
                        Exit Sub
                    End If
                End While

            End If
        Catch ex As Exception
            logg("Exception in uc5054_SF90_edit_pallet_flag, btnAssign_dates, message : " & ex.Message)
        End Try

    End Sub

    Private Sub btnEdit_col_Click(sender As Object, e As EventArgs) Handles btnEdit_col.Click
        Try

            Dim new_frm = New frmEmpty_user_control_form()
            With new_frm
                .StartPosition = FormStartPosition.CenterScreen
                .Text = tlFensavo.Tl(tlFensavo.Txt._Edit_pallet_flag) 'Sätt titeln på tabellen.
                ' Fixed size, because the minimum and maximum are both set to the same value.
                .Size = New Point(555, 300)
                .MinimumSize = .Size
                .MaximumSize = .Size
            End With
            ' Hosts the column editor with the fetched row and an empty second argument.
            new_frm.Controls.Add(New uc5054_edit_sf90_data(bckFetched_row, ""))
            new_frm.Dock = DockStyle.Fill
            new_frm.ShowDialog()
            new_frm.Dispose()
            ' After the dialog closes, the record is fetched again by record_no so the grid shows
            ' what the editor saved.
            load_flag(bckFetched_row("record_no"))

        Catch ex As Exception
            logg("Exception in btnEdit_col_Click, message : " & ex.Message)
        End Try
    End Sub

    Private Sub gcData_Click(sender As Object, e As EventArgs) Handles gcData.Click
    End Sub

    Private Sub tlpMain_Paint(sender As Object, e As PaintEventArgs) Handles tlpMain.Paint

    End Sub
End Class
