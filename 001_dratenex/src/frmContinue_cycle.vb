''' <summary>
''' A dialog that lists the started assembly orders for one machine, shows the details of the one
''' the user picks, and lets the user either continue it or stamp it closed. The caller must set
''' Machine_id before the form loads, because Load fetches the orders from the web service with that
''' id. Picking a list item passes that Started_Order through Selected_Order, which fills the detail
''' labels. After the form closes, the caller reads Continue_order, which is True only after the
''' Continue button, and Selected_Order.
''' </summary>
Public Class frmContinue_cycle
    ''' <summary>
    ''' Starts False and only btnContinue sets it True, so closing the window any other way reads as
    ''' a cancel.
    ''' </summary>
    Private bolContinue_order As Boolean = False
    Public ReadOnly Property Continue_order() As Boolean
        Get
            Return bolContinue_order
        End Get
    End Property
    Private strMachine_id As String
    Private lstAssigned_parts As New List(Of Started_Order)
    Private selectedOrder As Started_Order
    Public Property Selected_Order() As Started_Order
        Get
            Return selectedOrder
        End Get
        Set(ByVal value As Started_Order)
            selectedOrder = value
            ' Labels change only for a non-null order, so setting Nothing leaves the last order's
            ' details on screen.
            If selectedOrder IsNot Nothing Then
                Me.lblMachine_id_text.Text = selectedOrder.Machine_id
                Me.lblCompleted_quantity_text.Text = selectedOrder.Completed_cycles.ToString
                Me.lblOperator_text.Text = selectedOrder.Username.ToString
                Me.lblOrder_no_text.Text = selectedOrder.Order_no
                Me.lblPart_description_text.Text = selectedOrder.Part_description
                Me.lblPlanned_quantity_text.Text = selectedOrder.Planned_cycles.ToString
                Me.lblStarted_text.Text = selectedOrder.Start_time.ToString
                Me.lblPart_no_text.Text = selectedOrder.Part_no
            End If
        End Set
    End Property
    Public Property Machine_id() As String
        Get
            Return strMachine_id
        End Get
        Set(ByVal value As String)
            strMachine_id = value
        End Set
    End Property
    Private Sub frmContinue_cycle_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Call logg("Continue cycle: 1")
        ' Orders are loaded before translation so that a load error message box appears during
        ' Load; the logg calls only mark progress.
        Call load_started_orders()
        Call logg("Continue cycle: 2")
        Call translate_form()
        Call logg("Continue cycle: 3")

        Call CenterForm(Me, Me.Owner)
    End Sub
    Private Sub translate_form()
        Try
            ' The caption, the Continue button and the load error title all use entry 2337.
            Me.Text = tlFensavo.Tl(2337)
            Me.btnCancel.Text = tlFensavo.Tl(484)
            Me.btnContinue.Text = tlFensavo.Tl(2337)

            Me.lblMachine_id.Text = tlFensavo.Tl(1738)
            Me.lblCompleted_quantity.Text = tlFensavo.Tl(1282)
            Me.lblOperator.Text = tlFensavo.Tl(1534)
            Me.lblOrder_no.Text = tlFensavo.Tl(2436)
            Me.lblPart_description.Text = tlFensavo.Tl(394)
            Me.lblPlanned_quantity.Text = tlFensavo.Tl(1227)
            Me.lblStart_time.Text = tlFensavo.Tl(51)
            Me.lblPart_no.Text = tlFensavo.Tl(393)
            Me.btnClose_order.Text = tlFensavo.Tl(4160)
        Catch ex As Exception
            Call logg("Exception in frmContinue_cycle - translate_form, message: " & ex.Message)
        End Try
    End Sub

    Private Sub load_started_orders()
        Try
            ' With no machine id nothing is fetched and the list box keeps whatever it held.
            If Not String.IsNullOrEmpty(strMachine_id) Then
                Dim ds As New DataSet
                ' Cleared before each fetch so a reload after closing an order does not append
                ' duplicates.
                Me.lstAssigned_parts.Clear()

                ds = objws.fensavo_get_assembly_started_orders(StrCompany_id, StrCompany_key, strMachine_id, False)
                If ds_is_valid(ds) Then
                    ' Rows are sorted by order_no ascending before being copied, which fixes the
                    ' list box order.
                    Dim dv As New DataView(ds.Tables(0), Nothing, "order_no Asc", DataViewRowState.CurrentRows)

                    For Each row As DataRow In dv.ToTable.Rows
                        ' Only stop_time, username and part_description are checked for DBNull. A
                        ' DBNull in any other column throws, the catch logs it, empties the list
                        ' box and tells the user.
                        Me.lstAssigned_parts.Add(New Started_Order(CType(row("record_no"), Integer),
                                                            CType(row("machine_id"), String),
                                                            CType(row("part_no"), String),
                                                            CType(row("planned_cycles"), Integer),
                                                            CType(row("completed_cycles"), Integer),
                                                            CType(row("start_time"), Date),
                                                            CType(IIf(IsDBNull(row("stop_time")), Nothing, row("stop_time")), Date),
                                                            CType(IIf(IsDBNull(row("username")), "", row("username")), String),
                                                            CType(IIf(IsDBNull(row("part_description")), "-No part description-", row("part_description")), String),
                                                            CType(row("order_no"), String)))
                    Next
                End If

                ' The box is rebuilt from the list even when the dataset is invalid, so an invalid
                ' result shows an empty list.
                Me.lbxStarted_orders.Items.Clear()
                For Each started_Order As Started_Order In Me.lstAssigned_parts
                    Me.lbxStarted_orders.Items.Add(started_Order)
                Next


            End If
        Catch ex As Exception
            Call logg("Exception in frmContinue_cycle - load_started_orders, message: " & ex.Message)
            ' Clearing both keeps the list and the box in step after a partly loaded result.
            Me.lstAssigned_parts.Clear()
            Me.lbxStarted_orders.Items.Clear()
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, tlFensavo.Tl(2337))
        End Try
    End Sub

    Private Sub btnContinue_Click(sender As Object, e As EventArgs) Handles btnContinue.Click
        Me.bolContinue_order = True
        Me.Close()
    End Sub


    Private Sub lbxStarted_orders_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lbxStarted_orders.SelectedIndexChanged
        Try
            ' When the box is cleared, SelectedItem becomes Nothing and the cast yields Nothing
            ' without throwing, so the labels keep their text.
            Me.Selected_Order = CType(Me.lbxStarted_orders.SelectedItem, Started_Order)

        Catch ex As Exception
            Call logg("Exception in frmContinue_cycle - lbxStarted_orders_SelectedIndexChanged, message: " & ex.Message)
        End Try
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Me.bolContinue_order = False
        Me.Close()
    End Sub

    Private Sub btnClose_order_Click(sender As Object, e As EventArgs) Handles btnClose_order.Click
        Try
            If Me.Selected_Order IsNot Nothing Then
                If YesNoPromptTouch(tlFensavo.Tl(4161) & " " & Me.Selected_Order.ToString() & "?", tlFensavo.Tl(4160), tlFensavo.Tl(4907), tlFensavo.Tl(4908)) Then
                    ' The old stop time is kept so that a failed commit can put the in-memory
                    ' order back as it was.
                    Dim datPrevious_stop As Date = Me.Selected_Order.Stop_time
                    ' A DBNull stop_time was loaded as Nothing cast to Date, which is the default
                    ' Date value, so this overwrites that placeholder with the current time.
                    Me.Selected_Order.Stop_time = Now
                    ' commit logs a failure and returns False; it does not throw.
                    If Not Me.Selected_Order.commit() Then
                        ' The old value is restored before throwing, and the catch below then logs
                        ' the message and shows it to the user.
                        Me.Selected_Order.Stop_time = datPrevious_stop
                        Throw New Exception("The order could not be closed.")
                    End If
                    ' The list is reloaded from the service so it reflects the committed stop
                    ' time.
                    Call load_started_orders()
                End If
            Else
                ' With nothing selected there is nothing to close, so the user is only warned.
                MsgBox(tlFensavo.Tl(4162), MsgBoxStyle.Exclamation, tlFensavo.Tl(4160))
            End If
        Catch ex As Exception
            Call logg("Exception in frmContinue_cycle - btnClose_order_Click, message: " & ex.Message)
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, tlFensavo.Tl(4160))
        End Try

    End Sub
End Class
