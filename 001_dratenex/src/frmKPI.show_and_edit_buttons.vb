' Drives the show and edit tabs of the KPI form. On the show side, choosing a group fills a date
' list from the web service, and the show button loads the KPI view for that group and date, with
' optional level filters. On the edit side, choosing a type fills a date list the same way, and
' the edit show button loads matching KPI rows into dgvKPI_edit. Every service call goes through
' objws with StrCompany_id and StrCompany_key, and objws is rebuilt first when BolProxy is set.
' The chosen date is stored in Me.dteKPI_date before loading, and empty_KPI_edit clears the edit
' panel before each new edit load.
Imports System.Net.Mail
Imports System.Web.Services.Protocols
Imports MQTTnet

Imports dratenex.frmFensavo_chart
Imports DevExpress.XtraNavBar
Imports DevExpress.XtraRichEdit
Imports DevExpress.XtraRichEdit.Commands


Partial Public Class frmKPI
    Inherits System.Windows.Forms.Form

    'clicks
    Private Sub cmbKPI_show_group_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbKPI_show_group.SelectedIndexChanged
        Try
            ' Empty combobox text skips the service call, so clearing the group leaves the date
            ' list as it was.
            If cmbKPI_show_group.Text <> "" Then
                Dim strKPI_group As String = get_value_in_combobox(cmbKPI_show_group)
                ' With BolProxy set, objws is replaced by a fresh proxy before every call, not
                ' just once.
                If BolProxy Then objws = webservicelocal_proxy()
                Dim this_data_set As DataSet = objws.fensavo_get_KPI_group_dates(StrCompany_id, StrCompany_key, strKPI_group)
                If this_data_set IsNot Nothing Then
                    Dim intRow As Integer
                    Dim dteDate As Date
                    Dim strDate As String

                    ' empty the combobox 
                    cmbKPI_show_date.Items.Clear()

                    ' Rows are read by intRow, which starts at 0 and goes up by one at the end of
                    ' each pass, so it always points at the row being visited.
                    For Each dRow As DataRow In this_data_set.Tables("object_KPI_groups_type_date_view").Rows
                        dteDate = this_data_set.Tables("object_KPI_groups_type_date_view").Rows(intRow)("KPI_date")
                        ' Only dates up to the current moment are listed, so a KPI date still in
                        ' the future cannot be picked.
                        If dteDate <= Now() Then
                            strDate = convert_date(dteDate)
                            ' Keeps just the first 10 characters of convert_date's output, so
                            ' every entry starts with a date prefix of fixed width.
                            strDate = Microsoft.VisualBasic.Left(strDate, 10)
                            ' Each entry reads "<date> : <notes>", and btnKPI_show_show_Click
                            ' later reads it back through get_value_in_combobox.
                            cmbKPI_show_date.Items.Add(strDate + " : " & this_data_set.Tables("object_KPI_groups_type_date_view").Rows(intRow)("notes"))
                        End If
                        intRow += 1
                    Next
                End If
            End If
        Catch ex As Exception
            ' The error is only logged, so after a failure the date list may stay empty or partly
            ' filled with no message to the user.
            logg("Error cmbKPI_show_group_SelectedIndexChanged(), " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
    ''' <summary>
    ''' Resets the edit tab to a blank state and then switches to it.
    ''' </summary>
    Private Sub btnKPI_show_edit_Click(sender As Object, e As EventArgs) Handles btnKPI_show_edit.Click
        ' Update and delete are disabled here and again inside empty_KPI_edit.
        btnKPI_edit_update.Enabled = False
        btnKPI_edit_delete.Enabled = False

        empty_KPI_edit()

        load_user_in_combobox(cmbKPI_edit_owner, False)

        ' The Tl(570) entry is appended after the users and selected; btnKPI_edit_show_Click maps
        ' it to an empty owner, meaning no owner filter.
        cmbKPI_edit_owner.Items.Add(tlFensavo.Tl(570))
        cmbKPI_edit_owner.SelectedItem = tlFensavo.Tl(570)

        dgvKPI_edit.DataSource = Nothing

        ' Clearing the type and date selections keeps an earlier choice from being reused on the
        ' next load.
        cmbKPI_edit_type.SelectedIndex = -1
        cmbKPI_edit_date.SelectedIndex = -1

        tabKPI.SelectTab(tabpKPI_edit)
    End Sub
    ''' <summary>
    ''' Edit-side counterpart of the group handler; it lists dates for a KPI type from
    ''' object_KPI_types_date_view.
    ''' </summary>
    Private Sub cmbKPI_edit_type_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbKPI_edit_type.SelectedIndexChanged
        Try
            If cmbKPI_edit_type.Text <> "" Then
                Dim strKPI_type As String = get_value_in_combobox(cmbKPI_edit_type)
                If BolProxy Then objws = webservicelocal_proxy()
                Dim this_data_set As DataSet = objws.fensavo_get_KPI_type_dates(StrCompany_id, StrCompany_key, strKPI_type)
                If this_data_set IsNot Nothing Then
                    Dim intRow As Integer
                    Dim dteDate As Date
                    Dim strDate As String
                    'empty the combobox 
                    cmbKPI_edit_date.Items.Clear()

                    ' intRow starts at 0 and advances once per pass, so it indexes the current
                    ' row.
                    For Each dRow As DataRow In this_data_set.Tables("object_KPI_types_date_view").Rows
                        dteDate = this_data_set.Tables("object_KPI_types_date_view").Rows(intRow)("KPI_date")
                        ' Dates after the current moment are left out of the list.
                        If dteDate <= Now() Then
                            strDate = convert_date(dteDate)
                            strDate = Microsoft.VisualBasic.Left(strDate, 10)
                            cmbKPI_edit_date.Items.Add(strDate + " : " & this_data_set.Tables("object_KPI_types_date_view").Rows(intRow)("notes"))
                        End If
                        intRow += 1
                    Next
                End If
            End If
        Catch ex As Exception
            ' The failure is logged only, and the date list may stay partly filled.
            logg("Error cmbKPI_edit_type_SelectedIndexChanged(), " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
    ''' <summary>
    ''' Builds the level filters and loads the KPI view for the chosen group and date.
    ''' </summary>
    Private Sub btnKPI_show_show_Click(sender As Object, e As EventArgs) Handles btnKPI_show_show.Click

        Dim strKPI_a_level As String
        Dim strKPI_b_level As String
        Dim strKPI_c_level As String
        Dim strKPI_stakeholder_level As String
        Dim strKPI_process_level As String
        Dim strKPI_group As String
        Dim dteKPI_date As String

        ' Empty text and the Tl(570) entry both give an empty string, meaning no filter on this
        ' level; any other choice is read through get_value_in_combobox. The next four levels
        ' follow the same rule.
        Select Case cmbKPI_show_a_level.Text
            Case ""
                strKPI_a_level = ""
            Case tlFensavo.Tl(570)
                strKPI_a_level = ""
            Case Else
                strKPI_a_level = get_value_in_combobox(cmbKPI_show_a_level)
        End Select

        Select Case cmbKPI_show_b_level.Text
            Case ""
                strKPI_b_level = ""
            Case tlFensavo.Tl(570)
                strKPI_b_level = ""
            Case Else
                strKPI_b_level = get_value_in_combobox(cmbKPI_show_b_level)
        End Select

        Select Case cmbKPI_show_c_level.Text
            Case ""
                strKPI_c_level = ""
            Case tlFensavo.Tl(570)
                strKPI_c_level = ""
            Case Else
                strKPI_c_level = get_value_in_combobox(cmbKPI_show_c_level)
        End Select

        Select Case cmbKPI_show_stakeholder_level.Text
            Case ""
                strKPI_stakeholder_level = ""
            Case tlFensavo.Tl(570)
                strKPI_stakeholder_level = ""
            Case Else
                strKPI_stakeholder_level = get_value_in_combobox(cmbKPI_show_stakeholder_level)
        End Select

        Select Case cmbKPI_show_process_level.Text
            Case ""
                strKPI_process_level = ""
            Case tlFensavo.Tl(570)
                strKPI_process_level = ""
            Case Else
                strKPI_process_level = get_value_in_combobox(cmbKPI_show_process_level)
        End Select

        ' Group and date come from their comboboxes, and the date is normalised through
        ' convert_date only when IsDate accepts it.
        strKPI_group = get_value_in_combobox(cmbKPI_show_group)
        dteKPI_date = get_value_in_combobox(cmbKPI_show_date)
        If IsDate(dteKPI_date) Then dteKPI_date = convert_date(CDate(dteKPI_date))

        ' Both values are required. For example, a group with no date chosen shows message Tl(924)
        ' and loads nothing.
        If dteKPI_date <> "" And strKPI_group <> "" Then
            ' load_KPI_show takes no date argument, so the date is stored in Me.dteKPI_date before
            ' the call.
            Me.dteKPI_date = CDate(dteKPI_date)

            load_KPI_show(strKPI_group, strKPI_a_level, strKPI_b_level, strKPI_c_level,
                          strKPI_stakeholder_level, strKPI_process_level)
        Else
            MsgBox(tlFensavo.Tl(924), vbExclamation, tlFensavo.Tl(761))
        End If

    End Sub
    ''' <summary>
    ''' Clears the edit panel and grid, then loads the KPI rows for the chosen type, date and
    ''' optional owner.
    ''' </summary>
    Private Sub btnKPI_edit_show_Click(sender As Object, e As EventArgs) Handles btnKPI_edit_show.Click
        Dim strKPI_date As String

        dgvKPI_edit.DataSource = Nothing
        empty_KPI_edit()
        txtKPI_edit_value.Text = ""
        lblKPI_edit_chosen_KPI.Text = ""
        lblKPI_edit_unit.Text = ""

        ' strKPI_type and strKPI_owner are not declared in this method, so their values outlast
        ' the click.
        strKPI_type = get_value_in_combobox(cmbKPI_edit_type)
        strKPI_date = get_value_in_combobox(cmbKPI_edit_date)
        ' A date that parses is normalised by convert_date before the emptiness check and CDate
        ' below.
        If IsDate(strKPI_date) Then strKPI_date = convert_date(CDate(strKPI_date))

        ' Empty text or the Tl(570) entry means no owner filter.
        Select Case cmbKPI_edit_owner.Text
            Case "", tlFensavo.Tl(570)
                strKPI_owner = ""
            Case Else
                strKPI_owner = get_value_in_combobox(cmbKPI_edit_owner)
        End Select

        If strKPI_type <> "" And strKPI_date <> "" Then
            ' The date is stored on the form and then passed on from that same field.
            Me.dteKPI_date = CDate(strKPI_date)
            load_KPI_datagrid(strKPI_type, dteKPI_date, strKPI_owner)

        Else
            ' Type or date missing gives message Tl(923) and leaves the grid empty.
            MsgBox(tlFensavo.Tl(923), vbExclamation, tlFensavo.Tl(761))
        End If
        ' The edit button ends up disabled whether or not rows were loaded.
        btnKPI_edit_edit.Enabled = False
    End Sub

    'sub
    Private Sub empty_KPI_edit()
        ' Disposes the cmbKPI control when it exists, before the other fields are reset.
        If IsNothing(cmbKPI) = False Then cmbKPI.Dispose()

        btnKPI_edit_update.Enabled = False
        btnKPI_edit_delete.Enabled = False
        ' -1 is the reset value for the record number held by the form.
        intRecord_no = -1
        txtKPI_edit_value.Text = ""
        lblKPI_edit_chosen_KPI.Text = ""
        lblKPI_edit_unit.Text = ""
        txtKPI_edit_value_w.Text = ""
        ' The w, x, y and z inputs get their placeholder headings back and are hidden, so a
        ' formula input from the last record does not stay on screen.
        lblKPI_edit_value_heading_w.Text = "(w)"
        txtKPI_edit_value_w.Visible = False
        lblKPI_edit_value_heading_w.Visible = False

        txtKPI_edit_value_x.Text = ""
        lblKPI_edit_value_heading_x.Text = "(x)"
        txtKPI_edit_value_x.Visible = False
        lblKPI_edit_value_heading_x.Visible = False

        txtKPI_edit_value_y.Text = ""
        lblKPI_edit_value_heading_y.Text = "(y)"
        txtKPI_edit_value_y.Visible = False
        lblKPI_edit_value_heading_y.Visible = False

        txtKPI_edit_value_z.Text = ""
        lblKPI_edit_value_heading_z.Text = "(z)"
        txtKPI_edit_value_z.Visible = False
        lblKPI_edit_value_heading_z.Visible = False

        lblKPI_edit_formula.Text = ""
        txtKPI_edit_note.Text = ""
        btnKPI_edit_document.Enabled = False
        txtKPI_edit_target.Text = ""
    End Sub
    ''' <summary>
    ''' Fills dgvKPI_edit with KPI rows for a type, date and owner, hides the internal columns and
    ''' sets translated headers on the rest.
    ''' </summary>
    Private Sub load_KPI_datagrid(type_id As String, the_date As Date, owner As String)
        Try
            Dim this_data_set As DataSet
            If BolProxy Then objws = webservicelocal_proxy()
            ' Only type, date and owner are given; the other filter arguments are passed empty.
            this_data_set = objws.fensavo_get_KPI_2_6_C(StrCompany_id, StrCompany_key, 2, type_id, "", "", "", "", "", "", the_date, owner)
            If this_data_set IsNot Nothing Then
                ' The grid binds to the first table, and every column named below must be in it. A
                ' missing column makes its access throw, the catch logs it, and the columns after
                ' it keep their default headers.
                dgvKPI_edit.DataSource = this_data_set.Tables(0)
                ' Columns used only as keys, ordering or internal flags are hidden from the user.
                dgvKPI_edit.Columns("company_id").Visible = False
                dgvKPI_edit.Columns("record_no").Visible = False
                dgvKPI_edit.Columns("view_order").Visible = False
                dgvKPI_edit.Columns("code").Visible = False
                dgvKPI_edit.Columns("trans_date").Visible = False
                dgvKPI_edit.Columns("type").Visible = False
                dgvKPI_edit.Columns("group_id").Visible = False
                dgvKPI_edit.Columns("symbol_type").Visible = False
                dgvKPI_edit.Columns("target").Visible = False
                dgvKPI_edit.Columns("has_target").Visible = False

                ' Headers come from tlFensavo.Tl lookups, some joined with a second term such as
                ' Tl(19) or a suffix such as "2".
                dgvKPI_edit.Columns("unit").HeaderText = tlFensavo.Tl(906)
                dgvKPI_edit.Columns("KPI_description").HeaderText = tlFensavo.Tl(761) + " " + tlFensavo.Tl(19)
                dgvKPI_edit.Columns("owner").HeaderText = tlFensavo.Tl(778)
                dgvKPI_edit.Columns("owner2").HeaderText = tlFensavo.Tl(778) + "2"
                dgvKPI_edit.Columns("group_description").HeaderText = tlFensavo.Tl(905) + " " + tlFensavo.Tl(19)
                dgvKPI_edit.Columns("notes").HeaderText = tlFensavo.Tl(361) + " " + tlFensavo.Tl(19)
                dgvKPI_edit.Columns("KPI_date").HeaderText = tlFensavo.Tl(41)
                dgvKPI_edit.Columns("value").HeaderText = tlFensavo.Tl(921)
                dgvKPI_edit.Columns("transactions_target").HeaderText = tlFensavo.Tl(729)
                dgvKPI_edit.Columns("symbol").HeaderText = tlFensavo.Tl(751)
                dgvKPI_edit.Columns("b_level_id").HeaderText = tlFensavo.Tl(1114)
                dgvKPI_edit.Columns("c_level_id").HeaderText = tlFensavo.Tl(1115)
                dgvKPI_edit.Columns("stakeholder_level_id").HeaderText = tlFensavo.Tl(1116)
                dgvKPI_edit.Columns("process_level_id").HeaderText = tlFensavo.Tl(1117)
                dgvKPI_edit.Columns("note").HeaderText = tlFensavo.Tl(1134)
                dgvKPI_edit.Columns("show_value").HeaderText = tlFensavo.Tl(1130)
                dgvKPI_edit.Columns("target_color").HeaderText = tlFensavo.Tl(729) + " " + tlFensavo.Tl(832)
                dgvKPI_edit.Columns("trend_color").HeaderText = tlFensavo.Tl(1131) + " " + tlFensavo.Tl(832)
                dgvKPI_edit.Columns("value_color").HeaderText = tlFensavo.Tl(921) + " " + tlFensavo.Tl(832)
                dgvKPI_edit.Columns("min_y").HeaderText = tlFensavo.Tl(1129)
                dgvKPI_edit.Columns("max_y").HeaderText = tlFensavo.Tl(1128)
                dgvKPI_edit.Columns("value_should_be").HeaderText = tlFensavo.Tl(1132)

                dgvKPI_edit.Columns("document_instruction").HeaderText = tlFensavo.Tl(1152)
                dgvKPI_edit.Columns("formula_type").HeaderText = tlFensavo.Tl(1153)
                dgvKPI_edit.Columns("formula").HeaderText = tlFensavo.Tl(1146)
                dgvKPI_edit.Columns("value_heading_w").HeaderText = tlFensavo.Tl(1148)
                dgvKPI_edit.Columns("value_heading_x").HeaderText = tlFensavo.Tl(1149)
                dgvKPI_edit.Columns("value_heading_y").HeaderText = tlFensavo.Tl(1150)
                dgvKPI_edit.Columns("value_heading_z").HeaderText = tlFensavo.Tl(1151)
                dgvKPI_edit.Columns("formula_decimals").HeaderText = tlFensavo.Tl(1147)
                dgvKPI_edit.Columns("symbol_type").HeaderText = tlFensavo.Tl(751) + " " + tlFensavo.Tl(361)
                dgvKPI_edit.Columns("formula_value_1").HeaderText = tlFensavo.Tl(921) + " 1"
                dgvKPI_edit.Columns("formula_value_2").HeaderText = tlFensavo.Tl(921) + " 2"
                dgvKPI_edit.Columns("formula_value_3").HeaderText = tlFensavo.Tl(921) + " 3"
                dgvKPI_edit.Columns("formula_value_4").HeaderText = tlFensavo.Tl(921) + " 4"

                dgvKPI_edit.Columns("target_type").HeaderText = tlFensavo.Tl(1159)
                dgvKPI_edit.Columns("target_limit").HeaderText = tlFensavo.Tl(1160)

                dgvKPI_edit.Columns("aggregate_from_daughter").HeaderText = tlFensavo.Tl(1318)
                dgvKPI_edit.Columns("get_average_from_mother").HeaderText = tlFensavo.Tl(1319)

                ' Focus moves to the grid once it is bound and formatted.
                dgvKPI_edit.Focus()
            End If
        Catch ex As Exception
            ' Any failure, including a missing column, is logged and not shown, so the grid may be
            ' left bound but only partly formatted.
            logg("Error load_KPI_datagrid(), " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub


End Class
