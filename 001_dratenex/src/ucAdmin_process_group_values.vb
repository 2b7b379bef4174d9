''' <summary>
''' Maintains process value groups held by a remote admin service: a grid lists the groups, and two
''' text boxes plus buttons create, edit, update and delete them. The constructor translates the
''' labels, attaches a layout handler to the grid and loads the groups. load_groups fetches a
''' DataSet, binds its first table, restores the column layout and gives each column a translated
''' caption. Edit copies the selected row into the text boxes and stores its record_no, which
''' enables Update. A successful save, update or delete clears the inputs and reloads the grid, and
''' record_no = -1 means no row is being edited.
''' </summary>
Public Class ucAdmin_process_group_values
    ''' <summary>
    ''' Holds the record being edited; -1 means none, and btnUpdate_Click does nothing while it is
    ''' -1.
    ''' </summary>
    Private record_no As Integer = -1
    Dim lhLayout_handler As Layout_Handler
    Dim ttTranslate_table As New Translate_Tables

    Public Sub New()

        InitializeComponent()
        ' The translation table is loaded before load_groups, because load_groups uses it to
        ' caption every grid column.
        ttTranslate_table.load_translation()

        translate_form()

        ' The handler must exist before load_groups, because restore_xml_settings calls its
        ' load_settings only when it is not Nothing.
        lhLayout_handler = New Layout_Handler(gcGroups)
        lhLayout_handler.Owner = usFensavo.Username
        lhLayout_handler.function_name = "admin_process_value_group_table"
        lhLayout_handler.custom_overview_menu_name = "table"

        load_groups()

    End Sub

    Private Sub translate_form()
        lblHeader.Text = tlFensavo.Tl(3497)

        lblGroup_id.Text = tlFensavo.Tl(2690)
        lblGroup_description.Text = tlFensavo.Tl(19)
        btnDelete.Text = tlFensavo.Tl(281)
        btnSave_new.Text = tlFensavo.Tl(515)
        btnEdit.Text = tlFensavo.Tl(506)
        btnUpdate.Text = tlFensavo.Tl(169)

    End Sub

    Private Sub clear_fields()
        txtGroup_description.Text = ""
        txtGroup_id.Text = ""
    End Sub

    ''' <summary>
    ''' Unlike clear_fields, this also drops the edit state and unbinds the grid, so the caller must
    ''' reload to show rows again.
    ''' </summary>
    Public Sub clear_form()
        clear_fields()
        record_no = -1
        btnUpdate.Enabled = False
        gcGroups.DataSource = Nothing
    End Sub

    Public Sub load_groups()

        Dim ds As DataSet

        Try

            ' A service or binding exception is only logged, and the grid keeps whatever it showed
            ' before.
            ds = objwsAdmin.fensavo_get_process_value_group(StrCompany_id, StrCompany_key)

            If ds_is_valid(ds) Then

                gcGroups.DataSource = ds.Tables(0)

                ' Captions are set after the layout is restored, so the translated text is what
                ' stays on the columns.
                restore_xml_settings()

                For Each col As DevExpress.XtraGrid.Columns.GridColumn In gvGroups.Columns

                    col.Caption = ttTranslate_table.translate(col.FieldName)

                Next


            End If

        Catch ex As Exception
            logg("Exception in ucProcess_value_group - load_grid, Message: " & ex.Message)
        End Try

    End Sub

    Private Sub restore_xml_settings()
        Try

            If gcGroups IsNot Nothing AndAlso lhLayout_handler IsNot Nothing Then
                lhLayout_handler.load_settings()
            End If


            ' A saved layout file, if present, replaces the defaults below entirely.
            If My.Computer.FileSystem.FileExists(usFensavo.Overview_xml_filename) Then
                gcGroups.MainView.RestoreLayoutFromXml(usFensavo.Overview_xml_filename)
            Else


                Dim view As DevExpress.XtraGrid.Views.Grid.GridView = gcGroups.ViewCollection.Item(0)

                For Each col As DevExpress.XtraGrid.Columns.GridColumn In gvGroups.Columns
                    col.Visible = False
                Next

                ' Only code and description are shown by default. Both columns must exist in the
                ' result, or the lookup throws and the remaining defaults are skipped.
                gvGroups.Columns("description").Visible = True
                ' Both columns are placed at index 0 in turn. Description goes to 0 first, then
                ' code takes 0 and pushes description to 1, so the order is code, then
                ' description.
                gvGroups.Columns("description").VisibleIndex = 0
                gvGroups.Columns("code").Visible = True
                gvGroups.Columns("code").VisibleIndex = 0
                gvGroups.OptionsView.ColumnAutoWidth = False
            End If

        Catch ex As Exception
            logg("Exception in ucProcess_value_group - restore_xml_settings, Message: " & ex.Message)
            ' If anything in the layout step fails, every column is shown, so the grid is never
            ' left with hidden data.
            For Each col As DevExpress.XtraGrid.Columns.GridColumn In gvGroups.Columns
                col.Visible = True
            Next
        End Try
    End Sub

    Private Sub btnSave_new_Click(sender As Object, e As EventArgs) Handles btnSave_new.Click

        Try

            Dim Group_id As String
            Dim Group_description As String


            Group_id = txtGroup_id.Text
            Group_description = txtGroup_description.Text


            ' The group id is required and the description may be empty; an empty id shows message
            ' 535.
            If Group_id <> "" Then
                Dim retval As String
                retval = objwsAdmin.fensavo_create_process_value_group(StrCompany_id, StrCompany_key, Group_id, Group_description)
                ' Any reply other than exactly "OK" counts as a failure, and the inputs are kept
                ' so the user can retry.
                If retval <> "OK" Then
                    MsgBox(tlFensavo.Tl(3497) & " " & tlFensavo.Tl(3499), MsgBoxStyle.Exclamation, tlFensavo.Tl(3497))
                Else
                    clear_fields()

                    load_groups()
                End If
            Else
                MsgBox(tlFensavo.Tl(535), MsgBoxStyle.Exclamation, tlFensavo.Tl(3497))
            End If


        Catch ex As Exception
            logg("Exception in ucProcess_value_group - btnSave_new_Click, Message: " & ex.Message)
        End Try
    End Sub

    Private Sub btnUpdate_Click(sender As Object, e As EventArgs) Handles btnUpdate.Click
        ' Without a prior Edit that found a record_no, the click is silently ignored.
        If record_no <> -1 Then

            Dim Group_id As String
            Dim Group_description As String

            Group_id = txtGroup_id.Text
            Group_description = txtGroup_description.Text


            Try
                If Group_id <> "" Then
                    Dim retval As String
                    retval = objwsAdmin.fensavo_update_process_value_group(StrCompany_id, StrCompany_key, record_no, Group_id, Group_description)
                    If retval <> "OK" Then
                        MsgBox(tlFensavo.Tl(3497) & " " & tlFensavo.Tl(3500), MsgBoxStyle.Exclamation, tlFensavo.Tl(3497))
                    Else
                        clear_fields()
                        ' Resetting record_no and disabling Update forces a new Edit before the
                        ' next update.
                        record_no = -1
                        btnUpdate.Enabled = False
                        load_groups()
                    End If
                Else
                    MsgBox(tlFensavo.Tl(535), MsgBoxStyle.Exclamation, tlFensavo.Tl(3497))
                End If
            Catch ex As Exception
                logg("Exception in ucProcess_value_group - btnUpdate_Click, Message: " & ex.Message)
            End Try

        End If
    End Sub
    Private Sub btnEdit_Click(sender As Object, e As EventArgs) Handles btnEdit.Click
        ' Exactly one selected row is required; none or several show message 4927.
        If gvGroups.SelectedRowsCount = 1 Then

            Dim row_handle As Integer
            Dim Group_id, Group_description As String

            row_handle = gvGroups.GetSelectedRows(0)
            ' A DBNull record_no becomes -1, which leaves Update disabled below.
            record_no = IIf(IsDBNull(gvGroups.GetRowCellValue(row_handle, "record_no")) = True, -1, gvGroups.GetRowCellValue(row_handle, "record_no"))

            If record_no <> -1 Then
                btnUpdate.Enabled = True
            Else
                btnUpdate.Enabled = False
            End If

            ' DBNull code or description values are shown as empty text.
            Group_id = IIf(IsDBNull(gvGroups.GetRowCellValue(row_handle, "code")) = True, "", gvGroups.GetRowCellValue(row_handle, "code"))
            Group_description = IIf(IsDBNull(gvGroups.GetRowCellValue(row_handle, "description")) = True, "", gvGroups.GetRowCellValue(row_handle, "description"))

            txtGroup_id.Text = Group_id
            txtGroup_description.Text = Group_description

        Else
            MsgBox(tlFensavo.Tl(4927), MsgBoxStyle.Exclamation, tlFensavo.Tl(3497))
        End If
    End Sub

    Private Sub btnDelete_Click(sender As Object, e As EventArgs) Handles btnDelete.Click

        Try

            If gvGroups.SelectedRowsCount = 1 Then

                If MsgBox(tlFensavo.Tl(2380) & " " & tlFensavo.Tl(2963) & "?", MsgBoxStyle.YesNo, tlFensavo.Tl(1981)) = MsgBoxResult.Yes Then

                    Dim row_handle As Integer
                    ' This local shadows the record_no field; the field is reset through
                    ' clear_form on success.
                    Dim record_no As Integer
                    Dim retval As String
                    row_handle = gvGroups.GetSelectedRows(0)
                    record_no = gvGroups.GetRowCellValue(row_handle, "record_no")
                    ' UCase makes the "OK" check case-insensitive for delete, unlike save and
                    ' update.
                    retval = UCase(objwsAdmin.fensavo_delete_process_value_group(StrCompany_id, StrCompany_key, record_no))
                    If retval <> "OK" Then
                        MsgBox(tlFensavo.Tl(3687) & vbCrLf & tlFensavo.Tl(3689), MsgBoxStyle.Exclamation, tlFensavo.Tl(3497))
                    Else
                        ' clear_form unbinds the grid before the reload, so if load_groups fails
                        ' the grid stays empty.
                        clear_form()
                        load_groups()
                    End If
                End If

            End If
        Catch ex As Exception
            logg("Exception in ucProcess_value_group - btnDelete_Click, Message: " & ex.Message)
        End Try
    End Sub

End Class
