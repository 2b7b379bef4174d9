' Lists materials whose ERP transfer failed and lets the user flag selected rows for retry or
' removal through the web service. load_materials disables the buttons and grid and starts the
' background worker. DoWork fills the shared dsMaterial field. RunWorkerCompleted binds it to the
' grid, applies a saved or default column layout, translates captions and re-enables the controls.
' Retry and Remove call the service once per selected row by record_no and always end by reloading
' through load_materials.
Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Columns

Public Class ucErp_reporting_material

    'DATASET
    Dim dsMaterial As DataSet

    Dim ttTranslate_table As New Translate_Tables

    ''' <summary>
    ''' Bound to gcMaterials with the current user as owner and a fixed function name, so saved
    ''' layouts are kept per user for this table.
    ''' </summary>
    Dim lhLayout_handler As Layout_Handler

    Public Sub New()

        ' Chiamata richiesta da Progettazione Windows Form.
        InitializeComponent()

        ' Aggiungere le eventuali istruzioni di inizializzazione dopo la chiamata a InitializeComponent().
        ttTranslate_table.load_translation()


        lhLayout_handler = New Layout_Handler(gcMaterials)
        lhLayout_handler.Owner = usFensavo.Username
        lhLayout_handler.function_name = "erp_reporting_materials_table"
        lhLayout_handler.custom_overview_menu_name = "table"

        translate_form()

    End Sub

    Private Sub translate_form()
        ' If a lookup fails, the exception is swallowed and the remaining buttons keep their
        ' designer text.
        Try
            btnRetry.Text = tlFensavo.Tl(3263)  'Retry
            btnRefresh.Text = tlFensavo.Tl(169) 'Refresh
            btnRemove.Text = tlFensavo.Tl(281)  'Remove
        Catch ex As Exception

        End Try
    End Sub

    Public Sub load_materials()
        Try

            ' A call made while a load is running is dropped, not queued. Disabling the buttons
            ' and grid stops Retry or Remove from acting on rows that are being replaced, and
            ' RunWorkerCompleted's Finally turns them back on.
            If bgwLoad_material.IsBusy = False Then
                btnRefresh.Enabled = False
                btnRemove.Enabled = False
                btnRetry.Enabled = False
                gcMaterials.Enabled = False
                bgwLoad_material.RunWorkerAsync()
            End If

        Catch ex As Exception
            logg("Exception in ucErp_reporting_material - load_pallet_flags, message: " + ex.Message)
        End Try
    End Sub

    Private Sub bgwLoad_material_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bgwLoad_material.DoWork
        Try

            ' Runs on the worker thread and touches no controls. On an exception dsMaterial is
            ' set to Nothing so no earlier result is shown as current.
            dsMaterial = objws.fensavo_get_failed_material_erp_transfer(StrCompany_id, StrCompany_key)

        Catch ex As Exception
            dsMaterial = Nothing
            logg("Exception in ucErp_reporting_material - bgwLoad_material_DoWork, message: " + ex.Message)
        End Try
    End Sub
    Private Sub bgwGet_pallet_flags_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwLoad_material.RunWorkerCompleted
        Try

            ' With dsMaterial Nothing the grid is cleared and the user told, and Finally
            ' re-enables the controls anyway.
            If dsMaterial Is Nothing Then
                gcMaterials.DataSource = Nothing
                MsgBox("Failed to load materials.", MsgBoxStyle.Exclamation, "Refresh")
                Exit Sub
            End If
            ' Only the first table of the returned DataSet is shown.
            gcMaterials.DataSource = dsMaterial.Tables(0)

            'BO #1917: Change layout to custom layout
            If lhLayout_handler.load_settings_to_grid(False) = False Then
                For Each col As GridColumn In gvMaterials.Columns
                    If col.FieldName = "trans_time" Then
                        col.Visible = True
                        col.DisplayFormat.FormatType = FormatType.DateTime
                        col.DisplayFormat.FormatString = "G"
                    ElseIf col.FieldName = "work_order_no" Then
                        col.Visible = True
                    ElseIf col.FieldName = "status" Then
                        col.Visible = True
                    ElseIf col.FieldName = "material_qty" Then
                        col.Visible = True
                    ElseIf col.FieldName = "unit" Then
                        col.Visible = True
                    ElseIf col.FieldName = "machine_id" Then
                        col.Visible = True
                    ElseIf col.FieldName = "scrap_reason" Then
                        col.Visible = True
                    ElseIf col.FieldName = "machine_id" Then
                        col.Visible = True
                    ElseIf col.FieldName = "part_no" Then
                        col.Visible = True
                    ElseIf col.FieldName = "comment" Then
                        col.Visible = True
                    Else
                        col.Visible = False
                    End If
                Next
            End If

            ' This runs after any saved layout is applied, so captions always come from the
            ' translation table keyed by field name.
            For Each c As GridColumn In gvMaterials.Columns
                c.Caption = ttTranslate_table.translate(c.FieldName)
            Next

        Catch ex As Exception
            logg("Exception in ucErp_reporting_material - bgwLoad_material_RunWorkerCompleted, message: " + ex.Message)
        Finally
            btnRefresh.Enabled = True
            btnRemove.Enabled = True
            btnRetry.Enabled = True
            gcMaterials.Enabled = True
        End Try
    End Sub
    Private Sub btnRefresh_Click(sender As Object, e As EventArgs) Handles btnRefresh.Click
        load_materials()
    End Sub

    Private Sub btnRemove_Click(sender As Object, e As EventArgs) Handles btnRemove.Click
        Try

            If gvMaterials.SelectedRowsCount > 0 Then
                Dim rows() As Integer = gvMaterials.GetSelectedRows
                ' With And rather than AndAlso, every call runs even after a failure. Example:
                ' three rows where the second returns False give True And True And False And True
                ' = False, and the third row is still sent.
                Dim result As Boolean = True

                For i = 0 To rows.Length - 1
                    ' If record_no is empty, CInt throws. The remaining rows are skipped, but
                    ' Finally still reloads.
                    result = result And objws.fensavo_remove_material_erp_transfer(StrCompany_id, StrCompany_key, CInt(gvMaterials.GetRowCellValue(rows(i), "record_no")), usFensavo.Username)
                Next

                If result = False Then
                    MsgBox("Failed to flag one or more material for removal.", MsgBoxStyle.Exclamation, "Remove")
                End If
            End If

        Catch ex As Exception
            logg("Exception in ucErp_reporting_material - btnRemove_Click, message: " + ex.Message)
        Finally
            ' The grid reloads whether or not rows were selected or any call failed.
            load_materials()
        End Try
    End Sub

    Private Sub btnRetry_Click(sender As Object, e As EventArgs) Handles btnRetry.Click
        Try

            If gvMaterials.SelectedRowsCount > 0 Then
                Dim rows() As Integer = gvMaterials.GetSelectedRows
                Dim result As Boolean = True

                For i = 0 To rows.Length - 1
                    ' Same per-row pattern as Remove, but without the username.
                    result = result And objws.fensavo_retry_material_erp_transfer(StrCompany_id, StrCompany_key, CInt(gvMaterials.GetRowCellValue(rows(i), "record_no")))
                Next

                If result = False Then
                    MsgBox("Failed to flag one or more material for retry.", MsgBoxStyle.Exclamation, "Retry")
                End If
            End If

        Catch ex As Exception
            logg("Exception in ucErp_reporting_material - btnRetry_Click, message: " + ex.Message)
        Finally
            load_materials()
        End Try
    End Sub

End Class
