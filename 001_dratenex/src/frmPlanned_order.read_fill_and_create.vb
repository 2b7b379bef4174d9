' Moves planned-order rows between the AlPlanned_order list and the flat AlPlanned_order_controls
' list, where each field owns a block of ten control slots. fill_planned_order writes rows into
' the blocks and shows the first row controls. read_planned_order validates the edited controls
' and writes them back into the same rows by index. The create button runs read_planned_order,
' then sends the rows to a web service through objws. bolCreate, strMachine_id and strPart_no are
' form state read here but set elsewhere.
Partial Public Class frmPlanned_order
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Reads the blocks back into the first rows of AlPlanned_order and returns True only if every
    ''' visited value passes its check. A failed check shows a translated message and returns False
    ''' at once, but rows already written in that block and in earlier blocks stay changed.
    ''' </summary>
    Private Function read_planned_order() As Boolean
        Dim rcount, ccount, number_of_posts As Integer
        Dim strMachine As String
        Dim OK As Boolean = True
        Try
            rcount = 0
            ' Control indices come in blocks of ten, one block per field, and row r of a block is
            ' at block start + r. Here the upper bound is 29 - (10 - Count), so each loop visits
            ' AlPlanned_order.Count rows, at most ten, as in fill_planned_order.
            number_of_posts = 10 - Math.Min(AlPlanned_order.Count, 10)
            ' Machines are checked first. An empty selection makes the result False, but the loop
            ' still writes the machine of every other row; in that case no later block is read.
            For ccount = 20 To 29 - number_of_posts
                strMachine = AlPlanned_order_controls.Item(ccount).selectedItem
                If strMachine <> "" Then
                    AlPlanned_order.Item(rcount).Machine_id = strMachine
                Else
                    OK = False
                End If
                rcount = rcount + 1
            Next
            If OK = True Then
                rcount = 0
                For ccount = 10 To 19 - number_of_posts
                    Try
                        ' Op_number takes the control text unchanged once IsNumeric accepts it.
                        ' The throw only sends a non-number into the Catch below, so it gets the
                        ' same message as any conversion error.
                        If IsNumeric(AlPlanned_order_controls.Item(ccount).Text) = False Then
                            Throw New Exception("Number is expected")
                        End If
                        AlPlanned_order.Item(rcount).Op_number = AlPlanned_order_controls.Item(ccount).Text
                        rcount = rcount + 1
                    Catch ex As Exception
                        MsgBox(tlFensavo.Tl(4255) & ".")

                        Return False
                    End Try
                Next
                rcount = 0
                For ccount = 40 To 49 - number_of_posts
                    Try
                        ' Starttime must be read before block 100, which takes its date from this
                        ' value.
                        AlPlanned_order.Item(rcount).Starttime = CType(AlPlanned_order_controls.Item(ccount).value, Date)
                        rcount = rcount + 1
                    Catch ex As Exception
                        MsgBox(tlFensavo.Tl(233) & ".")

                        Return False
                    End Try
                Next
                rcount = 0
                For ccount = 50 To 59 - number_of_posts
                    Try
                        ' Quantity, setup time, unit time and both man factors follow the same
                        ' rule. A text that StringToDouble cannot convert, or that converts to a
                        ' value below zero, ends in the Catch; zero is accepted.
                        Dim value As Double = StringToDouble(CType(AlPlanned_order_controls.Item(ccount).text, String))
                        If value < 0 Then
                            Throw New Exception("Negative values are not allowed")
                        End If
                        AlPlanned_order.Item(rcount).Plan_qty = value
                        rcount = rcount + 1
                    Catch ex As Exception
                        MsgBox(tlFensavo.Tl(234) & ". " & tlFensavo.Tl(4254))
                        Return False
                    End Try
                Next
                rcount = 0
                For ccount = 60 To 69 - number_of_posts
                    ' Part descriptions are copied without a check, so this block cannot make the
                    ' function fail.
                    AlPlanned_order.Item(rcount).Part_description = AlPlanned_order_controls.Item(ccount).text
                    rcount = rcount + 1
                Next
                rcount = 0
                For ccount = 70 To 79 - number_of_posts
                    Try
                        Dim value As Double = StringToDouble(CType(AlPlanned_order_controls.Item(ccount).text, String))
                        If value < 0 Then
                            Throw New Exception("Negative values are not allowed")
                        End If
                        AlPlanned_order.Item(rcount).Plan_setup_time = value
                        rcount = rcount + 1
                    Catch ex As Exception
                        MsgBox(tlFensavo.Tl(235) & ". " & tlFensavo.Tl(4254))
                        Return False
                    End Try
                Next
                rcount = 0
                For ccount = 80 To 89 - number_of_posts
                    Try
                        Dim value As Double = StringToDouble(CType(AlPlanned_order_controls.Item(ccount).text, String))
                        If value < 0 Then
                            Throw New Exception("Negative values are not allowed")
                        End If
                        AlPlanned_order.Item(rcount).Plan_unit_time = value
                        rcount = rcount + 1
                    Catch ex As Exception
                        MsgBox(tlFensavo.Tl(243) & ". " & tlFensavo.Tl(4254))
                        Return False
                    End Try
                Next
                rcount = 0
                For ccount = 90 To 99 - number_of_posts
                    Try
                        ' Only the date part is stored here. Block 110 later adds a time of day to
                        ' this date, so the two blocks must stay in this order.
                        AlPlanned_order.Item(rcount).planned_end_time = CType(AlPlanned_order_controls.Item(ccount).value, Date).Date
                        rcount = rcount + 1
                    Catch ex As Exception
                        MsgBox(tlFensavo.Tl(4250) & ".")
                        Return False
                    End Try
                Next
                rcount = 0
                For ccount = 100 To 109 - number_of_posts
                    Try
                        ' Only the TimeOfDay of the time control counts, because its date is
                        ' replaced by the date of Starttime. For example, a Starttime on day D and
                        ' a control showing 07:30 give D at 07:30.
                        Dim pst As DateTime = Convert.ToDateTime(AlPlanned_order_controls.Item(ccount).time)
                        pst = CType(AlPlanned_order.Item(rcount).starttime, Date).Date + pst.TimeOfDay
                        AlPlanned_order.Item(rcount).planned_start_time = pst
                        rcount = rcount + 1
                    Catch ex As Exception
                        MsgBox(tlFensavo.Tl(4251) & ".")
                        Return False
                    End Try
                Next
                rcount = 0
                For ccount = 110 To 119 - number_of_posts
                    Try
                        ' This works the same way, with the date taken from block 90;
                        ' planned_end_time is then overwritten with the full date and time.
                        Dim pet As DateTime = Convert.ToDateTime(AlPlanned_order_controls.Item(ccount).time)
                        pet = CType(AlPlanned_order.Item(rcount).planned_end_time, Date).Date + pet.TimeOfDay
                        AlPlanned_order.Item(rcount).planned_end_time = pet
                        rcount = rcount + 1
                    Catch ex As Exception
                        MsgBox(tlFensavo.Tl(4250) & ".")
                        Return False
                    End Try
                Next
                rcount = 0
                For ccount = 120 To 129 - number_of_posts
                    Try
                        Dim value As Double = StringToDouble(CType(AlPlanned_order_controls.Item(ccount).text, String))
                        If value < 0 Then
                            Throw New Exception("Negative values are not allowed")
                        End If
                        AlPlanned_order.Item(rcount).man_factor_setup = value
                        rcount = rcount + 1
                    Catch ex As Exception
                        MsgBox(tlFensavo.Tl(4252) & ". " & tlFensavo.Tl(4254))
                        Return False
                    End Try
                Next
                rcount = 0
                For ccount = 130 To 139 - number_of_posts
                    Try
                        Dim value As Double = StringToDouble(CType(AlPlanned_order_controls.Item(ccount).text, String))
                        If value < 0 Then
                            Throw New Exception("Negative values are not allowed")
                        End If
                        AlPlanned_order.Item(rcount).man_factor_run = value
                        rcount = rcount + 1
                    Catch ex As Exception
                        MsgBox(tlFensavo.Tl(4253) & ". " & tlFensavo.Tl(4254))
                        Return False
                    End Try
                Next
            End If
        Catch ex As Exception
            ' An unexpected exception is logged and the function then returns False.
            logg("Error read_planned_order(), " & ex.Message)
            OK = False
        End Try
        ' With an empty AlPlanned_order every loop is empty, so OK stays True and the function
        ' returns True without reading any control.
        read_planned_order = OK
    End Function


    ''' <summary>
    ''' Writes the first number_of_posts rows into the control blocks; any value above ten is
    ''' treated as ten. The list needs at least number_of_posts rows and at least one row for the
    ''' header quantity. Otherwise an exception stops the fill part way and is only logged.
    ''' </summary>
    Private Sub fill_planned_order(ByVal number_of_posts As Integer)
        Dim rcount, ccount, elementcount As Integer
        Dim posts_drop_down As Integer = 0
        Try
            rcount = 0
            ' For example, number_of_posts 4 gives posts_drop_down 6, so each block loop covers
            ' its start index plus 0 to 3. That matches the four rows that read_planned_order
            ' visits when the list holds four rows.
            If number_of_posts < 10 Then
                posts_drop_down = 10 - number_of_posts
            Else
                posts_drop_down = 0
            End If
            For ccount = 10 To 19 - posts_drop_down
                AlPlanned_order_controls.Item(ccount).text = AlPlanned_order.Item(rcount).Op_number
                rcount = rcount + 1
            Next
            rcount = 0
            Dim Combo_box As ComboBox
            For ccount = 20 To 29 - posts_drop_down
                Combo_box = CType(AlPlanned_order_controls.Item(ccount), ComboBox)
                ' In create mode every combo shows strMachine_id instead of the row's own machine.
                ' read_planned_order later writes whatever is selected back to Machine_id.
                If bolCreate Then
                    Combo_box.SelectedItem = strMachine_id
                Else
                    Combo_box.SelectedItem = AlPlanned_order.Item(rcount).Machine_id
                End If
                rcount = rcount + 1
            Next
            rcount = 0
            ' Operation names in block 30 can be edited only in create mode. read_planned_order
            ' never reads this block, so edits there do not reach the rows.
            If bolCreate Then
                For ccount = 30 To 39 - posts_drop_down
                    AlPlanned_order_controls.Item(ccount).text = AlPlanned_order.Item(rcount).Op_name
                    AlPlanned_order_controls.Item(ccount).Enabled = True
                    rcount = rcount + 1
                Next
            Else
                For ccount = 30 To 39 - posts_drop_down
                    AlPlanned_order_controls.Item(ccount).text = AlPlanned_order.Item(rcount).Op_name
                    AlPlanned_order_controls.Item(ccount).Enabled = False
                    rcount = rcount + 1
                Next
            End If
            rcount = 0
            For ccount = 40 To 49 - posts_drop_down
                AlPlanned_order_controls.Item(ccount).value = AlPlanned_order.Item(rcount).Starttime
                rcount = rcount + 1
            Next
            rcount = 0
            For ccount = 50 To 59 - posts_drop_down
                AlPlanned_order_controls.Item(ccount).text = AlPlanned_order.Item(rcount).Plan_qty
                rcount = rcount + 1
            Next
            ' The header quantity field shows the Plan_qty of the first row.
            txtPlanned_order_part_quantity.Text = AlPlanned_order.Item(0).Plan_qty
            rcount = 0
            For ccount = 60 To 69 - posts_drop_down
                AlPlanned_order_controls.Item(ccount).text = AlPlanned_order.Item(rcount).Part_description
                rcount = rcount + 1
            Next
            rcount = 0
            For ccount = 70 To 79 - posts_drop_down
                AlPlanned_order_controls.Item(ccount).text = AlPlanned_order.Item(rcount).Plan_setup_time
                rcount = rcount + 1
            Next
            rcount = 0
            For ccount = 80 To 89 - posts_drop_down
                AlPlanned_order_controls.Item(ccount).text = AlPlanned_order.Item(rcount).Plan_unit_time
                rcount = rcount + 1
            Next
            rcount = 0
            For ccount = 90 To 99 - posts_drop_down
                ' The date pickers get the date only. The time shows in block 110, and
                ' read_planned_order joins the two again.
                AlPlanned_order_controls.Item(ccount).value = AlPlanned_order.Item(rcount).planned_end_time.date
                rcount = rcount + 1
            Next
            rcount = 0
            For ccount = 100 To 109 - posts_drop_down
                ' Time controls carry today's date plus the stored time of day. Their date part
                ' has no effect, since read_planned_order keeps only TimeOfDay.
                AlPlanned_order_controls.Item(ccount).time = Now.Date + AlPlanned_order.Item(rcount).planned_start_time.timeofday
                rcount = rcount + 1
            Next
            rcount = 0
            For ccount = 110 To 119 - posts_drop_down
                AlPlanned_order_controls.Item(ccount).time = Now.Date + AlPlanned_order.Item(rcount).planned_end_time.timeofday
                rcount = rcount + 1
            Next
            rcount = 0
            For ccount = 120 To 129 - posts_drop_down
                AlPlanned_order_controls.Item(ccount).text = AlPlanned_order.Item(rcount).man_factor_setup
                rcount = rcount + 1
            Next
            rcount = 0
            For ccount = 130 To 139 - posts_drop_down
                AlPlanned_order_controls.Item(ccount).text = AlPlanned_order.Item(rcount).man_factor_run
                rcount = rcount + 1
            Next
            ' Finds the last index of block 0 to show, which is number_of_posts - 1, capped at 9.
            ' For 4, elementcount is 10 - 4 = 6, then 9 - 6 = 3, so controls 0 to 3 become
            ' visible. For 15 it goes -5, then 14, capped to 9. Zero or less skips the loop;
            ' controls are only shown here, never hidden.
            elementcount = 10 - number_of_posts
            If elementcount < 10 Then
                elementcount = 9 - elementcount
                If elementcount > 9 Then
                    elementcount = 9
                End If
                For ccount = 0 To elementcount
                    AlPlanned_order_controls.Item(ccount).Visible = True
                Next
            End If
        Catch ex As Exception
            logg("Error fill_planned_order(), " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Closes the form without reading or saving anything.
    ''' </summary>
    Private Sub btnPlanned_order_cancel_Click(sender As Object, e As EventArgs) Handles btnPlanned_order_cancel.Click
        Me.Close()
    End Sub


    ''' <summary>
    ''' Saves only when read_planned_order accepts every field and strPart_no is set. An empty part
    ''' number is only logged, and a Nothing DataSet from save_planned_order_data ends the click
    ''' without a message.
    ''' </summary>
    Private Sub btnPlanned_order_create_Click(sender As Object, e As EventArgs) Handles btnPlanned_order_create.Click
        Try
            If read_planned_order() Then
                If Not String.IsNullOrEmpty(strPart_no) Then
                    Dim dsr As DataSet = save_planned_order_data(strPart_no)
                    If IsNothing(dsr) = False Then
                        ' When BolProxy is set, objws is replaced by a proxy from
                        ' webservicelocal_proxy before each save.
                        If BolProxy Then
                            objws = webservicelocal_proxy()
                        End If

                        Dim strresult As String = objws.fensavo_save_planned_workorder_16_1_44(StrCompany_id, StrCompany_key, dsr, Trim(txtPlanned_order_work_order_no.Text))
                        ' The service reports failure as a string that starts with "error" or
                        ' "SQLError". A warning is then shown and the form keeps its values, so
                        ' the user can correct them and retry.
                        If Strings.Left(strresult, 5) = "error" Or Strings.Left(strresult, 8) = "SQLError" Then  ' save Planned Workorder
                            MsgBox(tlFensavo.Tl(1172) & ", " & tlFensavo.Tl(1173), MsgBoxStyle.Exclamation, tlFensavo.Tl(24))
                        Else
                            ' Any other result counts as success. The rows are emptied through
                            ' empty_planned_order and the header fields reset, with the start date
                            ' set to the current time.
                            MsgBox(tlFensavo.Tl(1311), MsgBoxStyle.OkOnly, tlFensavo.Tl(24))
                            empty_planned_order()
                            txtPlanned_order_part_no.Text = ""
                            txtPlanned_order_part_quantity.Text = ""
                            dtpStart_date.Value = Now()
                            txtPlanned_order_work_order_no.Text = ""
                            lblPlanned_order_part_description.Text = ""
                        End If
                    End If
                Else
                    logg("frmPlanned_order - btnPlanned_order_create, strPart_no is empty. No orders are created.")
                End If
            End If
        Catch ex As Exception
            ' Exceptions from reading, building or sending the order are logged without a message
            ' box.
            logg("Error btnPlanned_order_create_Click(), " & ex.Message)
        End Try
    End Sub

End Class
