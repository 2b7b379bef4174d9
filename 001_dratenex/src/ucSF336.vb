''' <summary>
''' SF336: the alternative start page of eTouch. It shows the machine status, the latest stop text
''' and the running orders that eTouch hands on through its events, and hands the operator's
''' choices back: the selected running order, end that order, start an order by part, code a stop
''' reason. Running orders are counted from 1, as in eTouch's r_ arrays.
''' </summary>
Public Class ucSF336
    Public Event extevteTouch_end_order(ByVal intSelected_order_to_end As Integer)
    Public Event extevteTouch_start_order_by_part()
    Public Event extevteTouch_selection_performed(ByVal strCard_no As String, ByVal strWork_order As String, ByVal intOp_number As Integer, ByVal intSelected_running_order As Integer, ByVal strPart_no As String)
    Public Event extevteTouch_code_stopreason_external()

    Private intShift As Integer

    Public Sub New()
        InitializeComponent()
        translate_form()
    End Sub

    Public Sub translate_form()
        btnEnd_order.Text = tlFensavo.Tl(4160)
        btnStart_order_by_part.Text = tlFensavo.Tl(952)
        btnCode_stopreason.Text = tlFensavo.Tl(423)
    End Sub

    Public Sub eTouch_stop_text_changed(ByVal strText As String)
        If InvokeRequired Then
            BeginInvoke(New Action(Of String)(AddressOf eTouch_stop_text_changed), strText)
            Return
        End If
        lblStop_text.Text = strText
    End Sub

    Public Sub eTouch_shiftcode_updated(ByVal intShift_code As Integer)
        intShift = intShift_code
    End Sub

    Public Sub eTouch_machine_status_changed(ByVal dsStatus As DataSet)
        If InvokeRequired Then
            BeginInvoke(New Action(Of DataSet)(AddressOf eTouch_machine_status_changed), dsStatus)
            Return
        End If
        If Not ds_is_valid(dsStatus) OrElse Not dsStatus.Tables(0).Columns.Contains("status") Then Return
        lblMachine_status.Text = dsStatus.Tables(0).Rows(0)("status").ToString & IIf(intShift > 0, " (" & intShift & ")", "")
    End Sub

    Public Sub running_orders_changed(ByVal dsOrders As DataSet)
        If InvokeRequired Then
            BeginInvoke(New Action(Of DataSet)(AddressOf running_orders_changed), dsOrders)
            Return
        End If
        If ds_is_valid(dsOrders) Then
            dgvRunning_orders.DataSource = dsOrders.Tables(0)
        Else
            dgvRunning_orders.DataSource = Nothing
        End If
    End Sub

    Public Sub eTouch_parameters_changed(ByVal dsParams As DataSet)
        If InvokeRequired Then
            BeginInvoke(New Action(Of DataSet)(AddressOf eTouch_parameters_changed), dsParams)
            Return
        End If
        translate_form()
    End Sub

    ''' <summary>The selected running order, counted from 1; 0 when none is selected.</summary>
    Private Function selected_running_order() As Integer
        If dgvRunning_orders.CurrentRow Is Nothing Then Return 0
        Return dgvRunning_orders.CurrentRow.Index + 1
    End Function

    Private Function cell(ByVal row As DataGridViewRow, ByVal strColumn As String) As String
        If Not dgvRunning_orders.Columns.Contains(strColumn) Then Return ""
        Return If(row.Cells(strColumn).Value, "").ToString
    End Function

    Private Sub dgvRunning_orders_SelectionChanged(sender As Object, e As EventArgs) Handles dgvRunning_orders.SelectionChanged
        Dim row As DataGridViewRow = dgvRunning_orders.CurrentRow
        If row Is Nothing Then Return
        Dim intOp As Integer
        Integer.TryParse(cell(row, "op_number"), intOp)
        RaiseEvent extevteTouch_selection_performed(cell(row, "card_no"), cell(row, "work_order_no"), intOp, row.Index + 1, cell(row, "part_no"))
    End Sub

    Private Sub btnEnd_order_Click(sender As Object, e As EventArgs) Handles btnEnd_order.Click
        Dim intSelected As Integer = selected_running_order()
        If intSelected > 0 Then RaiseEvent extevteTouch_end_order(intSelected)
    End Sub

    Private Sub btnStart_order_by_part_Click(sender As Object, e As EventArgs) Handles btnStart_order_by_part.Click
        RaiseEvent extevteTouch_start_order_by_part()
    End Sub

    Private Sub btnCode_stopreason_Click(sender As Object, e As EventArgs) Handles btnCode_stopreason.Click
        RaiseEvent extevteTouch_code_stopreason_external()
    End Sub
End Class
