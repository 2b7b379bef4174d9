''' <summary>
''' A touch dialog where an operator picks a part assigned to a machine, keys in a planned amount
''' and an order number with on-screen digit buttons, and confirms or cancels a start. The caller
''' sets Machine_id, and optionally Part_no, before the form loads. On load the parts are fetched,
''' sorted and listed, and a part matching Part_no is preselected. Quantity decides which of the two
''' inputs every keypad button writes to, and Toggle and the inputs' Enter events keep it in step.
''' start_cycle validates the inputs, copies them into fields and sets Start only when a part is
''' selected; the caller reads Start, Amount, Order_number and Selected_Part after the form closes.
''' </summary>
Public Class frmStart_new_cycle


    ''' <summary>
    ''' Must be set before the form loads: when it is empty or Nothing, load_assigned_parts does
    ''' nothing and the list stays empty.
    ''' </summary>
    Private strMachine_id As String
    ''' <summary>
    ''' Stays 0 until start_cycle has passed validation and converted the amount text.
    ''' </summary>
    Private intAmount As Integer = 0
    Private strOrder_number As String
    ''' <summary>
    ''' Set True only in start_cycle, just before Close; Cancel sets it back to False.
    ''' </summary>
    Private bolStart As Boolean = False
    Private lstAssigned_parts As New List(Of AssignedPart)
    ''' <summary>
    ''' Follows the list box selection and stays Nothing until an item is chosen, which blocks a
    ''' start.
    ''' </summary>
    Private selectedPart As AssignedPart 'the selected part
    ''' <summary>
    ''' True makes the keypad buttons write into nudAmount, False into tbxOrder_number.
    ''' </summary>
    Private bolQuantity As Boolean
    ''' <summary>
    ''' Read only while the parts are loaded, to preselect a matching part.
    ''' </summary>
    Private strPart_no As String

    Public Property Part_no As String
        Get
            Return strPart_no
        End Get
        Set(value As String)
            strPart_no = value
        End Set
    End Property
    ''' <summary>
    ''' The setter also moves focus to the matching input, so flipping the flag moves the caret. The
    ''' Enter handlers write bolQuantity directly, so entering a box does not call Focus again from
    ''' inside its own Enter event.
    ''' </summary>
    Private Property Quantity As Boolean
        Get
            Return bolQuantity
        End Get
        Set(value As Boolean)
            bolQuantity = value
            If bolQuantity Then
                nudAmount.Focus()
                nudAmount.Select()
            Else
                tbxOrder_number.Focus()
                tbxOrder_number.Select()
            End If
        End Set
    End Property
    ''' <summary>
    ''' Only written by start_cycle after validation passes, even when no part is selected.
    ''' </summary>
    Public ReadOnly Property Order_number As String
        Get
            Return strOrder_number
        End Get
    End Property
    ''' <summary>
    ''' Machine id of the machine you are starting
    ''' </summary>
    ''' <returns></returns>
    Public Property Machine_id As String
        Get
            Return strMachine_id
        End Get
        Set(value As String)
            strMachine_id = value
        End Set
    End Property

    Public ReadOnly Property Start As Boolean
        Get
            Return bolStart
        End Get
    End Property
    Public ReadOnly Property Selected_Part As AssignedPart
        Get  'the part selected from the seleciton box
            Return selectedPart
        End Get
    End Property
    ''' <summary>
    ''' Planned quantity for the run we are starting
    ''' </summary>
    ''' <returns></returns>
    Public ReadOnly Property Amount As Integer
        Get
            Return intAmount
        End Get
    End Property

    ''' <summary>
    ''' Fetches the machine's assigned parts, sorts them by assembly_part_no and turns each row into
    ''' an AssignedPart. A null description or part number becomes "". The list box is then refilled
    ''' from lstAssigned_parts. If Part_no is set, the matching part is selected, and that raises
    ''' SelectedIndexChanged, which fills selectedPart and the labels.
    ''' </summary>
    Private Sub load_assigned_parts()
        If Not String.IsNullOrEmpty(strMachine_id) Then
            Dim ds As New DataSet
            lstAssigned_parts.Clear()

            ds = objws.fensavo_get_assembly_assigned_parts_with_machine(StrCompany_id, StrCompany_key, strMachine_id, True)

            If ds_is_valid(ds) Then 'if we have results then add to the list to show
                ' The sort lives in the view, so ToTable is needed to get the rows back in
                ' ascending part order.
                Dim dv As New DataView(ds.Tables(0), Nothing, "assembly_part_no Asc", DataViewRowState.CurrentRows)
                For Each row As DataRow In dv.ToTable.Rows
                    lstAssigned_parts.Add(New AssignedPart(row!machine_id, IIf(IsDBNull(row!part_description), "", row!part_description), row!record_no, IIf(IsDBNull(row!assembly_part_no), "", row!assembly_part_no)))
                Next
            End If
            ' Cleared and refilled even when no rows came back, so the box shows only this call's
            ' result.
            lbxAssigned_parts.Items.Clear()
            For Each part As AssignedPart In lstAssigned_parts
                lbxAssigned_parts.Items.Add(part)
            Next
            ' The loop does not stop at the first match, so if several parts share the number, the
            ' last one in sorted order stays selected.
            If Not String.IsNullOrEmpty(strPart_no) Then
                For Each part As AssignedPart In lstAssigned_parts
                    If part.Part_no = strPart_no Then
                        lbxAssigned_parts.SelectedItem = part
                    End If
                Next
            End If
        End If

    End Sub

    ''' <summary>
    ''' Check that there is a quantity given as input
    ''' </summary>
    ''' <returns>False if no quantity</returns>
    Private Function validate_input() As Boolean
        If Not String.IsNullOrEmpty(nudAmount.Text) And Val(nudAmount.Text) <> 0 And Not String.IsNullOrEmpty(tbxOrder_number.Text) Then
            Return True
        Else
            Return False
        End If
    End Function
    ''' <summary>
    ''' Three outcomes: missing input shows a warning; input that will not convert shows another
    ''' warning; valid input without a selected part shows an information box. Only valid input with
    ''' a selected part sets Start and closes.
    ''' </summary>
    Private Sub start_cycle()
        If validate_input() Then 'check that there is an amount and order number to start the cycle
            Try
                ' Amount and Order_number are stored before the part check. If no part is selected
                ' they can still hold values, so Start is the only sign that a run was confirmed.
                ' The keypad writes the amount into the box's text, and the dialog reads it there:
                ' Mono's NumericUpDown stops taking text set by code into Value once Value has been
                ' read, so Value could miss the digits shown.
                intAmount = Convert.ToInt32(nudAmount.Text)
                strOrder_number = tbxOrder_number.Text
                If selectedPart IsNot Nothing Then 'if there is a selected part then proceed

                    Try
                        ' bolStart is set before Close, so a caller reading Start after the dialog
                        ' returns sees True.
                        bolStart = True
                        Me.Close()
                    Catch ex As Exception
                        logg("Exception in frmStart_cycle - btnStart_Click, message: " & ex.Message)
                        JalvonorBoxTouch(tlFensavo.Tl(2441) & ". " & tlFensavo.Tl(2060) & ".", frmJalvonorBoxTouch.Type.Critical, tlFensavo.Tl(2061), , Me)
                    End Try

                Else
                    JalvonorBoxTouch(tlFensavo.Tl(2442) & ".", frmJalvonorBoxTouch.Type.Information, tlFensavo.Tl(2443), , Me)
                End If
            Catch ex As Exception
                JalvonorBoxTouch(tlFensavo.Tl(2444) & ".", frmJalvonorBoxTouch.Type.Warning, tlFensavo.Tl(2445), , Me)
            End Try
        Else
            JalvonorBoxTouch(tlFensavo.Tl(2446) & " " & tlFensavo.Tl(2447) & ".", frmJalvonorBoxTouch.Type.Warning, tlFensavo.Tl(2448), , Me)
        End If
    End Sub

    Private Sub btnStart_Click(sender As Object, e As EventArgs) Handles btnStart.Click

        start_cycle()


    End Sub

    ''' <summary>
    ''' Lets through backspace (code 8) and the digits '0' to '9' (codes 48 to 57), and marks every
    ''' other key as handled so it is dropped.
    ''' </summary>
    Private Sub tbxAmount_KeyPress(sender As Object, e As KeyPressEventArgs)
        'allow only numbers and backspace
        If Not Asc(e.KeyChar) = 8 Then
            If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
                e.Handled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Quantity = True comes first, so the amount box holds focus and the keypad writes to it.
    ''' After the parts are loaded, the form is translated and centred on its owner. Focus is then
    ''' set again and the current value's digits are selected, for example one character for 0, so
    ''' typed input replaces them.
    ''' </summary>
    Private Sub frmStart_cycle_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try

            Quantity = True
            load_assigned_parts()

            nudAmount.Focus()

            nudAmount.Select()

            translate_form()

            CenterForm(Me, Me.Owner)

            nudAmount.Focus()
            nudAmount.Select(0, nudAmount.Value.ToString.Length)

        Catch ex As Exception
            logg("Exception in frmStart_cycle - MyBase.Load, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The texts come from the translation lookup. An exception is only logged, so the form still
    ''' opens with whatever texts were already set.
    ''' </summary>
    Private Sub translate_form()
        Try
            Me.Text = tlFensavo.Tl(611) 'Start
            lblPart_description.Text = tlFensavo.Tl(604) & ":" 'Part
            lblMachine_id.Text = tlFensavo.Tl(1738) & ":" 'Machine id
            lblAmount.Text = tlFensavo.Tl(1227) & ":" 'Amount
            lblOrder_no.Text = tlFensavo.Tl(2436) & ":" 'Order number

            btnClear.Text = tlFensavo.Tl(836) 'Clear
            btnStart.Text = tlFensavo.Tl(611) 'Start
            btnToggle.Text = tlFensavo.Tl(2437) 'Toggle
            btnCancel.Text = tlFensavo.Tl(484) 'Cancel

            gbxOrder_no.Text = tlFensavo.Tl(2436) 'Order number
            gbxPart.Text = tlFensavo.Tl(604) 'Part
            gbxRun_settings.Text = tlFensavo.Tl(1227) 'Amount
        Catch ex As Exception
            logg("Exception in frmStart_new_cycle - translate_form, message: " & ex.Message)
        End Try
    End Sub


    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        bolStart = False
        Me.Close()
    End Sub

    ''' <summary>
    ''' The same pattern repeats for every digit button. Focus first goes to the box chosen by
    ''' Quantity, and then the digit is appended to the focused box. In the amount box a lone "0" is
    ''' replaced rather than extended, so 0 then 1 gives "1", not "01". The order number keeps
    ''' leading zeros. The caret is moved to the end, so the next press appends after it.
    ''' </summary>
    Private Sub btnOne_Click(sender As Object, e As EventArgs) Handles btnOne.Click
        If Quantity Then
            nudAmount.Focus()
        Else
            tbxOrder_number.Focus()
        End If
        If nudAmount.Focused Then
            If nudAmount.Text = "0" Then
                nudAmount.Text = "1"
            Else
                nudAmount.Text &= "1"
            End If
            nudAmount.Select(nudAmount.Text.Length, 0)
        End If
        If tbxOrder_number.Focused Then
            tbxOrder_number.Text &= "1"
            tbxOrder_number.Select(tbxOrder_number.Text.Length, 0)
        End If
    End Sub

    Private Sub btnTwo_Click(sender As Object, e As EventArgs) Handles btnTwo.Click
        If Quantity Then
            nudAmount.Focus()
        Else
            tbxOrder_number.Focus()
        End If
        If nudAmount.Focused Then
            If nudAmount.Text = "0" Then
                nudAmount.Text = "2"
            Else
                nudAmount.Text &= "2"
            End If
            nudAmount.Select(nudAmount.Text.Length, 0)
        End If
        If tbxOrder_number.Focused Then
            tbxOrder_number.Text &= "2"
            tbxOrder_number.Select(tbxOrder_number.Text.Length, 0)
        End If
    End Sub

    Private Sub btnThree_Click(sender As Object, e As EventArgs) Handles btnThree.Click
        If Quantity Then
            nudAmount.Focus()
        Else
            tbxOrder_number.Focus()
        End If
        If nudAmount.Focused Then
            If nudAmount.Text = "0" Then
                nudAmount.Text = "3"
            Else
                nudAmount.Text &= "3"
            End If
            nudAmount.Select(nudAmount.Text.Length, 0)
        End If
        If tbxOrder_number.Focused Then
            tbxOrder_number.Text &= "3"
            tbxOrder_number.Select(tbxOrder_number.Text.Length, 0)
        End If
    End Sub

    Private Sub btnFour_Click(sender As Object, e As EventArgs) Handles btnFour.Click
        If Quantity Then
            nudAmount.Focus()
        Else
            tbxOrder_number.Focus()
        End If
        If nudAmount.Focused Then
            If nudAmount.Text = "0" Then
                nudAmount.Text = "4"
            Else
                nudAmount.Text &= "4"
            End If
            nudAmount.Select(nudAmount.Text.Length, 0)
        End If
        If tbxOrder_number.Focused Then
            tbxOrder_number.Text &= "4"
            tbxOrder_number.Select(tbxOrder_number.Text.Length, 0)
        End If
    End Sub

    Private Sub btnFive_Click(sender As Object, e As EventArgs) Handles btnFive.Click
        If Quantity Then
            nudAmount.Focus()
        Else
            tbxOrder_number.Focus()
        End If
        If nudAmount.Focused Then
            If nudAmount.Text = "0" Then
                nudAmount.Text = "5"
            Else
                nudAmount.Text &= "5"
            End If
            nudAmount.Select(nudAmount.Text.Length, 0)
        End If
        If tbxOrder_number.Focused Then
            tbxOrder_number.Text &= "5"
            tbxOrder_number.Select(tbxOrder_number.Text.Length, 0)
        End If
    End Sub

    Private Sub btnSix_Click(sender As Object, e As EventArgs) Handles btnSix.Click
        If Quantity Then
            nudAmount.Focus()
        Else
            tbxOrder_number.Focus()
        End If
        If nudAmount.Focused Then
            If nudAmount.Text = "0" Then
                nudAmount.Text = "6"
            Else
                nudAmount.Text &= "6"
            End If
            nudAmount.Select(nudAmount.Text.Length, 0)
        End If
        If tbxOrder_number.Focused Then
            tbxOrder_number.Text &= "6"
            tbxOrder_number.Select(tbxOrder_number.Text.Length, 0)
        End If
    End Sub

    Private Sub btnSeven_Click(sender As Object, e As EventArgs) Handles btnSeven.Click
        If Quantity Then
            nudAmount.Focus()
        Else
            tbxOrder_number.Focus()
        End If
        If nudAmount.Focused Then
            If nudAmount.Text = "0" Then
                nudAmount.Text = "7"
            Else
                nudAmount.Text &= "7"
            End If
            nudAmount.Select(nudAmount.Text.Length, 0)
        End If
        If tbxOrder_number.Focused Then
            tbxOrder_number.Text &= "7"
            tbxOrder_number.Select(tbxOrder_number.Text.Length, 0)
        End If
    End Sub

    Private Sub btnEight_Click(sender As Object, e As EventArgs) Handles btnEight.Click
        If Quantity Then
            nudAmount.Focus()
        Else
            tbxOrder_number.Focus()
        End If
        If nudAmount.Focused Then
            If nudAmount.Text = "0" Then
                nudAmount.Text = "8"
            Else
                nudAmount.Text &= "8"
            End If
            nudAmount.Select(nudAmount.Text.Length, 0)
        End If
        If tbxOrder_number.Focused Then
            tbxOrder_number.Text &= "8"
            tbxOrder_number.Select(tbxOrder_number.Text.Length, 0)
        End If
    End Sub

    Private Sub btnNine_Click(sender As Object, e As EventArgs) Handles btnNine.Click
        If Quantity Then
            nudAmount.Focus()
        Else
            tbxOrder_number.Focus()
        End If
        If nudAmount.Focused Then
            If nudAmount.Text = "0" Then
                nudAmount.Text = "9"
            Else
                nudAmount.Text &= "9"
            End If
            nudAmount.Select(nudAmount.Text.Length, 0)
        End If
        If tbxOrder_number.Focused Then
            tbxOrder_number.Text &= "9"
            tbxOrder_number.Select(tbxOrder_number.Text.Length, 0)
        End If
    End Sub

    ''' <summary>
    ''' Pressing 0 on "0" leaves "0", so the amount never builds up leading zeros.
    ''' </summary>
    Private Sub btnZero_Click(sender As Object, e As EventArgs) Handles btnZero.Click
        If Quantity Then
            nudAmount.Focus()
        Else
            tbxOrder_number.Focus()
        End If
        If nudAmount.Focused Then
            If nudAmount.Text = "0" Then
                nudAmount.Text = "0"
            Else
                nudAmount.Text &= "0"
            End If
            nudAmount.Select(nudAmount.Text.Length, 0)
        End If
        If tbxOrder_number.Focused Then
            tbxOrder_number.Text &= "0"
            tbxOrder_number.Select(tbxOrder_number.Text.Length, 0)
        End If
    End Sub

    ''' <summary>
    ''' The amount is reset through Value to the control's Minimum, not by clearing its text; the
    ''' order number is emptied.
    ''' </summary>
    Private Sub btnClear_Click(sender As Object, e As EventArgs) Handles btnClear.Click
        If Quantity Then
            nudAmount.Focus()
        Else
            tbxOrder_number.Focus()
        End If
        If nudAmount.Focused Then
            nudAmount.Value = nudAmount.Minimum
        End If
        If tbxOrder_number.Focused Then
            tbxOrder_number.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Drops the last character of the target box and does nothing when it is already empty. The
    ''' amount text can end up empty, and validate_input treats that as no quantity.
    ''' </summary>
    Private Sub btnBackspace_Click(sender As Object, e As EventArgs) Handles btnBackspace.Click
        If Quantity Then
            nudAmount.Focus()
        Else
            tbxOrder_number.Focus()
        End If
        If nudAmount.Focused Then
            If Not String.IsNullOrEmpty(nudAmount.Text) Then
                nudAmount.Text = nudAmount.Text.Substring(0, nudAmount.Text.Length - 1)
                nudAmount.Select(nudAmount.Text.Length, 0)
            End If
        End If
        If tbxOrder_number.Focused Then
            If Not String.IsNullOrEmpty(tbxOrder_number.Text) Then
                tbxOrder_number.Text = tbxOrder_number.Text.Substring(0, tbxOrder_number.Text.Length - 1)
                tbxOrder_number.Select(tbxOrder_number.Text.Length, 0)
            End If
        End If
    End Sub

    ''' <summary>
    ''' SelectedItem is assigned straight to the AssignedPart field; any exception is only logged.
    ''' </summary>
    Private Sub lbxAssigned_parts_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lbxAssigned_parts.SelectedIndexChanged
        Try
            selectedPart = lbxAssigned_parts.SelectedItem
            load_selected_part()

        Catch ex As Exception
            logg("Exception in frmStart_cycle - lbxAssigned_parts_SelectedIndexChanged, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The labels change only when a part is selected, so they keep the previous part's texts when
    ''' selectedPart becomes Nothing.
    ''' </summary>
    Private Sub load_selected_part()
        If selectedPart IsNot Nothing Then
            lblMachine_id_text.Text = selectedPart.Machine_id
            lblPart_description_text.Text = selectedPart.Description
        End If
    End Sub

    ''' <summary>
    ''' Flipping the property also moves focus to the other input through the setter.
    ''' </summary>
    Private Sub btnToggle_Click(sender As Object, e As EventArgs) Handles btnToggle.Click
        Quantity = Not Quantity
    End Sub

    Private Sub tbxAmount_Entered(sender As Object, e As EventArgs) Handles nudAmount.Enter
        bolQuantity = True
    End Sub

    Private Sub tbxOrder_number_Entered(sender As Object, e As EventArgs) Handles tbxOrder_number.Enter
        bolQuantity = False
    End Sub

    ''' <summary>
    ''' Enter in the amount box moves focus to the order number; its Enter event then switches the
    ''' keypad target.
    ''' </summary>
    Private Sub nudAmount_KeyUp(sender As Object, e As KeyEventArgs) Handles nudAmount.KeyDown
        Try
            If e.KeyCode = Keys.Enter Then
                tbxOrder_number.Focus()
            End If
        Catch ex As Exception
            logg("Exception in frmStart_new_cycle - KeyDown, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Enter in the order number runs the same start path as the Start button.
    ''' </summary>
    Private Sub tbxOrder_number_KeyUp(sender As Object, e As KeyEventArgs) Handles tbxOrder_number.KeyDown
        Try
            If e.KeyCode = Keys.Enter Then
                start_cycle()
            End If
        Catch ex As Exception
            logg("Exception in frmStart_new_cycle - KeyDown, message: " & ex.Message)
        End Try
    End Sub
End Class
