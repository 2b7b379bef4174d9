''' <summary>
''' Administers a company's ODBC data sources through the objwsAdmin web service, showing them in a
''' grid and letting the user create, edit, update and delete entries. Edit copies the selected grid
''' row into the text boxes and remembers its record number, and Update then sends the changed
''' values back under that number. Save new creates a record from the text boxes, and Delete removes
''' the selected grid row directly. After each successful write, reset reloads the grid and clears
''' the inputs and the remembered record. Loading the control only translates its captions, so the
''' grid stays empty until reset is called.
''' </summary>
Public Class ucData_sources_admin
    ''' <summary>
    ''' Holds the record number chosen by Edit, with -1 meaning none is chosen; Update refuses to
    ''' run while it is -1, and reset puts it back to -1.
    ''' </summary>
    Dim intSelected_record_no As Integer = -1

    Private Sub ucData_sources_admin_Load(sender As Object, e As EventArgs) Handles Me.Load
        translate_form()
    End Sub

    Private Sub get_data_sources()
        Try
            Dim Ds = objwsAdmin.fensavo_get_odbc_data_source(StrCompany_id, StrCompany_key)
            logg("Get data sources")
            ' When the returned set fails ds_is_valid, the grid is unbound so that rows from an
            ' earlier load do not remain visible.
            If ds_is_valid(Ds) Then
                logg("Ds is valid")
                dgvData_sources.DataSource = Ds.Tables(0)
                ' The record_no and company_id columns are hidden rather than removed, because
                ' Edit and Delete still read record_no from the selected row's cells.
                dgvData_sources.Columns("record_no").Visible = False
                dgvData_sources.Columns("company_id").Visible = False
                ' The headers use the same translation keys as the input labels in translate_form,
                ' so each grid column matches its text box caption.
                dgvData_sources.Columns("odbc_source_name").HeaderText = tlFensavo.Tl(4870)
                dgvData_sources.Columns("odbc_source_description").HeaderText = tlFensavo.Tl(4871)
            Else
                dgvData_sources.DataSource = Nothing
            End If
        Catch ex As Exception
            logg("Exception in ucData_sources_admin - get_data_sources, message: " & ex.Message)
        End Try
    End Sub

    Private Sub translate_form()
        gbxInput.Text = tlFensavo.Tl(4869)
        lblOdbc_source_description.Text = tlFensavo.Tl(4871)
        lblOdbc_source_name.Text = tlFensavo.Tl(4870)
        btnDelete.Text = tlFensavo.Tl(281)
        btnEdit.Text = tlFensavo.Tl(506)
        btnSave_new.Text = tlFensavo.Tl(515)
        btnUpdate.Text = tlFensavo.Tl(169)
    End Sub

    Public Sub reset()
        ' This is the only call to get_data_sources in this class, so the grid is filled here and
        ' nowhere else.
        get_data_sources()
        Me.tbxOdbc_source_description.Text = ""
        Me.tbxOdbc_source_name.Text = ""
        Me.intSelected_record_no = -1
    End Sub

    Private Sub btnSave_new_Click(sender As Object, e As EventArgs) Handles btnSave_new.Click
        Try
            Dim strSource_name = tbxOdbc_source_name.Text
            Dim strSource_description = tbxOdbc_source_description.Text
            ' The name is checked before the description, so an empty name is reported first; text
            ' made only of spaces passes both checks.
            If Not String.IsNullOrEmpty(strSource_name) Then
                If Not String.IsNullOrEmpty(strSource_description) Then
                    If objwsAdmin.fensavo_create_odbc_data_source(StrCompany_id, StrCompany_key, strSource_name, strSource_description) Then
                        reset()
                    Else
                        MsgBox("Unable to create the data source. Please try again later.", MsgBoxStyle.Critical)
                    End If
                Else
                    MsgBox("Please enter a data source description.", MsgBoxStyle.Exclamation)
                End If
            Else
                MsgBox("Please enter the name of the data source.", MsgBoxStyle.Exclamation)
            End If
        Catch ex As Exception
            logg("Exception in ucData_sources_admin - btnSave_new_Click, message: " & ex.Message)
        End Try
    End Sub

    Private Sub btnDelete_Click(sender As Object, e As EventArgs) Handles btnDelete.Click
        Try
            If dgvData_sources.SelectedRows.Count > 0 Then
                ' Only the first selected row is deleted. Its record number comes straight from
                ' the grid, so Delete does not depend on an earlier Edit.
                Dim intRecord_no As Integer = CInt(dgvData_sources.SelectedRows.Item(0).Cells("record_no").Value)
                If objwsAdmin.fensavo_delete_odbc_data_source(StrCompany_id, StrCompany_key, intRecord_no) Then
                    reset()
                Else
                    MsgBox("Unable to delete the data source.", MsgBoxStyle.Critical)
                End If
            Else
                MsgBox("Select a row to remove.", MsgBoxStyle.Information)
            End If

        Catch ex As Exception
            logg("Exception in ucData_sources_admin - btnDelete_Click, message: " & ex.Message)
        End Try

    End Sub

    Private Sub btnUpdate_Click(sender As Object, e As EventArgs) Handles btnUpdate.Click
        Try
            ' The record number saved by the last Edit is used, not the current grid selection, so
            ' selecting another row after Edit still updates the first one.
            If Me.intSelected_record_no <> -1 Then
                Dim strSource_name = tbxOdbc_source_name.Text
                Dim strSource_description = tbxOdbc_source_description.Text
                If Not String.IsNullOrEmpty(strSource_name) Then
                    If Not String.IsNullOrEmpty(strSource_description) Then
                        If objwsAdmin.fensavo_update_odbc_data_source(StrCompany_id, StrCompany_key, intSelected_record_no, strSource_name, strSource_description) Then
                            reset()
                        Else
                            MsgBox("Unable to update the data source. Please try again later.", MsgBoxStyle.Critical)
                        End If
                    Else
                        MsgBox("Please enter a data source description.", MsgBoxStyle.Exclamation)
                    End If
                Else
                    MsgBox("Please enter the name of the data source.", MsgBoxStyle.Exclamation)
                End If
            Else
                MsgBox("Select a row to update.", MsgBoxStyle.Information)
            End If

        Catch ex As Exception
            logg("Exception in ucData_sources_admin - btnUpdate_click, message: " & ex.Message)
        End Try

    End Sub

    Private Sub btnEdit_Click(sender As Object, e As EventArgs) Handles btnEdit.Click
        Try
            If dgvData_sources.SelectedRows.Count > 0 Then
                With dgvData_sources.SelectedRows.Item(0)
                    intSelected_record_no = CInt(.Cells("record_no").Value)
                    ' DBNull cell values are turned into empty strings before they are assigned to
                    ' the text boxes.
                    tbxOdbc_source_description.Text = IIf(IsDBNull(.Cells("odbc_source_description").Value), "", .Cells("odbc_source_description").Value)
                    tbxOdbc_source_name.Text = IIf(IsDBNull(.Cells("odbc_source_name").Value), "", .Cells("odbc_source_name").Value)
                End With
            Else
                MsgBox("Select a row to edit.", MsgBoxStyle.Information)
            End If
        Catch ex As Exception
            ' As in the other handlers, exceptions are only logged and the user sees no message.
            logg("Exception in ucData_sources_admin - btnEdit_Click, message: " & ex.Message)
        End Try
    End Sub
End Class
