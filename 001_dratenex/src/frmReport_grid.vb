''' <summary>
''' Shows a grid of stop reasons fetched from the web service, each with a tick box, and on OK
''' copies the stop codes of the ticked rows into the shared list arrStop_reason_report. The caller
''' must set StrChoice before the form loads; only "stopreasonlist" fills the grid or handles OK.
''' Cancel disposes the form and leaves the list as it was.
''' </summary>
Public Class frmReport_grid
    ''' <summary>
    ''' Selects what the form loads and returns. Any other value, including an empty string, leaves
    ''' the grid unfilled and makes OK do nothing, not even close the form.
    ''' </summary>
    Public StrChoice As String

    Private dgvcolReport As DataGridViewCheckBoxColumn
    Private Sub frmReport_grid_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load


        Select Case StrChoice
            Case "stopreasonlist"
                dgvReport_grid.Columns.Clear()

                ' Added before DataSource is set, so the tick-box column comes before the columns
                ' generated from the table.
                dgvcolReport = New DataGridViewCheckBoxColumn
                dgvcolReport.Name = "dgvcolReport"
                dgvReport_grid.Columns.Add(dgvcolReport)


                ' With BolProxy set, objws is replaced by the proxy client before the call.
                If BolProxy Then
                    objws = webservicelocal_proxy()
                End If

                Dim ds As DataSet = objws.fensavo_get_stop_reason_list(StrCompany_id, StrCompany_key)

                ' If no DataSet comes back, the grid keeps only the tick-box column.
                If ds IsNot Nothing Then
                    dgvReport_grid.DataSource = ds.Tables(0)

                    dgvReport_grid.Columns("record_no").Visible = False
                    dgvReport_grid.Columns("company_id").Visible = False
                    dgvReport_grid.Columns("code_order").Visible = False
                    dgvReport_grid.Columns("notes").Visible = False

                    dgvReport_grid.Columns("force_stop").Visible = False
                    dgvReport_grid.Columns("code_type").Visible = False
                    dgvReport_grid.Columns("trigger_ort").Visible = False
                    dgvReport_grid.Columns("disable_force_stop").Visible = False
                    dgvReport_grid.Columns("stop_code_reuse_time").Visible = False
                    dgvReport_grid.Columns("scrap_percentage").Visible = False

                    dgvReport_grid.Columns("reset_stop_code").Visible = False
                    dgvReport_grid.Columns("production_time").Visible = False
                    dgvReport_grid.Columns("part_unique").Visible = False
                    dgvReport_grid.Columns("group_id").Visible = False

                    dgvReport_grid.Columns("additional_message").Visible = False
                    dgvReport_grid.Columns("planned_shutdown").Visible = False
                    dgvReport_grid.Columns("order_time").Visible = False
                    dgvReport_grid.Columns("stop_text_flag").Visible = False

                    ' Headers come from tlFensavo.Tl. Code and description are read-only, so the
                    ' tick box is the only editable cell.
                    dgvReport_grid.Columns("stop_code").HeaderText = tlFensavo.Tl(423)
                    dgvReport_grid.Columns("stop_code").ReadOnly = True
                    dgvReport_grid.Columns("stop_description").HeaderText = tlFensavo.Tl(19)
                    dgvReport_grid.Columns("stop_description").ReadOnly = True
                    dgvReport_grid.Columns("dgvcolReport").HeaderText = tlFensavo.Tl(1051)
                    dgvReport_grid.Columns("dgvcolReport").ReadOnly = False

                    ' Clears the current cell so no row starts out selected.
                    dgvReport_grid.CurrentCell = Nothing

                End If
            Case ""

        End Select
    End Sub


    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        ' The list is cleared only when at least one row is ticked. With nothing ticked, the
        ' previous selection stays in arrStop_reason_report.
        Dim bolFirst As Boolean = True
        Select Case StrChoice
            Case "stopreasonlist"
                Dim strCode As String


                For Each row As DataGridViewRow In dgvReport_grid.Rows

                    If row.Cells("dgvcolReport").Value = True Then

                        If bolFirst Then
                            arrStop_reason_report.Clear()
                            bolFirst = False
                        End If
                        ' Codes are added in the grid's row order.
                        strCode = row.Cells("stop_code").Value.ToString
                        arrStop_reason_report.Add(strCode)

                    End If
                Next
                Me.Close()
            Case ""

        End Select
    End Sub
    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        ' Disposes the form without reading the grid.
        Me.Dispose()
    End Sub
End Class
