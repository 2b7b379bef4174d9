''' <summary>
''' Lists a machine's finished orders in a grid and lets the operator act on the selected row: open
''' its report history, report scrap, or set a new good quantity through the web service. Load fills
''' the grid with load_latest_order, sets button visibility from the ERP setting and a
''' special-function flag, then translates captions. Every action reads the hidden card_no column of
''' the first selected row. StrShow_order_machine_id must be set before the form loads, because Load
''' already uses it. Actions that change quantities call load_latest_order again to refresh the
''' grid.
''' </summary>
Public Class frmShow_order
  ''' <summary>
  ''' Machine id passed to every web service call on this form. Load reads it, so the caller must
  ''' set it first.
  ''' </summary>
  Public StrShow_order_machine_id As String

  Private Sub frmShow_order_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    ' The history button is kept only when the ERP setting, trimmed and upper-cased, equals
    ' MONITOR. For example, " monitor " keeps it.
    If UCase(Trim(strErp_system_used)) <> "MONITOR" Then
      btnShow_report_history.Visible = False
    End If

    picTop.BringToFront()
    load_latest_order()

    'Show special report qty button
    If objws.fensavo_get_special_function_state(StrCompany_id, StrCompany_key, StrShow_order_machine_id, 60) = True Then
      ' Both buttons are shown only when the service reports the special function as on for this
      ' machine. Otherwise they keep their designer visibility.
      btnShow_order_report_qty.Visible = True
      btnShow_order_report_scrap.Visible = True
    End If

    translate_form()

  End Sub

  Private Sub translate_form()
    btnShow_order_report_qty.Text = tlFensavo.Tl(588)
    ' The scrap caption joins two translations with a space, and the second one is lower-cased.
    btnShow_order_report_scrap.Text = tlFensavo.Tl(1515) & " " & LCase(tlFensavo.Tl(574))
    btnShow_order_cancel.Text = tlFensavo.Tl(484)
    btnShow_report_history.Text = tlFensavo.Tl(1734)
    lblShow_order_head.Text = tlFensavo.Tl(1270)
  End Sub

  Private Sub load_latest_order()
    'Load latest orders into datagrid

    Dim dsFO As New DataSet

    Try
      If BolProxy Then
        ' With a proxy configured, the shared service object is replaced before the call, and
        ' later uses of objws get that replacement.
        objws = webservicelocal_proxy()
      End If
      dsFO = objws.fensavo_get_prod_qty_finished_orders_16_1_38(StrCompany_id, StrCompany_key, StrShow_order_machine_id)

      ' A Nothing result leaves the grid unchanged. Every column named below must exist in the
      ' first table, or the lookup throws and is only logged.
      If Not dsFO Is Nothing Then
        dgvShow_order.DataSource = dsFO.Tables(0)
        dgvShow_order.Columns("stop_date").Width = 180
        ' card_no is hidden but still kept, since every button handler reads it from the selected
        ' row.
        dgvShow_order.Columns("card_no").Visible = False

        dgvShow_order.Columns("stop_date").HeaderText = tlFensavo.Tl(53)
        dgvShow_order.Columns("work_order_no").Width = 150
        dgvShow_order.Columns("work_order_no").HeaderText = tlFensavo.Tl(960)
        dgvShow_order.Columns("op_number").Width = 75
        dgvShow_order.Columns("op_number").HeaderText = tlFensavo.Tl(4897)
        dgvShow_order.Columns("part_no").Width = 100
        dgvShow_order.Columns("part_no").HeaderText = tlFensavo.Tl(1594)
        dgvShow_order.Columns("part_description").Width = 150
        dgvShow_order.Columns("part_description").HeaderText = tlFensavo.Tl(1705)
        dgvShow_order.Columns("planned_qty").Width = 125
        dgvShow_order.Columns("planned_qty").HeaderText = tlFensavo.Tl(503)
        dgvShow_order.Columns("good_prod_qty").Width = 125
        dgvShow_order.Columns("good_prod_qty").HeaderText = tlFensavo.Tl(2041) '"OK-antal"
        dgvShow_order.Columns("scrap_qty").HeaderText = tlFensavo.Tl(2712)
        dgvShow_order.Columns("scrap_qty").Width = 150
        ' Clearing the current cell and selection leaves no row selected after each load, so the
        ' operator must pick a row before any action.
        dgvShow_order.CurrentCell = Nothing
        dgvShow_order.ClearSelection()
      End If

    Catch ex As Exception
      ' Failures are only logged, and the grid keeps whatever it showed before.
      logg("Error load_latest_order(), " & ex.Message)
    End Try

  End Sub

  Private Sub btnShow_order_cancel_Click(sender As Object, e As EventArgs) Handles btnShow_order_cancel.Click
    Me.Close()
  End Sub

  Private Sub btnShow_report_history_Click(sender As Object, e As EventArgs) Handles btnShow_report_history.Click

    Dim strCard_no As String = ""

    Dim frmRH As New frmHistory

    Try
      ' With no selected row, the button does nothing.
      If dgvShow_order.SelectedRows.Count > 0 Then
        strCard_no = dgvShow_order.SelectedRows(0).Cells("card_no").Value
        frmRH.card_no = strCard_no
        frmRH.bolShow_report_history = True
        frmRH.alternate_header = tlFensavo.Tl(1734)

        frmRH.ShowDialog()
        ' Disposed after ShowDialog returns, because a form shown modally is not disposed when it
        ' closes.
        frmRH.Dispose()
      End If

    Catch ex As Exception
      logg("Errors occurred in dgvShow_order_CellContentClick, message : " & ex.Message)
    End Try
  End Sub

  Private Sub dgvShow_order_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgvShow_order.CellContentClick

  End Sub

  Private Sub btnShow_order_report_scrap_Click(sender As Object, e As EventArgs) Handles btnShow_order_report_scrap.Click

    ' scrap_card and bolOverride_clearing_scrap_card are shared state for frmetouch's menu
    ' handler, so they are set before that handler is called.
    scrap_card = ""

    ' For company id 1001, scrap reporting goes through the main form's scrap menu with the card
    ' preset. Other companies get a dedicated report form.
    If StrCompany_id = "1001" Then
      'Handle scrap report in a different way for company 1001

      If dgvShow_order.SelectedRows.Count = 0 Then
        Exit Sub
      End If

      scrap_card = dgvShow_order.SelectedRows(0).Cells("card_no").Value

      ' A blank card number shows a warning and stops without opening the menu.
      If Trim(scrap_card) = "" Then
        MsgBox(tlFensavo.Tl(2570), MsgBoxStyle.Exclamation, tlFensavo.Tl(2570))
        Exit Sub
      Else
        bolOverride_clearing_scrap_card = True
        frmetouch.scrap_menu_Click(Nothing, Nothing)
      End If


    Else
      Dim frmRS As New frmReport_scrap

      Try
        If Not dgvShow_order.SelectedRows.Count = 0 Then

          frmRS.type_of_form = "scrap_report"
          frmRS.machine_id = StrShow_order_machine_id
          frmRS.card_no = dgvShow_order.SelectedRows(0).Cells("card_no").Value

          frmRS.ShowDialog()
          frmRS.Dispose()

          ' Reloads the grid so it reflects the scrap just reported.
          load_latest_order()

        End If

      Catch ex As Exception
        logg("Errors occurred in btnShow_order_report_scrap_Click, message : " & ex.Message)
      End Try
    End If

  End Sub


  Private Sub btnShow_order_report_qty_Click(sender As Object, e As EventArgs) Handles btnShow_order_report_qty.Click

    Dim frmkb As New frmKeyboard
    Dim strNew_good_qty As String = ""
    Dim strCard_no As String = ""

    Try

      ' Cleared first so the company 1001 path never reuses a card left over from an earlier
      ' action.
      scrap_card = ""

      If StrCompany_id = "1001" Then
        'Handle qty confirmation in a different way for company 1001

        scrap_card = dgvShow_order.SelectedRows(0).Cells("card_no").Value

        If Trim(scrap_card) = "" Then
          MsgBox(tlFensavo.Tl(2570), MsgBoxStyle.Exclamation, tlFensavo.Tl(2570))
          Exit Sub
        Else
          bolOverride_clearing_scrap_card = True
          frmetouch.good_qty_menu_Click(Nothing, Nothing)
          Exit Sub
        End If

      Else

        strCard_no = dgvShow_order.SelectedRows(0).Cells("card_no").Value


        ' The keyboard form writes the operator's numeric entry into strNew_good_qty. A blank card
        ' or a non-numeric entry, including an empty one, ends the handler without calling the
        ' service.
        frmkb.show_input_form(strNew_good_qty, "tabpInput_numeric_only", tlFensavo, Nothing, Nothing, 200, tlFensavo.Tl(3439), tlFensavo.Tl(3438), 0, 0, Nothing, "", Nothing, Nothing, "", False, False, Nothing, Nothing, False, False, False, 0, "", False) 'Uppdatera guistate: Ange nytt antal för ordern: , Nuvarande antal: 

        If strCard_no <> "" And IsNumeric(strNew_good_qty) Then
          ' The service reply overwrites strNew_good_qty. Any reply other than OK, compared
          ' case-insensitively, is thrown so the catch below shows the failure message.
          strNew_good_qty = objws.fensavo_receive_good_qty_15_2_161(StrCompany_id, StrCompany_key, StrShow_order_machine_id, Now, strCard_no, strNew_good_qty, "", "", True)

          If UCase(strNew_good_qty) <> "OK" Then
            Throw New Exception("Errors occurred in fensavo_receive_good_qty_2_6, check ws-log for further details.")
          End If
        Else
          Exit Sub
        End If
      End If

    Catch ex As Exception
      ' The catch tells the two failures apart by the card number. An empty strCard_no means
      ' reading the selected row failed, for example when no row is selected. Otherwise the
      ' service call failed.
      If strCard_no = "" Then
        MsgBox("Ingen order vald.", MsgBoxStyle.Information, StrApp)
        Exit Sub
      Else
        MsgBox("Fel inträffade vid rapportering av antal, kontrollera webservice loggen för ytterligare information.", 48, Nothing)
        logg(ex.Message)
        Exit Sub
      End If
    End Try

    'Update status in object workorder
    Try

      'Make sure that objws.fensavo_receive_good_qty returned something that makes sense....
      If strNew_good_qty <> "" Then

        ' Reaching here means the service answered OK. The current timeout is saved so it can be
        ' restored after the longer 130000 timeout used for the history call.
        Dim timeout As Integer = objws.Timeout

        Dim frm3s As New frmThree_second_message

        Try
          objws.Timeout = 130000

          frm3s.delay = 3000
          frm3s.wait_until_done = True
          frm3s.header = tlFensavo.Tl(3385)
          frm3s.text_align = "middlecenter"
          ' Show, Refresh and DoEvents paint the wait message before the blocking service call
          ' starts.
          frm3s.Show()
          frm3s.Refresh()
          Application.DoEvents()

          If objws.fensavo_create_card_history_record(StrCompany_id, StrCompany_key, strCard_no, StrShow_order_machine_id) = False Then
            MsgBox(tlFensavo.Tl(3380), MsgBoxStyle.Information, tlFensavo.Tl(3380))
          End If
          frm3s.close_me = True
          ' Reloads the grid so it shows the new good quantity.
          load_latest_order()


        Catch ex As Exception
          logg("Failed updating workorder statistics for card_no " & strCard_no.ToString)
        Finally
          ' Restores the shared service timeout whether or not the history call succeeded.
          objws.Timeout = timeout
          frm3s.close_me = True
          frm3s.Dispose()
        End Try

      End If

    Catch ex As Exception
      logg("Failed updating workorder statistics for card_no " & strCard_no.ToString)
    End Try
  End Sub

  ''' <summary>
  ''' Creates the same history record as the quantity handler, but passes the global strMachine_id
  ''' instead of this form's machine id. It also brings this form to the front afterwards.
  ''' </summary>
  Private Sub create_card_history_record(strCard_no As String)
    Dim timeout As Integer = objws.Timeout
    Dim frm3s As New frmThree_second_message

    Try
      objws.Timeout = 130000

      frm3s.delay = 3000
      frm3s.wait_until_done = True
      frm3s.header = tlFensavo.Tl(3385)
      frm3s.text_align = "middlecenter"
      frm3s.Show()
      frm3s.Refresh()
      Application.DoEvents()

      If objws.fensavo_create_card_history_record(StrCompany_id, StrCompany_key, strCard_no, strMachine_id) = False Then
        MsgBox(tlFensavo.Tl(3380), MsgBoxStyle.Information, tlFensavo.Tl(3380))
      End If

      frm3s.close_me = True
      frm3s.Dispose()

      load_latest_order()

    Catch ex As Exception
      logg("Failed updating workorder statistics for card_no " & strCard_no.ToString)
    Finally
      objws.Timeout = timeout
      frm3s.close_me = True
      frm3s.Dispose()
    End Try
    Me.BringToFront()
  End Sub
End Class
