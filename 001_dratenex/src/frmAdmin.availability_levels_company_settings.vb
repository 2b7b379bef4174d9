' Maintains three admin screens: availability-level descriptions, basic company settings, and
' moving machine stop reasons between two list boxes. Each settings screen follows the same steps:
' a load fills a grid from the web service, an edit button copies the chosen row into input
' controls, and an update builds an SQL UPDATE from those controls and sends it through
' dratenex_sysadm_3_0. Update reads only the input controls and, for availability levels, the
' record number kept in intRecord_no, so edit must run before update for the right row to change.
' After a successful update, the availability screen clears and reloads. The company screen resets
' the server-side company buffer, reloads and clears. Exceptions in each handler are logged,
' breadcrumbed and sent to Bugsnag, and are not rethrown.
Imports Newtonsoft.Json.Linq
Imports Newtonsoft.Json

Imports System.Data.SqlClient
Imports DevExpress.XtraEditors.Repository

Imports DevExpress.XtraRichEdit.API.Native
Imports DevExpress.XtraSpreadsheet.Services.Implementation
Imports dratenex.Fensavo

Partial Public Class frmAdmin
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Gets the current company's availability levels and binds the first table to the grid, hiding
    ''' the key columns and translating the two visible headers. It then rebuilds the code combobox
    ''' as "code : description" items and sets intRecord_no to -1 so that no row counts as chosen
    ''' until edit picks one. If the service returns Nothing, the grid, the combobox and
    ''' intRecord_no keep their previous contents.
    ''' </summary>
    Private Sub load_availability_level_description()
        Dim ds As DataSet
        Dim i As Integer = 0
        Try
            ' When BolProxy is set, the service object is recreated through the proxy factory
            ' before the call. Save uses the same step.
            If BolProxy Then objws = webservicelocal_proxy()
            ds = objws.fensavo_get_availability_level_description(StrCompany_id, StrCompany_key)

            If Not (ds Is Nothing) Then
                ' The combobox loop below reads the table by its name. The first table returned
                ' must carry that name for the grid and the combobox to show the same rows.
                dgvAvailability_level.DataSource = ds.Tables(0)
                dgvAvailability_level.Columns("record_no").Visible = False
                dgvAvailability_level.Columns("company_id").Visible = False
                dgvAvailability_level.Columns("code").HeaderText = tlFensavo.Tl(1628)     ' Kod
                dgvAvailability_level.Columns("description").HeaderText = tlFensavo.Tl(19)     ' Beskrivning

                cmbAvailability_level_code.Items.Clear()
                ' The counter i advances once per pass, so Rows(i) is the same row as dRow. For
                ' example, rows (A, Low) and (B, High) give the items "A : Low" and "B : High".
                For Each dRow As DataRow In ds.Tables("object_availability_level_description").Rows
                    cmbAvailability_level_code.Items.Add(
                        ds.Tables("object_availability_level_description").Rows(i)("code") &
                            " : " & ds.Tables("object_availability_level_description").Rows(i)("description"))
                    i += 1
                Next
                ' -1 marks that no grid row has been chosen for editing since this load.
                intRecord_no = -1
            End If
        Catch ex As Exception
            logg("Error load_availability_level_description, " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - load_availability_level_description")
            bugsnagClient.Notify(ex)

        End Try
    End Sub

    ''' <summary>
    ''' Clears only the two inputs. intRecord_no is left as it is, so a record chosen by edit
    ''' survives this call.
    ''' </summary>
    Private Sub empty_availability_level_description()
        cmbAvailability_level_code.SelectedIndex = -1
        txtAvailability_level_description.Text = ""
    End Sub

    ''' <summary>
    ''' Writes the combobox code and the description text to the row whose record_no is held in
    ''' intRecord_no. Single quotes are doubled so that an apostrophe stays inside the SQL literal.
    ''' If no edit has run since the last load, intRecord_no is -1 and the WHERE clause targets
    ''' record_no = -1.
    ''' </summary>
    Private Sub save_availability_level_description()
        Dim strSQL As String = ""
        Dim SQL_result$ = ""
        Dim StrCode As String
        Dim strDescription As String
        Try
            StrCode = get_value_in_combobox(cmbAvailability_level_code)
            strDescription = txtAvailability_level_description.Text

            ' For example, code A and description O'Brien with intRecord_no 7 give: update
            ' object_availability_level_description set code = 'A', description = 'O''Brien' where
            ' record_no = 7.
            strSQL = "update object_availability_level_description set code = '" & Replace(StrCode, "'", "''") & "', description = '" & Replace(strDescription, "'", "''") & "' where record_no = " & intRecord_no

            If BolProxy Then objws = webservicelocal_proxy()
            SQL_result = objws.dratenex_sysadm_3_0(StrCompany_id, StrCompany_key, usAdmin.Username, strSQL)
            ' The reply must equal "OK" exactly, case included. Any other text is handed to
            ' error_number. The company settings update compares in upper case instead.
            If SQL_result <> "OK" Then
                error_number(SQL_result)
            End If
        Catch ex As Exception
            logg("Error save_availability_level_description, " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - save_availability_level_description")
            bugsnagClient.Notify(ex)

        End Try

    End Sub

    ''' <summary>
    ''' Only an empty description blocks the save; the code combobox is not checked here. Save,
    ''' empty and load run in that order so the grid shows the new values. Load also sets
    ''' intRecord_no back to -1, so a second click without a new edit no longer points at the row
    ''' just saved.
    ''' </summary>
    Private Sub btnAvailability_level_update_Click(sender As Object, e As EventArgs) _
            Handles btnAvailability_level_update.Click
        Try
            If txtAvailability_level_description.Text <> "" Then
                save_availability_level_description()
                empty_availability_level_description()
                load_availability_level_description()
            Else
                MsgBox(tlFensavo.Tl(535),, tlFensavo.Tl(1627))      ' Ifyllnad krävs saknas!!! - varning
            End If
        Catch ex As Exception
            logg("Error btnAvailability_level_update_Click, " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnAvailability_level_update_Click")
            bugsnagClient.Notify(ex)

        End Try


    End Sub

    ''' <summary>
    ''' Copies the grid's current row into the inputs and stores its record_no for the next update.
    ''' Inputs are cleared first, so a DBNull code or description leaves that input blank rather
    ''' than holding the previous row's value. record_no is read without a DBNull check.
    ''' </summary>
    Private Sub btnAvailability_level_edit_Click(sender As Object, e As EventArgs) _
            Handles btnAvailability_level_edit.Click
        Dim currRow As DataGridViewRow = dgvAvailability_level.CurrentRow
        Try
            If IsNothing(currRow) Then
                MsgBox(tlFensavo.Tl(441),, tlFensavo.Tl(1627))     ' Markera en rad i tabellen
                Exit Sub
            End If

            empty_availability_level_description()

            If Not IsDBNull(currRow.Cells("code").Value) Then
                Dim strValue = currRow.Cells("code").Value.ToString
                ' choose_value_in_combobox selects the item matching this code. The items were
                ' built as "code : description" by the load.
                choose_value_in_combobox(cmbAvailability_level_code, strValue)
            End If
            If Not IsDBNull(currRow.Cells("description").Value) Then
                txtAvailability_level_description.Text = currRow.Cells("description").Value
            End If
            intRecord_no = currRow.Cells("record_no").Value

            ' Removing the current cell makes CurrentRow Nothing. A further edit click without
            ' choosing a row then shows the select-a-row message instead of reloading the same
            ' row.
            dgvAvailability_level.CurrentCell = Nothing
        Catch ex As Exception
            logg("Error btnAvailability_level_edit_Click, " & ex.Message)
            ' Unlike the other handlers, this one also tells the user that an error occurred.
            MsgBox(tlFensavo.Tl(1110) & ", " & tlFensavo.Tl(1111) & "!", , tlFensavo.Tl(1627))    ' Ett fel uppstod , Markera en rad i tabellen
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnAvailability_level_edit_Click")
            bugsnagClient.Notify(ex)

        End Try
    End Sub

    ''' <summary>
    ''' Only switches tab. The inputs and intRecord_no keep their values.
    ''' </summary>
    Private Sub btnAvailability_level_cancel_Click(sender As Object, e As EventArgs) _
            Handles btnAvailability_level_cancel.Click
        tabAdmin.SelectTab(tabpWelcome)
    End Sub

    ''' <summary>
    ''' Loads the settings before showing the tab, so the grid is filled when it appears.
    ''' </summary>
    Private Sub tsmiBasic_company_settings_Click(sender As Object, e As EventArgs) _
            Handles tsmiBasic_company_settings.Click
        Dim dsCompany_settings As New DataSet
        Try

            load_company_settings()
            tabAdmin.SelectTab(tabpCompany_settings)

        Catch ex As Exception
            logg("Errors occurred in tsmiBasic_company_settings_Click, message : " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - tsmiBasic_company_settings_Click")
            bugsnagClient.Notify(ex)

        End Try
    End Sub
    ''' <summary>
    ''' Binds the company settings table to the grid, hides every column not meant for editing here,
    ''' and translates the headers of the visible ones. Each column named here must exist in the
    ''' returned table. Otherwise Columns(name) yields Nothing, the property set throws, and the
    ''' catch ends the method with the later columns untouched.
    ''' </summary>
    Private Sub load_company_settings()
        Dim ds As New DataSet
        Try

            ds = objws.fensavo_get_company_settings(StrCompany_id, StrCompany_key)
            dgvCompany_settings.DataSource = ds.Tables(0)
            dgvCompany_settings.Columns("ID").Visible = False
            dgvCompany_settings.Columns("company_id").Visible = False
            dgvCompany_settings.Columns("company_name").Visible = False
            dgvCompany_settings.Columns("company_licence").Visible = False
            dgvCompany_settings.Columns("p_order_counter").Visible = False
            dgvCompany_settings.Columns("company_key").Visible = False
            dgvCompany_settings.Columns("remote_support_fee").Visible = False
            dgvCompany_settings.Columns("machine_month_fee").Visible = False
            dgvCompany_settings.Columns("machine_qty").Visible = False
            dgvCompany_settings.Columns("system_language").Visible = False
            dgvCompany_settings.Columns("start_order_client").Visible = False
            dgvCompany_settings.Columns("log_book").Visible = False
            dgvCompany_settings.Columns("card_counter").Visible = False
            dgvCompany_settings.Columns("tool_consumption").Visible = False
            dgvCompany_settings.Columns("pager").Visible = False
            dgvCompany_settings.Columns("document_viewer").Visible = False
            dgvCompany_settings.Columns("document_base_folder").Visible = False
            dgvCompany_settings.Columns("document_type").Visible = False
            dgvCompany_settings.Columns("installation").Visible = False
            dgvCompany_settings.Columns("use_traceability").Visible = False
            dgvCompany_settings.Columns("internal_activity").Visible = False
            dgvCompany_settings.Columns("KPI_functionality").Visible = False
            dgvCompany_settings.Columns("fensavo_ex").Visible = False
            dgvCompany_settings.Columns("central_trace_folder").Visible = False
            dgvCompany_settings.Columns("batch_counter").Visible = False
            dgvCompany_settings.Columns("mother_company").Visible = False
            dgvCompany_settings.Columns("verify_collector").Visible = False
            dgvCompany_settings.Columns("article_query").Visible = False
            dgvCompany_settings.Columns("m_order_counter").Visible = False
            dgvCompany_settings.Columns("process_logging").Visible = False
            dgvCompany_settings.Columns("fensavo_mobile").Visible = False
            ' mobile_pin is made visible explicitly so that it is shown together with its
            ' translated header.
            dgvCompany_settings.Columns("mobile_pin").Visible = True     ' Mobilens pinkod
            dgvCompany_settings.Columns("mobile_pin").HeaderText = tlFensavo.Tl(1762)      ' Mobilens pinkod

            ' Each displacement header joins a shared word with a lower-cased period word (year,
            ' month, week, day), giving four headers that differ only in the period.
            dgvCompany_settings.Columns("displacement_hours_year").HeaderText = tlFensavo.Tl(1797) & " " & LCase(tlFensavo.Tl(1798))    ' Förskjutning (år)
            dgvCompany_settings.Columns("displacement_hours_month").HeaderText = tlFensavo.Tl(1797) & " " & LCase(tlFensavo.Tl(912))    ' Förskjutning (månad)
            dgvCompany_settings.Columns("displacement_hours_week").HeaderText = tlFensavo.Tl(1797) & " " & LCase(tlFensavo.Tl(129))     'Förskjutning (vecka)
            dgvCompany_settings.Columns("displacement_hours_day").HeaderText = tlFensavo.Tl(1797) & " " & LCase(tlFensavo.Tl(1371))     'Förskjutning (dag)

            dgvCompany_settings.Columns("ws_adress1").HeaderText = tlFensavo.Tl(4459) & "1"     'Alternativ adress anskluten till Fensavos webbtjänester
            dgvCompany_settings.Columns("ws_adress2").HeaderText = tlFensavo.Tl(4459) & "2"     'Alternativ adress anskluten till Fensavos webbtjänester
            dgvCompany_settings.Columns("fensavo_local_server").HeaderText = tlFensavo.Tl(5311)       ' Fensavo-server
            dgvCompany_settings.Columns("fensavo_local_login").HeaderText = tlFensavo.Tl(5312)    ' Fensavo-inloggningsnamn
            dgvCompany_settings.Columns("fensavo_local_password").HeaderText = tlFensavo.Tl(5313)  ' Fensavo-lösenord
            dgvCompany_settings.Columns("clear_startfile_password").HeaderText = tlFensavo.Tl(672) & " " & tlFensavo.Tl(7).ToLower       'Lösenord i startfil
            dgvCompany_settings.Columns("erp_system").HeaderText = tlFensavo.Tl(3381)       ' Namnet på företagets ERP-system
            dgvCompany_settings.Refresh()
            ' Lets pending window messages run so the refreshed grid is painted before control
            ' returns to the caller.
            Application.DoEvents()

        Catch ex As Exception
            logg("Errors occurred in frmAdmin - load_company_settings, message : " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - load_company_settings")
            bugsnagClient.Notify(ex)

        End Try
    End Sub

    ''' <summary>
    ''' Copies the grid's current row into the edit controls used by the update button. The first
    ''' group of cells is assigned without a DBNull check; a DBNull there ends the copy through the
    ''' catch, leaving later controls unchanged. The second group maps DBNull to an empty string. A
    ''' DBNull sms_sender offers "scheduler" as the combobox item.
    ''' </summary>
    Private Sub btnEdit_company_settings_Click(sender As Object, e As EventArgs) _
            Handles btnEdit_company_settings.Click
        Dim currRow As DataGridViewRow = dgvCompany_settings.CurrentRow
        Try
            txtMobile_pin.Text = currRow.Cells("mobile_pin").Value
            txtDisplacement_hours_year_value.Text = currRow.Cells("displacement_hours_year").Value
            txtDisplacement_hours_month_value.Text = currRow.Cells("displacement_hours_month").Value
            txtDisplacement_hours_week_value.Text = currRow.Cells("displacement_hours_week").Value
            txtDisplacement_hours_day_value.Text = currRow.Cells("displacement_hours_day").Value
            txtCompany_settings_ERP_system_used.Text = currRow.Cells("erp_system").Value
            txtAlt_ws_adress1.Text = currRow.Cells("ws_adress1").Value
            txtAlt_ws_adress2.Text = currRow.Cells("ws_adress2").Value
            dtDowntime.EditValue = currRow.Cells("ws_downtime").Value
            dtDowntime_1.EditValue = currRow.Cells("ws_downtime1").Value
            dtDowntime_2.EditValue = currRow.Cells("ws_downtime2").Value

            ' IIf evaluates both branches before choosing one, so the cell value is read even when
            ' it is DBNull. Only the selected result is assigned.
            txtLocal_server.Text = IIf(IsDBNull(currRow.Cells("fensavo_local_server").Value), "", currRow.Cells("fensavo_local_server").Value)
            txtLocal_login.Text = IIf(IsDBNull(currRow.Cells("fensavo_local_login").Value), "", currRow.Cells("fensavo_local_login").Value)
            txtLocal_pw.Text = IIf(IsDBNull(currRow.Cells("fensavo_local_password").Value), "", currRow.Cells("fensavo_local_password").Value)
            txtClear_startfile_pw.Text = IIf(IsDBNull(currRow.Cells("clear_startfile_password").Value), "", currRow.Cells("clear_startfile_password").Value)
            cmbSms_sender.SelectedItem = IIf(IsDBNull(currRow.Cells("sms_sender").Value), "scheduler", currRow.Cells("sms_sender").Value)

        Catch ex As Exception
            logg("Errors occurred in btnEdit_company_settings_Click, message : " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnEdit_company_settings_Click")
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Validates the inputs, normalises them, and then writes every editable company setting in a
    ''' single UPDATE on object_company for StrCompany_id. Any failed check shows a message and
    ''' returns before anything is sent.
    ''' </summary>
    Private Sub btnUpdate_company_settings_Click(sender As Object, e As EventArgs) _
            Handles btnUpdate_company_settings.Click
        Dim strSQLupdate$ = ""
        Dim arrDowntimeValues(2) As String
        Try
            ' The pin is measured after trimming. For example, "1234 " counts 4 characters and is
            ' rejected, while "12345" passes.
            If Len(Trim(txtMobile_pin.Text)) < 5 Then
                MsgBox(tlFensavo.Tl(1762) & " " & tlFensavo.Tl(1763) & " 5 " & tlFensavo.Tl(1764) & " " & tlFensavo.Tl(1765))  ' Mobilens pinkod fältet ska ifyllas , minst 5 tecken , skapa en ny pinkod!
                Exit Sub
            End If

            ' Decimal commas are turned into points in the text boxes themselves, so the user sees
            ' the converted value and the checks and the SQL builder below all read the same text.
            ' For example, "1,5" becomes "1.5".
            txtDisplacement_hours_year_value.Text = txtDisplacement_hours_year_value.Text.Replace(",", ".")
            txtDisplacement_hours_month_value.Text = txtDisplacement_hours_month_value.Text.Replace(",", ".")
            txtDisplacement_hours_week_value.Text = txtDisplacement_hours_week_value.Text.Replace(",", ".")
            txtDisplacement_hours_day_value.Text = txtDisplacement_hours_day_value.Text.Replace(",", ".")

            ' An empty field passes this check. sql_number_literal later writes it as 0.
            If Len(Trim(txtDisplacement_hours_year_value.Text)) > 0 AndAlso IsNumeric(txtDisplacement_hours_year_value.Text) = False Then
                MsgBox(tlFensavo.Tl(1456) & " (" & tlFensavo.Tl(1797) & " " & LCase(tlFensavo.Tl(1798)) & ")")      ' Du har inte angett sifferformat!!! (Förskjutningstimmmar år)
                Exit Sub
            End If
            If Len(Trim(txtDisplacement_hours_month_value.Text)) > 0 AndAlso IsNumeric(txtDisplacement_hours_month_value.Text) = False Then
                MsgBox(tlFensavo.Tl(1456) & " (" & tlFensavo.Tl(1797) & " " & LCase(tlFensavo.Tl(912)) & ")")      ' Du har inte angett sifferformat!!! (Förskjutningstimmmar månad)
                Exit Sub
            End If
            If Len(Trim(txtDisplacement_hours_week_value.Text)) > 0 AndAlso IsNumeric(txtDisplacement_hours_week_value.Text) = False Then
                MsgBox(tlFensavo.Tl(1456) & " (" & tlFensavo.Tl(1797) & " " & LCase(tlFensavo.Tl(129)) & ")")      ' Du har inte angett sifferformat!!! (Förskjutningstimmmar vecka)
                Exit Sub
            End If
            If Len(Trim(txtDisplacement_hours_day_value.Text)) > 0 AndAlso IsNumeric(txtDisplacement_hours_day_value.Text) = False Then
                MsgBox(tlFensavo.Tl(1456) & " (" & tlFensavo.Tl(1797) & " " & LCase(tlFensavo.Tl(1371)) & ")")      ' Du har inte angett sifferformat!!! (Förskjutningstimmmar dag)
                Exit Sub
            End If

            Dim smsSender As String
            Try
                ' If the selected item is not a TextToValue, TryCast gives Nothing, reading value
                ' throws, and the sender falls back to "scheduler".
                smsSender = TryCast(cmbSms_sender.SelectedItem, TextToValue).value
            Catch ex1 As Exception
                smsSender = "scheduler"
            End Try


            Try
                ' An empty or unparsable EditValue, such as the "" set by clear_form, makes CDate
                ' throw. The stored value then becomes the date-only string "1900-01-01".
                arrDowntimeValues(0) = CDate(dtDowntime.EditValue).ToString("yyyy-MM-dd HH:mm:ss")
            Catch ex1 As Exception
                arrDowntimeValues(0) = "1900-01-01"
            End Try
            Try
                arrDowntimeValues(1) = CDate(dtDowntime_1.EditValue).ToString("yyyy-MM-dd HH:mm:ss")
            Catch ex1 As Exception
                arrDowntimeValues(1) = "1900-01-01"
            End Try
            Try
                arrDowntimeValues(2) = CDate(dtDowntime_2.EditValue).ToString("yyyy-MM-dd HH:mm:ss")
            Catch ex1 As Exception
                arrDowntimeValues(2) = "1900-01-01"
            End Try

            ' Text values are quote-doubled and wrapped in quotes. The four displacement values go
            ' through sql_number_literal and are written unquoted as numbers. The single WHERE on
            ' company_id limits the change to the current company.
            strSQLupdate = "update object_company set mobile_pin = '" & Replace(txtMobile_pin.Text, "'", "''") & "', "
            strSQLupdate = strSQLupdate & " displacement_hours_year = " & sql_number_literal(txtDisplacement_hours_year_value.Text) & ", "
            strSQLupdate = strSQLupdate & " displacement_hours_month = " & sql_number_literal(txtDisplacement_hours_month_value.Text) & ", "
            strSQLupdate = strSQLupdate & " displacement_hours_week = " & sql_number_literal(txtDisplacement_hours_week_value.Text) & ", "
            strSQLupdate = strSQLupdate & " displacement_hours_day = " & sql_number_literal(txtDisplacement_hours_day_value.Text) & ", "
            strSQLupdate = strSQLupdate & " erp_system = '" & Replace(txtCompany_settings_ERP_system_used.Text, "'", "''") & "', "
            strSQLupdate = strSQLupdate & " ws_adress1 ='" & Replace(txtAlt_ws_adress1.Text, "'", "''") & "',"
            strSQLupdate = strSQLupdate & " ws_adress2 ='" & Replace(txtAlt_ws_adress2.Text, "'", "''") & "', "
            strSQLupdate = strSQLupdate & " ws_downtime ='" & arrDowntimeValues(0) & "', "
            strSQLupdate = strSQLupdate & " ws_downtime1 ='" & arrDowntimeValues(1) & "', "
            strSQLupdate = strSQLupdate & " ws_downtime2 ='" & arrDowntimeValues(2) & "', "
            strSQLupdate = strSQLupdate & " fensavo_local_server = '" & Replace(txtLocal_server.Text, "'", "''") & "', "
            strSQLupdate = strSQLupdate & " fensavo_local_login = '" & Replace(txtLocal_login.Text, "'", "''") & "', "
            strSQLupdate = strSQLupdate & " fensavo_local_password = '" & Replace(txtLocal_pw.Text, "'", "''") & "', "
            strSQLupdate = strSQLupdate & " clear_startfile_password = '" & Replace(txtClear_startfile_pw.Text, "'", "''") & "', "
            strSQLupdate = strSQLupdate & " sms_sender = '" & Replace(smsSender, "'", "''") & "' "
            strSQLupdate = strSQLupdate & " where company_id = '" & Replace(StrCompany_id, "'", "''") & "'"

            ' The reply is compared in upper case, so "ok" also counts as success. On success the
            ' company buffer is reset, the grid is reloaded and the inputs are cleared. On failure
            ' a message is shown and the inputs keep what the user typed.
            Dim strUpdate = objws.dratenex_sysadm_3_0(StrCompany_id, StrCompany_key, usAdmin.Username, strSQLupdate)
            If strUpdate.ToUpper = "OK" Then
                objws.fensavo_reset_company_buffer(StrCompany_id, StrCompany_key)
                load_company_settings()
                clear_form()
            Else
                MsgBox(tlFensavo.Tl(5314))        ' Företagsuppgifterna uppaterades inte!
            End If
        Catch ex As Exception
            logg("Errors occurred in btnUpdate_company_settings_Click, message : " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnUpdate_company_settings_Click")
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Turns numeric text into an SQL number literal. An invariant-culture parse is tried first; if
    ''' it fails, CDbl parses with the current culture and throws on text that is not a number.
    ''' Empty or whitespace-only input gives 0.
    ''' </summary>
    Private Function sql_number_literal(strValue As String) As String
        ' The caller has already checked these fields with IsNumeric, so the CDbl fallback is
        ' reached only for text the invariant parse refuses.
        If Len(Trim(strValue)) = 0 Then Return "0"
        Dim dblValue As Double
        ' NumberStyles.Float accepts surrounding whitespace, a leading sign, a decimal point and
        ' an exponent, but no thousands separator. For example, "2.5" gives 2.5 and "1e3" gives
        ' 1000, written as "1000".
        If Not Double.TryParse(strValue, Globalization.NumberStyles.Float, Globalization.CultureInfo.InvariantCulture, dblValue) Then
            dblValue = CDbl(strValue)
        End If
        Return dblValue.ToString("R", Globalization.CultureInfo.InvariantCulture)
    End Function

    ''' <summary>
    ''' Blanks every company settings input after a successful update. The downtime pickers get "",
    ''' which the next update turns into "1900-01-01", and the SMS sender is set back to
    ''' "scheduler".
    ''' </summary>
    Private Sub clear_form()
        Try
            txtMobile_pin.Text = ""
            txtDisplacement_hours_year_value.Text = ""
            txtDisplacement_hours_month_value.Text = ""
            txtDisplacement_hours_week_value.Text = ""
            txtDisplacement_hours_day_value.Text = ""
            txtCompany_settings_ERP_system_used.Text = ""
            txtAlt_ws_adress1.Text = ""
            txtAlt_ws_adress2.Text = ""
            dtDowntime.EditValue = ""
            dtDowntime_1.EditValue = ""
            dtDowntime_2.EditValue = ""

            txtLocal_server.Text = ""
            txtLocal_login.Text = ""
            txtLocal_pw.Text = ""
            txtClear_startfile_pw.Text = ""
            cmbSms_sender.SelectedItem = "scheduler"

        Catch ex As Exception
            logg("Errors occurred in clear_form, message : " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - clear_form")
            bugsnagClient.Notify(ex)

        End Try
    End Sub

    ''' <summary>
    ''' Returns to the machines tab without changing either stop-reason list.
    ''' </summary>
    Private Sub btnCancel_machine_stop_reasons_Click(sender As Object, e As EventArgs) _
            Handles btnCancel_machine_stop_reasons.Click
        tabAdmin.SelectTab(tabpMachines)
    End Sub

    ''' <summary>
    ''' Moves the selected standard stop reasons into the selected list, skipping any reason already
    ''' there. Every moved item is removed from the standard list whether or not it was added. For
    ''' example, picking "Service" when the selected list already holds "Service" adds nothing and
    ''' removes it from the standard list.
    ''' </summary>
    Private Sub btnSelect_stop_reason_Click(sender As Object, e As EventArgs) _
            Handles btnSelect_stop_reason.Click
        Dim strStandard_reason = ""
        Dim itm As Object
        Dim bolExist As Boolean = False
        Try
            ' The selection is copied first because removing items from lstStandard_stop_reasons
            ' changes its SelectedItems collection, which would break a loop running directly over
            ' it.
            Dim all = New List(Of Object)
            For Each itm In lstStandard_stop_reasons.SelectedItems
                all.Add(itm)
            Next
            For Each itm In all
                strStandard_reason = itm
                For Each item As Object In lstSelected_stop_reasons.Items
                    ' Items are compared with late-bound equality against the reason text.
                    If item = strStandard_reason Then
                        bolExist = True
                        Exit For
                    End If
                Next
                If Not bolExist Then
                    lstSelected_stop_reasons.Items.Add(itm)
                Else
                    ' The flag is reset here so the next reason starts its check as not found.
                    bolExist = False
                End If
                lstStandard_stop_reasons.Items.Remove(itm)
            Next
            ' Clears both selections so the next click starts with nothing marked.
            lstSelected_stop_reasons.SelectedItems.Clear()
            lstStandard_stop_reasons.SelectedItems.Clear()
        Catch ex As Exception
            logg("Errors occurred in btnSelect_stop_reason_Click, message : " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnSelect_stop_reason_Click")
            bugsnagClient.Notify(ex)

        End Try
    End Sub

End Class
