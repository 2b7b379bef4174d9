' A user control for maintaining performance deviation groups. It loads the company's groups from
' a web service into a grid, copies one selected row into edit fields, and saves inserts or
' updates as SQL text sent through another service call. The field record_no links Edit to Update:
' Edit sets it from the selected row and enables Update, Update runs only while it is not -1, and
' a successful update or clear_form resets it to -1. After each successful save, update or delete,
' load_groups rebinds the grid, applies the saved or default column layout and translates the
' column captions.
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Public Class ucAdmin_performance_deviation_group
    ''' <summary>
    ''' Database key of the row loaded for editing; -1 means no row is loaded, so btnUpdate_Click
    ''' returns at once.
    ''' </summary>
    Dim record_no As Int32 = -1
    ''' <summary>
    ''' Layout handler bound to gcGroups; it is built in the constructor and used by
    ''' restore_xml_settings.
    ''' </summary>
    Dim lhLayout_handler As Layout_Handler
    ''' <summary>
    ''' Translation table that turns grid field names into column captions in load_groups.
    ''' </summary>
    Dim ttTranslate_table As New Translate_Tables
    Public Sub New()

        InitializeComponent()
        ' Translate table
        ttTranslate_table.load_translation()
        ' Translate elements
        translate_form()

        ' The handler is created and given its owner, function name and menu name before
        ' load_groups, because restore_xml_settings calls its load_settings.
        Me.lhLayout_handler = New Layout_Handler(Me.gcGroups)
        Me.lhLayout_handler.Owner = usFensavo.Username
        Me.lhLayout_handler.function_name = "admin_performance_deviation_group_table"
        Me.lhLayout_handler.custom_overview_menu_name = "table"
        ' Add any initialization after the InitializeComponent() call.
        load_groups()
        ' Fills the color combo; btnEdit selects a value in it with choose_color and both save
        ' paths read it back with get_KPI_color.
        load_KPI_color(Me.cbxGroup_color)

    End Sub
    'Translate fields on form
    Private Sub translate_form()
        Me.lblHeader.Text = tlFensavo.Tl(4948)
        Me.lblGroup_id.Text = tlFensavo.Tl(2690)
        Me.lblGroup_description.Text = tlFensavo.Tl(19)
        Me.btnDelete.Text = tlFensavo.Tl(281)
        Me.btnSave_new.Text = tlFensavo.Tl(515)
        Me.btnEdit.Text = tlFensavo.Tl(506)
        Me.btnUpdate.Text = tlFensavo.Tl(169)
        Me.btnClose.Text = tlFensavo.Tl(484)
        Me.lblNotes.Text = tlFensavo.Tl(638)
        Me.lblCode_order.Text = tlFensavo.Tl(3965)
        Me.lblView_order_statistics.Text = tlFensavo.Tl(1598)
        Me.lblGroup_color.Text = tlFensavo.Tl(5078)
    End Sub

    Private Sub clear_fields()

        ' Only the input fields are emptied; record_no and the Update button are left as they are,
        ' so callers that end an edit reset those themselves.
        txtGroup_description.Text = ""
        txtGroup_id.Text = ""
        meNotes.Text = ""
        txtCode_order.Text = ""
        teView_order_statistics.Text = ""
        cbxGroup_color.Text = ""
    End Sub
    Public Sub clear_form()
        clear_fields()

        record_no = -1
        btnUpdate.Enabled = False


        ' Unbinding the grid leaves it empty until load_groups runs again, as btnDelete_Click does
        ' right after.
        gcGroups.DataSource = Nothing
    End Sub

    Public Sub load_groups()
        Try
            ' If ds_is_valid rejects the result, the grid keeps its previous data source and
            ' captions.
            Dim d As DataSet = objwsAdmin.fensavo_get_performance_deviation_groups(StrCompany_id, StrCompany_key)

            If ds_is_valid(d) = True Then
                gcGroups.DataSource = d.Tables(0)

                ' Captions are set after the layout is restored, so a restored layout cannot
                ' overwrite the translated captions.
                restore_xml_settings()
                For Each c As GridColumn In gvGroups.Columns

                    c.Caption = ttTranslate_table.translate(c.FieldName)

                Next

            End If
        Catch exerror As Exception
            logg("Exception in ucProcess_value_group - load_grid, Message: " & exerror.Message)
        End Try
    End Sub

    Private Sub restore_xml_settings()
        ' Any exception here is swallowed, for example when a default column name is not in the
        ' data. The grid then keeps whatever layout state it had reached.
        Try
            If Not gcGroups Is Nothing Then
                If Not lhLayout_handler Is Nothing Then
                    lhLayout_handler.load_settings()
                End If
            End If

            ' A saved overview XML file for the user takes priority. Without one, a default is
            ' built: every column is hidden and only code and description are shown.
            If My.Computer.FileSystem.FileExists(usFensavo.Overview_xml_filename) Then
                gcGroups.MainView.RestoreLayoutFromXml(usFensavo.Overview_xml_filename)
            Else
                Dim tableView1 As DevExpress.XtraGrid.Views.Grid.GridView = CType(gcGroups.ViewCollection(0), DevExpress.XtraGrid.Views.Grid.GridView)
                For Each c As GridColumn In gvGroups.Columns
                    c.Visible = False
                Next

                gvGroups.Columns.Item("description").Visible = True
                gvGroups.Columns.Item("description").VisibleIndex = 0
                gvGroups.Columns.Item("code").Visible = True
                ' Each column is set to VisibleIndex 0 in turn, and the later one is inserted at
                ' the front. Code therefore shows first and description second.
                gvGroups.Columns.Item("code").VisibleIndex = 0
                gvGroups.OptionsView.ColumnAutoWidth = False
            End If

        Catch ex As Exception

        End Try


    End Sub

    Private Sub btnSave_new_Click(sender As Object, e As EventArgs) Handles btnSave_new.Click
        Try
            Dim strCode As String = txtGroup_id.Text
            Dim strDescription As String = txtGroup_description.Text
            Dim strMsg As String

            ' verify_values stops the save on a non-numeric order field or a missing or
            ' non-numeric group id, and shows its message briefly.
            If Not verify_values(strMsg) Then
                show_three_second_message(strMsg, Me.ParentForm)
                Exit Sub
            End If
            If strCode <> "" Then
                Dim strSql As String = ""
                Dim strRes As String
                Dim strNotes As String = Trim(meNotes.Text)
                Dim intCode_order As Int32
                Dim intView_order_statistics As Int32
                Dim strGroup_color As String

                ' Empty or non-numeric text becomes 0. Numeric text is converted to Int32
                ' implicitly, so "12" gives 12 and "3.7" rounds to 4. A value beyond the Int32
                ' range throws the OverflowException handled below.
                If Not IsNumeric(txtCode_order.Text) Then
                    intCode_order = 0
                Else
                    intCode_order = IIf(txtCode_order.Text <> "", txtCode_order.Text, 0)
                End If
                If Not IsNumeric(teView_order_statistics.Text) Then
                    intView_order_statistics = 0
                Else
                    intView_order_statistics = IIf(teView_order_statistics.Text <> "", teView_order_statistics.Text, 0)
                End If

                strGroup_color = get_KPI_color(cbxGroup_color)

                ' Implicit conversion of the group id; an id such as "99999999999" overflows Int32
                ' and ends in the first Catch, which shows the generic error.
                Dim intCode As Int32 = txtGroup_id.Text

                ' INSERT with a SELECT of literal values. Single quotes in text are doubled so the
                ' text stays inside its SQL string literal, and numbers are written unquoted after
                ' the Int32 conversion.
                strSql = "insert into object_performance_deviation_groups (company_id, code, description, notes, code_order, view_order_statistics, performance_deviation_group_color) " & vbNewLine
                strSql &= "select '" & StrCompany_id & "', " &
                    intCode.ToString & ", '" & Replace(strDescription, "'", "''") & "', '" &
                    Replace(strNotes, "'", "''") & "', " &
                    intCode_order.ToString & ", " &
                    intView_order_statistics.ToString & ",'" &
                    Replace(strGroup_color, "'", "''") & "' "

                ' The SQL text runs through the service with the company credentials and username;
                ' a result of "OK" in any letter case means success.
                strRes = objws.dratenex_sysadm_3_0(StrCompany_id, StrCompany_key, usFensavo.Username, strSql)

                If UCase(strRes) <> "OK" Then
                    ' This is the result text for SQL Server error 2627, a unique-key violation,
                    ' which gets its own message; any other failure gets the generic error box.
                    If strRes = "SQLError:2627" Then
                        Call show_three_second_message(tlFensavo.Tl(4494), Me.ParentForm)
                    Else
                        MsgBox(tlFensavo.Tl(5068) & " " & tlFensavo.Tl(3500), MsgBoxStyle.Exclamation, tlFensavo.Tl(3497))
                    End If
                Else
                    ' After a successful insert the fields are cleared but record_no is left
                    ' unchanged.
                    Call clear_fields()
                    Call load_groups()
                End If

            Else
                MsgBox(tlFensavo.Tl(535), MsgBoxStyle.Exclamation, tlFensavo.Tl(3497))
            End If
        Catch ex As OverflowException
            logg("Exception in ucProcess_value_group - btnSave_new_Click, Message: " & ex.Message)
            MsgBox(tlFensavo.Tl(5068) & " " & tlFensavo.Tl(3500), MsgBoxStyle.Exclamation, tlFensavo.Tl(3497))
        Catch ex As Exception
            logg("Exception in ucProcess_value_group - btnSave_new_Click, Message: " & ex.Message)
        End Try
    End Sub

    Private Sub btnUpdate_Click(sender As Object, e As EventArgs) Handles btnUpdate.Click
        ' Update only works after btnEdit_Click has loaded a row with a usable record_no.
        If record_no = -1 Then Exit Sub
        Dim strCode As String = txtGroup_id.Text
        Dim strDescription As String = txtGroup_description.Text
        Dim strSql As String = ""
        Dim strRes As String
        Dim strNotes As String
        Dim intCode_order As Int32
        Dim intView_order_statistics As Int32
        Dim strMsg As String = ""
        Dim strGroup_color As String
        Dim intCode As Int32
        Try


            If Not verify_values(strMsg) Then
                show_three_second_message(strMsg, Me.ParentForm)
                Exit Sub
            End If

            If strCode <> "" Then
                strNotes = Trim(meNotes.Text)
                If Not IsNumeric(txtCode_order.Text) Then
                    intCode_order = 0
                Else
                    intCode_order = IIf(txtCode_order.Text <> "", txtCode_order.Text, 0)
                End If
                If Not IsNumeric(teView_order_statistics.Text) Then
                    intView_order_statistics = 0
                Else
                    intView_order_statistics = IIf(teView_order_statistics.Text <> "", teView_order_statistics.Text, 0)
                End If

                strGroup_color = get_KPI_color(cbxGroup_color)

                intCode = txtGroup_id.Text

                ' The row is located by record_no rather than by code, so the code itself can also
                ' be changed. Text is quote-doubled the same way as in the insert.
                strSql = "update object_performance_deviation_groups set code = " &
                    intCode & ", description = '" & Replace(strDescription, "'", "''") & "', " &
                    "notes = '" & Replace(strNotes, "'", "''") & "', " &
                    "code_order = " & intCode_order & ", " &
                    "view_order_statistics = " & intView_order_statistics & ", " &
                    "performance_deviation_group_color = '" & Replace(strGroup_color, "'", "''") & "' " &
                    "where record_no = " & record_no.ToString

                strRes = objws.dratenex_sysadm_3_0(StrCompany_id, StrCompany_key, usFensavo.Username, strSql)

                ' Unlike the insert, this path has no separate duplicate-key message; every non-OK
                ' result shows the generic error.
                If UCase(strRes) <> "OK" Then
                    MsgBox(tlFensavo.Tl(5068) & " " & tlFensavo.Tl(3500), MsgBoxStyle.Exclamation, tlFensavo.Tl(3497))
                Else
                    clear_fields()
                    record_no = -1
                    btnUpdate.Enabled = False
                    load_groups()
                End If
            Else
                MsgBox(tlFensavo.Tl(535), MsgBoxStyle.Exclamation, tlFensavo.Tl(3497))
            End If
        Catch ex As OverflowException
            logg("Exception in ucProcess_value_group - btnUpdate_Click, Message: " & ex.Message)
            MsgBox(tlFensavo.Tl(5068) & " " & tlFensavo.Tl(3500), MsgBoxStyle.Exclamation, tlFensavo.Tl(3497))
        Catch ex As Exception
            logg("Exception in ucProcess_value_group - btnUpdate_Click, Message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Checks code order, view order and group id in that order and returns False with strMsg on
    ''' the first failure. Empty order fields pass, because the save paths turn them into 0. The
    ''' group id must be present and numeric, so an id of "abc" or "" fails. An exception falls
    ''' through to True.
    ''' </summary>
    Private Function verify_values(ByRef strMsg As String) As Boolean
        Try
            If txtCode_order.Text <> "" Then
                If Not IsNumeric(txtCode_order.Text) Then
                    strMsg = tlFensavo.Tl(3965) & " " & tlFensavo.Tl(2720)
                    Return False
                End If
            End If
            If teView_order_statistics.Text <> "" Then
                If Not IsNumeric(teView_order_statistics.Text) Then
                    strMsg = tlFensavo.Tl(264) & " " & tlFensavo.Tl(2720)
                    Return False
                End If
            End If

            If txtGroup_id.Text <> "" Then
                If Not IsNumeric(txtGroup_id.Text) Then
                    strMsg = tlFensavo.Tl(2690) & " " & tlFensavo.Tl(2720)
                    Return False
                End If
            Else
                strMsg = tlFensavo.Tl(2690) & " " & tlFensavo.Tl(2720)
                Return False
            End If

        Catch ex As Exception

        End Try

        Return True
    End Function

    Private Sub btnEdit_Click(sender As Object, e As EventArgs) Handles btnEdit.Click
        Try
            ' Editing needs exactly one selected row; zero or several selected rows show a message
            ' and stop.
            If gvGroups.SelectedRowsCount <> 1 Then
                MsgBox(tlFensavo.Tl(4927), MsgBoxStyle.Exclamation, tlFensavo.Tl(3497))
                Exit Sub
            End If

            clear_fields()

            ' GetSelectedRows returns visible row handles; the first one is used as the single
            ' selected row.
            Dim rowHandle As Integer = gvGroups.GetSelectedRows()(0)

            ' A DBNull record_no leaves record_no at -1 and Update disabled, so the row can be
            ' shown but not written back.
            record_no = IIf(IsDBNull(gvGroups.GetRowCellValue(rowHandle, "record_no")), -1, gvGroups.GetRowCellValue(rowHandle, "record_no"))
            If record_no <> -1 Then
                btnUpdate.Enabled = True
            Else
                btnUpdate.Enabled = False
            End If

            ' DBNull cells become empty strings, so missing values appear as blank fields instead
            ' of raising errors.
            Dim strCode As String = IIf(IsDBNull(gvGroups.GetRowCellValue(rowHandle, "code")), "", gvGroups.GetRowCellValue(rowHandle, "code"))
            Dim strDescription As String = IIf(IsDBNull(gvGroups.GetRowCellValue(rowHandle, "description")), "", gvGroups.GetRowCellValue(rowHandle, "description"))
            Dim strNotes As String = IIf(IsDBNull(gvGroups.GetRowCellValue(rowHandle, "notes")), "", gvGroups.GetRowCellValue(rowHandle, "notes"))
            Dim strCode_order As String = IIf(IsDBNull(gvGroups.GetRowCellValue(rowHandle, "code_order")), "", gvGroups.GetRowCellValue(rowHandle, "code_order"))
            Dim strView_order_statistics As String = IIf(IsDBNull(gvGroups.GetRowCellValue(rowHandle, "view_order_statistics")), "", gvGroups.GetRowCellValue(rowHandle, "view_order_statistics"))
            Dim strGroup_color As String = IIf(IsDBNull(gvGroups.GetRowCellValue(rowHandle, "performance_deviation_group_color")), "", gvGroups.GetRowCellValue(rowHandle, "performance_deviation_group_color"))

            txtGroup_id.Text = strCode
            txtGroup_description.Text = strDescription
            meNotes.Text = strNotes
            txtCode_order.Text = strCode_order
            teView_order_statistics.Text = strView_order_statistics
            ' The stored color value is matched to an item in the combo, not written as plain
            ' text.
            Call choose_color(cbxGroup_color, strGroup_color)
        Catch ex As Exception
            logg("Errors occurred in btnEdit, message : " & ex.Message)
        End Try
    End Sub

    Private Sub btnDelete_Click(sender As Object, e As EventArgs) Handles btnDelete.Click
        Try
            ' Unlike Edit, deleting with zero or several selected rows returns without any
            ' message.
            If gvGroups.SelectedRowsCount <> 1 Then Exit Sub

            If MsgBox(tlFensavo.Tl(2380) & " " & tlFensavo.Tl(2963) & "?", MsgBoxStyle.YesNo, tlFensavo.Tl(1981)) = MsgBoxResult.Yes Then
                Dim rowHandle As Integer = gvGroups.GetSelectedRows()(0)

                ' Deletion goes through a dedicated service method keyed by record_no, not through
                ' SQL text.
                Dim intRecord_no As Int32 = gvGroups.GetRowCellValue(rowHandle, "record_no")

                Dim strRes As String = objwsAdmin.fensavo_delete_performance_deviation_group(StrCompany_id, StrCompany_key, intRecord_no)

                If UCase(strRes) <> "OK" Then
                    MsgBox(tlFensavo.Tl(4957), MsgBoxStyle.Exclamation, tlFensavo.Tl(4947))
                Else
                    ' clear_form resets record_no and disables Update, so the deleted row cannot
                    ' be updated afterwards. It then reloads the grid.
                    clear_form()
                    load_groups()
                End If
            End If
        Catch ex As Exception
            logg("Exception in ucProcess_value_group - btnDelete_Click, Message: " & ex.Message)
        End Try
    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        ' The control is only hidden; its fields and record_no stay as they were and reappear when
        ' it is shown again.
        Me.Visible = False
    End Sub

End Class
