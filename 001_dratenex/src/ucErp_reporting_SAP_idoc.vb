' Shows the SAP idoc reporting files returned by fensavo_get_sap_idoc_bad_reportings, displays the
' fields of the selected file in labels, and lets the user delete or resubmit a file. load_files
' disables the controls and starts bgwLoad_files, which fills the shared dsFile_names in the
' background. The completion handler binds the first table to gcFiles and enables the controls
' again. Focusing a row fetches that file's content, and fill_form splits it on the separator,
' placing each field by its fixed position constant. Delete and retry act on the first selected
' row and then reload the list.
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid

Public Class ucErp_reporting_SAP_idoc
    ''' <summary>
    ''' Written by DoWork on the worker thread and read only in RunWorkerCompleted, which
    ''' BackgroundWorker raises after DoWork has returned.
    ''' </summary>
    Dim dsFile_names As DataSet
    ''' <summary>
    ''' The positions are zero-based indexes into the content after it is split on this separator,
    ''' and they are not in declaration order. For "A;B;C;D", the card number is A (0), the
    ''' operation number is B (1), the work order is C (2) and the cancellation is D (3). The
    ''' highest index is 18, so a complete record has 19 fields.
    ''' </summary>
    Const Separator = ";"
    Const Cancellation_position = 3
    Const Card_no_position = 0
    Const Date_position = 4
    Const Good_qty_position = 5
    Const Machine_time_position = 10
    Const Material_number_position = 12
    Const Material_reason_position = 18
    Const Movement_type_position = 15
    Const Op_no_position = 1
    Const Person_time_position = 11
    Const Production_unit_position = 13
    Const Quantity_material_position = 16
    Const Scrap_position = 6
    Const Scrap_reason_position = 7
    Const Setup_time_machine_position = 8
    Const Setup_time_person_position = 9
    Const Unit_position = 17
    Const Warehouse_position = 14
    Const Work_order_no_position = 2

    Private Sub bgwLoad_files_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bgwLoad_files.DoWork
        Try
            ' If this call throws, dsFile_names is cleared so the grid does not show an older list.
            dsFile_names = objws.fensavo_get_sap_idoc_bad_reportings(StrCompany_id, StrCompany_key)
        Catch ex As Exception
            dsFile_names = Nothing
            logg("Exception in ucErp_reporting_SAP_idoc - bgwLoad_files_DoWork, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    Private Sub bgwLoad_files_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwLoad_files.RunWorkerCompleted
        Try
            ' A null result from a failed call, or a DataSet with no tables, unbinds the grid.
            If dsFile_names IsNot Nothing AndAlso dsFile_names.Tables.Count > 0 Then
                gcFiles.DataSource = dsFile_names.Tables(0)

                ' These captions assume the first table has file_name and last_changed columns. If
                ' setting them throws, the error is logged and the Finally block still enables the
                ' controls.
                gvFiles.Columns("file_name").Caption = "Filnamn"
                gvFiles.Columns("last_changed").Caption = "Senast ändrad"
            Else
                gcFiles.DataSource = Nothing
            End If
        Catch ex As Exception
            logg("Exception in ucErp_reporting_SAP_idoc - bgwLoad_files_RunWorkerCompleted, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        Finally
            btnDelete.Enabled = True
            btnTry_again.Enabled = True
            gcFiles.Enabled = True
            btnRefresh.Enabled = True
        End Try
    End Sub

    Sub load_files()
        Try

            ' A click while a load is running is ignored, because calling RunWorkerAsync on a busy
            ' worker throws InvalidOperationException.
            If Not (bgwLoad_files.IsBusy) Then
                btnDelete.Enabled = False
                btnTry_again.Enabled = False
                gcFiles.Enabled = False
                btnRefresh.Enabled = False

                bgwLoad_files.RunWorkerAsync()
            End If
        Catch ex As Exception
            ' If the worker fails to start, RunWorkerCompleted never fires, so the controls must
            ' be enabled here.
            btnDelete.Enabled = True
            btnTry_again.Enabled = True
            gcFiles.Enabled = True
            btnRefresh.Enabled = True

            logg("Exception in ucErp_reporting_SAP_idoc - load_files, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Only the first selected row is used. The file content is fetched on the UI thread, so the
    ''' form waits for that call. Any missing name, missing content or empty selection clears the
    ''' labels through fill_form("").
    ''' </summary>
    Private Sub gvFiles_FocusedRowChanged(sender As Object, e As FocusedRowChangedEventArgs) Handles gvFiles.FocusedRowChanged
        Try
            If gvFiles.GetSelectedRows.Length > 0 Then

                Dim file_name As String = gvFiles.GetRowCellValue(gvFiles.GetSelectedRows(0), "file_name")

                If Not String.IsNullOrEmpty(file_name) Then
                    Dim file_content As String = objws.fensavo_get_sap_idoc_file(StrCompany_id, StrCompany_key, file_name)

                    If Not String.IsNullOrEmpty(file_content) Then
                        fill_form(file_content)
                    Else
                        fill_form("")
                    End If
                Else
                    fill_form("")
                End If
            Else
                fill_form("")
            End If

        Catch ex As Exception
            logg("Exception in ucErp_reporting_SAP_idoc - gvFiles_FocusedRowChanged, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Every label is cleared before parsing, so a short, empty or failed record leaves no values
    ''' from the previously shown file.
    ''' </summary>
    Private Sub fill_form(ByVal file_content As String)
        lblCancellation.Text = ""
        lblCard_no.Text = ""
        lblDate.Text = ""
        lblGood_qty.Text = ""
        lblMachine_time.Text = ""
        lblMaterial_number.Text = ""
        lblMaterial_reason.Text = ""
        lblMovement_type.Text = ""
        lblOp_no.Text = ""
        lblPerson_time.Text = ""
        lblProduction_unit.Text = ""
        lblQuantity_material.Text = ""
        lblScrap.Text = ""
        lblScrap_reason.Text = ""
        lblSetup_time_machine.Text = ""
        lblSetup_time_person.Text = ""
        lblUnit.Text = ""
        lblWarehouse.Text = ""
        lblWork_order_no.Text = ""

        Try
            If Not String.IsNullOrEmpty(file_content) Then
                ' Split keeps empty fields, so "a;;c" still gives three entries and later
                ' positions stay aligned.
                Dim posts() As String = file_content.Split(Separator)

                lblCancellation.Text = get_content_at_position(posts, Cancellation_position)
                lblCard_no.Text = get_content_at_position(posts, Card_no_position)
                lblDate.Text = get_content_at_position(posts, Date_position)
                lblGood_qty.Text = get_content_at_position(posts, Good_qty_position)
                lblMachine_time.Text = get_content_at_position(posts, Machine_time_position)
                lblMaterial_number.Text = get_content_at_position(posts, Material_number_position)
                lblMaterial_reason.Text = get_content_at_position(posts, Material_reason_position)
                lblMovement_type.Text = get_content_at_position(posts, Movement_type_position)
                lblOp_no.Text = get_content_at_position(posts, Op_no_position)
                lblPerson_time.Text = get_content_at_position(posts, Person_time_position)
                lblProduction_unit.Text = get_content_at_position(posts, Production_unit_position)
                lblQuantity_material.Text = get_content_at_position(posts, Quantity_material_position)
                lblScrap.Text = get_content_at_position(posts, Scrap_position)
                lblScrap_reason.Text = get_content_at_position(posts, Scrap_reason_position)
                lblSetup_time_machine.Text = get_content_at_position(posts, Setup_time_machine_position)
                lblSetup_time_person.Text = get_content_at_position(posts, Setup_time_person_position)
                lblUnit.Text = get_content_at_position(posts, Unit_position)
                lblWarehouse.Text = get_content_at_position(posts, Warehouse_position)
                lblWork_order_no.Text = get_content_at_position(posts, Work_order_no_position)
            End If
        Catch ex As Exception
            logg("Exception in ucErp_reporting_SAP_idoc - fill_form, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' An index past the end of the array throws, and the handler turns that into "". For example,
    ''' a record of 5 fields asked for position 10 (machine time) yields an empty label rather than
    ''' an error.
    ''' </summary>
    Private Function get_content_at_position(ByRef content() As String, ByVal pos As Integer) As String
        Dim str As String

        Try
            str = content(pos)
        Catch ex As Exception
            str = ""
        End Try

        Return str
    End Function

    Private Sub btnRefresh_Click(sender As Object, e As EventArgs) Handles btnRefresh.Click
        load_files()
    End Sub

    Private Sub btnDelete_Click(sender As Object, e As EventArgs) Handles btnDelete.Click
        Try
            If gvFiles.GetSelectedRows.Length > 0 Then
                Dim file_name As String = gvFiles.GetRowCellValue(gvFiles.GetSelectedRows(0), "file_name")

                If Not String.IsNullOrEmpty(file_name) Then
                    ' If removal returns False, the user sees a message, but the list is still
                    ' reloaded so the grid matches the current result.
                    If Not objws.fensavo_remove_sap_idoc_bad_reportings(StrCompany_id, StrCompany_key, file_name) Then
                        MsgBox("Misslyckades med att ta bort filen. Antingen är filen redan borttagen eller så saknas behörighet!", MsgBoxStyle.Exclamation, "Ta bort")
                    End If

                    ' Rebinding the grid through load_files changes the focused row, which refills
                    ' the form from whichever file is focused next.
                    load_files()
                End If
            End If
        Catch ex As Exception
            logg("Exception in ucErp_reporting_SAP_idoc - btnDelete_Click, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    Private Sub btnTry_again_Click(sender As Object, e As EventArgs) Handles btnTry_again.Click
        Try
            If gvFiles.GetSelectedRows.Length > 0 Then
                Dim file_name As String = gvFiles.GetRowCellValue(gvFiles.GetSelectedRows(0), "file_name")

                If Not String.IsNullOrEmpty(file_name) Then
                    ' This uses the same flow as delete: the first selected file is sent through
                    ' fensavo_retry_sap_idoc_bad_reportings, a False result shows a message, and
                    ' the list is reloaded either way.
                    If Not objws.fensavo_retry_sap_idoc_bad_reportings(StrCompany_id, StrCompany_key, file_name) Then
                        MsgBox("Misslyckades med att flytta filen till inrapporteringsmappen. Antingen är filen borttagen eller så saknas behörighet!", MsgBoxStyle.Exclamation, "Ta bort")
                    End If

                    load_files()
                End If
            End If
        Catch ex As Exception
            logg("Exception in ucErp_reporting_SAP_idoc - btnTry_again_Click, messag: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
End Class
