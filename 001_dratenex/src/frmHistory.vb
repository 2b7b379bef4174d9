''' <summary>
''' Shows one of two read-only history grids in a dialog: finished orders for a machine, or report
''' history for a card. The caller sets the public fields before the form loads, because the Load
''' handler reads them once to pick the mode and the heading. Both loaders fetch a DataSet through
''' the shared objws web-service object, bind its first table to dgvHistory, then hide columns and
''' set their header text. Errors in either loader are logged, not raised, so the dialog still opens
''' with an empty grid.
''' </summary>
Public Class frmHistory
    ''' <summary>
    ''' Machine whose finished orders are fetched; used only in order mode.
    ''' </summary>
    Public StrHistory_machine_id As String

    ''' <summary>
    ''' Chooses the mode in the Load handler: False shows order history, True shows report history.
    ''' </summary>
    Public bolShow_report_history As Boolean = False
    ''' <summary>
    ''' Card whose report history is fetched; an empty value aborts the report load.
    ''' </summary>
    Public card_no As String = ""
    ''' <summary>
    ''' Replaces the translated heading when it is not empty.
    ''' </summary>
    Public alternate_header As String = ""
    Dim ttTranslate As New Translate_Tables


    Private Sub frmHistory_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        picTop.BringToFront()

        ' Runs before the alternate header check, so a caller-supplied heading overrides the
        ' translated one rather than being overwritten by it.
        translate_form()

        If alternate_header <> "" Then
            lblHistory_head.Text = alternate_header
        End If


        If bolShow_report_history = False Then
            load_order_history()
        Else
            load_report_history()
        End If

    End Sub

    Private Sub translate_form()

        btnHistory_cancel.Text = tlFensavo.Tl(484)
        lblHistory_head.Text = tlFensavo.Tl(612)
        Me.Text = tlFensavo.Tl(1734)

    End Sub

    Private Sub btnHistory_cancel_Click(sender As Object, e As EventArgs) Handles btnHistory_cancel.Click
        Me.Close()
    End Sub

    Private Sub load_order_history()
        Try
            ' In proxy mode the shared objws is replaced before the call, so later calls elsewhere
            ' also use this proxy object.
            If BolProxy = True Then
                objws = webservicelocal_proxy()
            End If

            Dim ds_order As DataSet = objws.fensavo_get_finished_orders_machine_2_6_A(StrCompany_id, StrCompany_key, StrHistory_machine_id, 2)

            ' Only a missing DataSet is checked; if a named column below is absent, the lookup
            ' fails, control jumps to the Catch, and the translation step is skipped.
            If (ds_order IsNot Nothing) Then
                dgvHistory.DataSource = ds_order.Tables(0)

                dgvHistory.Columns("record_no").Visible = False
                dgvHistory.Columns("company_id").Visible = False
                dgvHistory.Columns("machine_id").Visible = False
                dgvHistory.Columns("insatser").Visible = False
                dgvHistory.Columns("card_no").Visible = False
                dgvHistory.Columns("tool_id").Visible = False
                dgvHistory.Columns("op_number").Visible = False
                dgvHistory.Columns("planned_op_qty").Visible = False
                dgvHistory.Columns("plan_cycle_time").Visible = False
                dgvHistory.Columns("produced_op_qty").Visible = False

                dgvHistory.Columns("planned_setup_time").Visible = False
                dgvHistory.Columns("goods_location").Visible = False
                dgvHistory.Columns("prev_op_qty").Visible = False
                dgvHistory.Columns("remaining_op_qty").Visible = False
                dgvHistory.Columns("revision").Visible = False

                dgvHistory.Columns("work_order_no").Width = 100
                dgvHistory.Columns("work_order_no").HeaderText = "Ordernr"

                dgvHistory.Columns("part_no").Width = 100
                dgvHistory.Columns("part_no").HeaderText = "Artikelnr"

                dgvHistory.Columns("part_description").Width = 150
                dgvHistory.Columns("part_description").HeaderText = "Benämning"

                dgvHistory.Columns("start_time").Width = 240
                dgvHistory.Columns("start_time").HeaderText = "Starttid"

                dgvHistory.Columns("end_time").Width = 240
                dgvHistory.Columns("end_time").HeaderText = "Sluttid"

                dgvHistory.Columns("batch_no").Width = 100
                dgvHistory.Columns("batch_no").HeaderText = "Batchnr"

                ' Clearing the current cell and selection leaves no row highlighted when the grid
                ' first appears.
                dgvHistory.CurrentCell = Nothing
                dgvHistory.ClearSelection()

            End If

            ' The translation tables are loaded just before use, so the headers reflect the tables
            ' at the moment the form opens.
            ttTranslate.load_translation()
            translate_columns()


        Catch ex As Exception
            logg("Error load_order_history(), " & ex.Message)
        End Try
    End Sub

    Private Sub translate_columns()
        Try
            For Each column As DataGridViewColumn In Me.dgvHistory.Columns
                ' The lookup is keyed on the column's data field name, so this overwrites every
                ' header set above, including hidden columns, with the translated text.
                column.HeaderText = ttTranslate.translate(column.Name)
            Next

        Catch ex As Exception
            logg("Exception in frmHistory - translate_columns, message: " & ex.Message)
        End Try

    End Sub

    Private Sub load_report_history()
        Try
            ' The thrown exception is caught by this method's own Catch and logged, so the web
            ' service is not called and the grid stays unbound.
            If card_no = "" Then
                Throw New Exception("No card_no selected, aborting load.")
            End If

            If BolProxy = True Then
                objws = webservicelocal_proxy()
            End If

            Dim ds_report As DataSet = objws.fensavo_get_monitor_report_history(StrCompany_id, StrCompany_key, card_no)

            ' Styling and binding happen only when the DataSet passes this check; otherwise the
            ' grid keeps its designer defaults and stays empty.
            If ds_is_valid(ds_report) Then
                dgvHistory.Font = New Font("Microsoft Sans Serif", 10, FontStyle.Bold)
                dgvHistory.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.AutoSize
                dgvHistory.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.DisplayedCells
                dgvHistory.DefaultCellStyle.Font = New Font("Microsoft Sans Serif", 10, FontStyle.Bold)
                dgvHistory.RowsDefaultCellStyle.Font = New Font("Microsoft Sans Serif", 10, FontStyle.Bold)

                dgvHistory.DataSource = ds_report.Tables(0)

                ' Unlike the order path, no translate_columns call follows, so these fixed headers
                ' remain as written.
                dgvHistory.Columns("toal_datum").HeaderText = "Datum"
                dgvHistory.Columns("toal_ordernr").HeaderText = "TO-nr"
                dgvHistory.Columns("toal_artnr").HeaderText = "Artikelnummer"
                dgvHistory.Columns("toal_op").HeaderText = "OP-nr"
                dgvHistory.Columns("toal_antal_av").HeaderText = "Rapporterat antal"
                dgvHistory.Columns("toal_prg").Visible = False
                dgvHistory.Columns("toal_stall_av").Visible = False
                dgvHistory.Columns("toal_styck_av").Visible = False
                dgvHistory.Columns("kassl_ant").Visible = True
                dgvHistory.Columns("kassl_ant").HeaderText = "Kass.antal"
                dgvHistory.Columns("kassl_kod").Visible = False
                dgvHistory.Columns("toal_anstnr").HeaderText = "Anställd"
                dgvHistory.Columns("rut_kort_logg").Visible = False
                dgvHistory.Columns("toal_rappnr").HeaderText = "Rapportnummer"
                dgvHistory.Columns("toal_userid").Visible = False

                dgvHistory.CurrentCell = Nothing
                dgvHistory.ClearSelection()

            End If

        Catch ex As Exception
            logg("Error load_report_history(), " & ex.Message)
        End Try
    End Sub

    Private Sub dgvHistory_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgvHistory.CellContentClick

    End Sub
End Class
