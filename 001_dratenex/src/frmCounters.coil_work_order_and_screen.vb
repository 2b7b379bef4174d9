' Keeps this form's five-position coil display in step with shared coil and work-order state. A
' lookup finds which work-order button in a coil's column is green. A setter writes a chosen work
' order into the in-memory coil list and into the object_coils table for the current company. A
' refresh routine copies counters, quantities and running-part details from the shared arrays into
' labels and toggles the quantity buttons, and a clear routine blanks those labels. The shown
' methods read and write indexes 1 through 5 of the shared arrays and arlCoils.
Partial Public Class frmCounters
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Returns the work-order number (1 to 5) whose button in the given coil's column is green.
    ''' Buttons are named btnCoil_&lt;workorder&gt;_&lt;coil&gt;, so for coil 3 it checks
    ''' btnCoil_1_3 through btnCoil_5_3. It returns 0 when no button is green, when coil is outside
    ''' 1 to 5, or after a logged exception.
    ''' </summary>
    Private Function check_wo_coil(ByVal coil As Integer) As Integer

        Try
            Select Case coil
                Case 1
                    ' Select Case on the constant Green tests each button colour in order, so the
                    ' first green one wins: if btnCoil_2_1 and btnCoil_4_1 are both green, the
                    ' result is 2. Color equality also compares the known-colour identity, so a
                    ' colour built from the same ARGB values as Green does not match.
                    Select Case System.Drawing.Color.Green
                        Case btnCoil_1_1.BackColor : Return 1
                        Case btnCoil_2_1.BackColor : Return 2
                        Case btnCoil_3_1.BackColor : Return 3
                        Case btnCoil_4_1.BackColor : Return 4
                        Case btnCoil_5_1.BackColor : Return 5
                        Case Else : Return 0
                    End Select

                Case 2
                    Select Case System.Drawing.Color.Green
                        Case btnCoil_1_2.BackColor : Return 1
                        Case btnCoil_2_2.BackColor : Return 2
                        Case btnCoil_3_2.BackColor : Return 3
                        Case btnCoil_4_2.BackColor : Return 4
                        Case btnCoil_5_2.BackColor : Return 5
                        Case Else : Return 0
                    End Select

                Case 3
                    Select Case System.Drawing.Color.Green
                        Case btnCoil_1_3.BackColor : Return 1
                        Case btnCoil_2_3.BackColor : Return 2
                        Case btnCoil_3_3.BackColor : Return 3
                        Case btnCoil_4_3.BackColor : Return 4
                        Case btnCoil_5_3.BackColor : Return 5
                        Case Else : Return 0
                    End Select

                Case 4
                    Select Case System.Drawing.Color.Green
                        Case btnCoil_1_4.BackColor : Return 1
                        Case btnCoil_2_4.BackColor : Return 2
                        Case btnCoil_3_4.BackColor : Return 3
                        Case btnCoil_4_4.BackColor : Return 4
                        Case btnCoil_5_4.BackColor : Return 5
                        Case Else : Return 0
                    End Select

                Case 5
                    Select Case System.Drawing.Color.Green
                        Case btnCoil_1_5.BackColor : Return 1
                        Case btnCoil_2_5.BackColor : Return 2
                        Case btnCoil_3_5.BackColor : Return 3
                        Case btnCoil_4_5.BackColor : Return 4
                        Case btnCoil_5_5.BackColor : Return 5
                        Case Else : Return 0
                    End Select
                ' Coil numbers such as 0, 6 or negatives give 0, the same result as "no button
                ' green".
                Case Else
                    Return 0


            End Select

        Catch ex As Exception
            logg("Errors occurred in check_wo_coil, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
        ' This line runs only after an exception has been logged, because every Select branch
        ' returns.
        Return 0
    End Function
    ''' <summary>
    ''' Stores the work order on the coil in memory, then writes it to the database. The column name
    ''' is built from coil_index. For example, coil_index 2 and work order 4 give "update
    ''' object_coils set coil_wo_2 = 4 where company_id = '...'".
    ''' </summary>
    Public Sub set_coil_work_order(ByVal coil_index As Integer, ByVal coil_workorder As Integer)
        Dim sqlstr As String = ""
        Try

            ' Maak de update voor de spoel work order
            arlCoils(coil_index).coilworkorder = coil_workorder

            ' Single quotes in StrCompany_id are doubled so the id stays inside the SQL string
            ' literal. The update applies to every object_coils row with that company_id.
            sqlstr = "update object_coils " & _
                     "set coil_wo_" & coil_index & " = " & coil_workorder & " " & _
                     "where company_id = '" & Replace(StrCompany_id, "'", "''") & "'"
            ' The full SQL text is logged before it runs, so the log shows what was attempted even
            ' if execution then fails.
            logg("setting coil wo number " & sqlstr, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            ' If this call throws, the in-memory work order set above stays changed and only the
            ' log records the failure.
            Fensavo_ExecSql_NoReturn(sqlstr, connection_string, "set_coil_work_order", 15)


        Catch ex As Exception
            logg("Errors occurred in set_coil_work_order, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try


    End Sub
    ''' <summary>
    ''' Rebuilds every position's labels from the shared arrays and arlCoils on each call, so the
    ''' form keeps no display state of its own. It reads indexes 1 to 5 directly.
    ''' </summary>
    Private Sub update_screen_values()
        Try

            ' The work-order counter is rounded to two decimals, with " av " and the target
            ' quantity appended only when that quantity is positive. For example, 12.346 with
            ' quantity 50 shows "12.35 av 50", and with quantity 0 it shows just "12.35".
            lblCounters_wo1_wo_qty_value.Text = Math.Round(iWorkorder_counter_values(1), 2) & IIf(coil_wo_qty(1) > 0, " av " & coil_wo_qty(1), "")
            lblCounters_wo2_wo_qty_value.Text = Math.Round(iWorkorder_counter_values(2), 2) & IIf(coil_wo_qty(2) > 0, " av " & coil_wo_qty(2), "")
            lblCounters_wo3_wo_qty_value.Text = Math.Round(iWorkorder_counter_values(3), 2) & IIf(coil_wo_qty(3) > 0, " av " & coil_wo_qty(3), "")
            lblCounters_wo4_wo_qty_value.Text = Math.Round(iWorkorder_counter_values(4), 2) & IIf(coil_wo_qty(4) > 0, " av " & coil_wo_qty(4), "")
            lblCounters_wo5_wo_qty_value.Text = Math.Round(iWorkorder_counter_values(5), 2) & IIf(coil_wo_qty(5) > 0, " av " & coil_wo_qty(5), "")

            ' Coil counters are rounded to whole numbers with Math.Round's default
            ' midpoint-to-even rule, so 2.5 shows "2" and 3.5 shows "4".
            lblWO_counter_value_1_1.Text = Math.Round((arlCoils(1).CoilCounter), 0)
            lblWO_counter_value_1_2.Text = Math.Round(arlCoils(2).CoilCounter, 0)
            lblWO_counter_value_1_3.Text = Math.Round(arlCoils(3).CoilCounter, 0)
            lblWO_counter_value_1_4.Text = Math.Round(arlCoils(4).CoilCounter, 0)
            lblWO_counter_value_1_5.Text = Math.Round(arlCoils(5).CoilCounter, 0)

            ' The work-order counter and the last-known counter are shown as stored, with no
            ' rounding.
            lblCounter_value_1_1.Text = arlCoils(1).CoilWorkOrderCounter
            lblCounter_value_1_2.Text = arlCoils(2).CoilWorkOrderCounter
            lblCounter_value_1_3.Text = arlCoils(3).CoilWorkOrderCounter
            lblCounter_value_1_4.Text = arlCoils(4).CoilWorkOrderCounter
            lblCounter_value_1_5.Text = arlCoils(5).CoilWorkOrderCounter

            lblLast_saved_counter_value_1_1.Text = arlCoils(1).LastKnownCoilCounter
            lblLast_saved_counter_value_1_2.Text = arlCoils(2).LastKnownCoilCounter
            lblLast_saved_counter_value_1_3.Text = arlCoils(3).LastKnownCoilCounter
            lblLast_saved_counter_value_1_4.Text = arlCoils(4).LastKnownCoilCounter
            lblLast_saved_counter_value_1_5.Text = arlCoils(5).LastKnownCoilCounter

            ' The info label shows the article and order number only while a part string is set
            ' for that position; an empty part string clears it.
            If strParts_running(1) <> "" Then
                lblWO_info_pos_1.Text = "Artikel: " & strParts_running(1) & vbCrLf & _
                                        "Ordernr.:" & work_order_no(1)
            Else
                lblWO_info_pos_1.Text = ""
            End If

            If strParts_running(2) <> "" Then
                lblWO_info_pos_2.Text = "Artikel: " & strParts_running(2) & vbCrLf & _
                                        "Ordernr.:" & work_order_no(2)
            Else
                lblWO_info_pos_2.Text = ""
            End If

            If strParts_running(3) <> "" Then
                lblWO_info_pos_3.Text = "Artikel: " & strParts_running(3) & vbCrLf & _
                                        "Ordernr.:" & work_order_no(3)
            Else
                lblWO_info_pos_3.Text = ""
            End If

            If strParts_running(4) <> "" Then
                lblWO_info_pos_4.Text = "Artikel: " & strParts_running(4) & vbCrLf & _
                                        "Ordernr.:" & work_order_no(4)
            Else
                lblWO_info_pos_4.Text = ""
            End If

            If strParts_running(5) <> "" Then
                lblWO_info_pos_5.Text = "Artikel: " & strParts_running(5) & vbCrLf & _
                                        "Ordernr.:" & work_order_no(5)
            Else
                lblWO_info_pos_5.Text = ""
            End If

            ' A position's quantity button can be pressed only while no part string is set there,
            ' which mirrors the info-label test above.
            If strParts_running(1) = "" Then
                btnCoil_1_wo_qty.Enabled = True
            Else
                btnCoil_1_wo_qty.Enabled = False
            End If

            If strParts_running(2) = "" Then
                btnCoil_2_wo_qty.Enabled = True
            Else
                btnCoil_2_wo_qty.Enabled = False
            End If

            If strParts_running(3) = "" Then
                btnCoil_3_wo_qty.Enabled = True
            Else
                btnCoil_3_wo_qty.Enabled = False
            End If

            If strParts_running(4) = "" Then
                btnCoil_4_wo_qty.Enabled = True
            Else
                btnCoil_4_wo_qty.Enabled = False
            End If

            If strParts_running(5) = "" Then
                btnCoil_5_wo_qty.Enabled = True
            Else
                btnCoil_5_wo_qty.Enabled = False
            End If
        Catch ex As Exception
            ' An exception stops the remaining assignments. Labels set before it keep their new
            ' text, and the rest keep their old text.
            logg("Errors occurred in update_screen_values, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
    ''' <summary>
    ''' Blanks the counter, quantity and info labels that update_screen_values fills. It also blanks
    ''' the coil-stopped counter labels, which update_screen_values never writes. Button enabled
    ''' states and the shared arrays are left as they are.
    ''' </summary>
    Private Sub empty_screen()
        Try
            lblWO_counter_value_1_1.Text = ""
            lblWO_counter_value_1_2.Text = ""
            lblWO_counter_value_1_3.Text = ""
            lblWO_counter_value_1_4.Text = ""
            lblWO_counter_value_1_5.Text = ""

            lblCounter_value_1_1.Text = ""
            lblCounter_value_1_2.Text = ""
            lblCounter_value_1_3.Text = ""
            lblCounter_value_1_4.Text = ""
            lblCounter_value_1_5.Text = ""

            lblLast_saved_counter_value_1_1.Text = ""
            lblLast_saved_counter_value_1_2.Text = ""
            lblLast_saved_counter_value_1_3.Text = ""
            lblLast_saved_counter_value_1_4.Text = ""
            lblLast_saved_counter_value_1_5.Text = ""

            ' These labels are not refilled by update_screen_values, so they stay empty after a
            ' clear followed by a refresh.
            lblCoil_stopped_counter_value_1_1.Text = ""
            lblCoil_stopped_counter_value_1_2.Text = ""
            lblCoil_stopped_counter_value_1_3.Text = ""
            lblCoil_stopped_counter_value_1_4.Text = ""
            lblCoil_stopped_counter_value_1_5.Text = ""

            lblCounters_wo1_wo_qty_value.Text = ""
            lblCounters_wo2_wo_qty_value.Text = ""
            lblCounters_wo3_wo_qty_value.Text = ""
            lblCounters_wo4_wo_qty_value.Text = ""
            lblCounters_wo5_wo_qty_value.Text = ""

            lblWO_info_pos_1.Text = ""
            lblWO_info_pos_2.Text = ""
            lblWO_info_pos_3.Text = ""
            lblWO_info_pos_4.Text = ""
            lblWO_info_pos_5.Text = ""


        Catch ex As Exception
            logg("Errors occured in empty_screen, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
    Public Sub print_coil_state()

        Dim p As New clsCoil
        Try
            For Each p In arlCoils
                Dim strout As String
                strout = p.CoilNumber
            Next
        Catch ex As Exception

        End Try
    End Sub
End Class
