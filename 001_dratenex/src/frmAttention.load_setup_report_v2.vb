' Fills the form's setup report list from the web service and adjusts a slide label for certain
' companies. load_setup_report_v2 fetches a DataSet for the given type and criteria and turns each
' row of its first table into an Attention_overview, using defaults for null columns. It also
' derives cycle counts and an hour margin before the next setup, then appends each object to the
' shared alSetup_report list. configure_slide_for_company changes only the margin column header
' text. Both methods log failures through logg and do not raise them to the caller.
Partial Public Class frmAttention
    Inherits System.Windows.Forms.Form

    Private Sub load_setup_report_v2(ByVal strType As String, ByVal strCriteria As String)
        Dim objds As New DataSet
        Dim i As Integer = 0
        Dim tmp As Double = 0.0
        Dim progress As String = "0"

        Try
            ' The last argument is False only for company id "1001" and True for every other id.
            If StrCompany_id = "1001" Then
                objds = objws.fensavo_attention_get_setup_data_v2_3_0(StrCompany_id, StrCompany_key, strType, strCriteria, False)
            Else
                objds = objws.fensavo_attention_get_setup_data_v2_3_0(StrCompany_id, StrCompany_key, strType, strCriteria, True)
            End If
            ' The list is cleared only after the fetch succeeds, so a failed service call leaves
            ' the previous report contents in place.
            alSetup_report.Clear()
            ' An empty first table leaves the list empty, and a DataSet without tables throws into
            ' the outer handler.
            While i < objds.Tables(0).Rows.Count
                Dim objAttention As New Attention_overview
                objAttention.Machine = IIf(IsDBNull(objds.Tables(0).Rows(i).Item("machine_id")), "---", objds.Tables(0).Rows(i).Item("machine_id"))
                objAttention.NextPartNo = IIf(IsDBNull(objds.Tables(0).Rows(i).Item("next_part_no")), "---", objds.Tables(0).Rows(i).Item("next_part_no"))
                ' Null cavities default to 1 so the later divisions have a nonzero divisor; the
                ' value is read again inside the inner block.
                objAttention.Cavities = IIf(IsDBNull(objds.Tables(0).Rows(i).Item("insatser")), 1, objds.Tables(0).Rows(i).Item("insatser"))

                objAttention.Card_no = IIf(IsDBNull(objds.Tables(0).Rows(i).Item("card_no")), "---", objds.Tables(0).Rows(i).Item("card_no"))
                objAttention.Machine_Description = IIf(IsDBNull(objds.Tables(0).Rows(i).Item("machine_description")), "---", objds.Tables(0).Rows(i).Item("machine_description"))
                objAttention.Show_description = IIf(IsDBNull(objds.Tables(0).Rows(i).Item("show_description")), 0, objds.Tables(0).Rows(i).Item("show_description"))

                objAttention.Order_finished = IIf(IsDBNull(objds.Tables(0).Rows(i).Item("order_finished")), "1900-01-01", objds.Tables(0).Rows(i).Item("order_finished"))
                objAttention.Planned_end_time = IIf(IsDBNull(objds.Tables(0).Rows(i).Item("planned_end_time")), "1900-01-01", objds.Tables(0).Rows(i).Item("planned_end_time"))
                ' The inner Try makes an unconvertible hours value fall back to 0 without losing
                ' the fields that follow.
                Try
                    objAttention.Order_remaining_hours = IIf(IsDBNull(objds.Tables(0).Rows(i).Item("order_rem_hours")), 0, objds.Tables(0).Rows(i).Item("order_rem_hours"))
                Catch ex As Exception
                    objAttention.Order_remaining_hours = 0
                End Try
                ' A failure here is logged and the partly filled object is still added to the
                ' list, so the fields after the failing line keep their defaults.
                Try
                    objAttention.Part = IIf(IsDBNull(objds.Tables(0).Rows(i).Item("part_no")), "---", objds.Tables(0).Rows(i).Item("part_no"))
                    objAttention.Cavities = IIf(IsDBNull(objds.Tables(0).Rows(i).Item("insatser")), 1, objds.Tables(0).Rows(i).Item("insatser"))
                    objAttention.Cavity_reduction = IIf(IsDBNull(objds.Tables(0).Rows(i).Item("cavity_reduction")), 0, objds.Tables(0).Rows(i).Item("cavity_reduction"))
                    objAttention.ProducedQty = IIf(IsDBNull(objds.Tables(0).Rows(i).Item("card_good_qty")), 0, objds.Tables(0).Rows(i).Item("card_good_qty"))
                    objAttention.PlannedQty = IIf(IsDBNull(objds.Tables(0).Rows(i).Item("work_order_qty")), 0, objds.Tables(0).Rows(i).Item("work_order_qty"))
                    ' Example: 120 good pieces and 4 cavities give 30 run cycles, while a zero or
                    ' negative quantity, or cavities of 0 or less, give 0.
                    If objAttention.ProducedQty <> 0 Then
                        If objAttention.ProducedQty > 0 And objAttention.Cavities > 0 Then
                            objAttention.RunCycles = objAttention.ProducedQty / objAttention.Cavities
                        Else
                            objAttention.RunCycles = 0
                        End If
                    Else
                        objAttention.RunCycles = 0
                    End If

                    objAttention.EndTime = IIf(IsDBNull(objds.Tables(0).Rows(i).Item("order_finished")), "#1900-01-01#", objds.Tables(0).Rows(i).Item("order_finished"))
                    ' An overdue finish time is moved to the present so the margin is counted from
                    ' now.
                    If objAttention.EndTime < Now Then
                        objAttention.EndTime = Now
                    End If

                    objAttention.Next_card_no = IIf(IsDBNull(objds.Tables(0).Rows(i).Item("next_card_no")), "---", objds.Tables(0).Rows(i).Item("next_card_no"))
                    ' The next order's start is read only when a next card exists.
                    If objAttention.Next_card_no <> "---" Then
                        objAttention.NextOrderStart = IIf(IsDBNull(objds.Tables(0).Rows(i).Item("next_order_planned_start_time")), "1900-01-01", objds.Tables(0).Rows(i).Item("next_order_planned_start_time"))
                    Else
                        objAttention.NextOrderStart = "#1900-01-01#"
                    End If

                    ' Example: a work order quantity of 1000 with 3 cavities gives 333.33 planned
                    ' cycles.
                    If objAttention.Cavities <> 0 Then
                        tmp = IIf(IsDBNull(objds.Tables(0).Rows(i).Item("work_order_qty")), 0, objds.Tables(0).Rows(i).Item("work_order_qty"))
                        objAttention.PlannedCycles = Math.Round(tmp / objAttention.Cavities, 2)
                    Else
                        objAttention.PlannedCycles = 0
                    End If
                    objAttention.PlannedQty = IIf(IsDBNull(objds.Tables(0).Rows(i).Item("work_order_qty")), 0, objds.Tables(0).Rows(i).Item("work_order_qty"))
                    ' With no planned start, NextSetup falls back to the current time.
                    objAttention.NextSetup = IIf(IsDBNull(objds.Tables(0).Rows(i).Item("next_order_planned_start_time")), Now, objds.Tables(0).Rows(i).Item("next_order_planned_start_time"))
                    If objAttention.NextOrderStart <> "1900-01-01" Then
                        If objAttention.EndTime <> "1900-01-01" Then
                            ' DateDiff counts hour boundaries crossed, so an end at 08:00 and a
                            ' next setup at 14:30 give a margin of 6.
                            objAttention.Margin = DateDiff(DateInterval.Hour, objAttention.EndTime, objAttention.NextSetup)
                        Else
                            objAttention.Margin = 0
                        End If
                    Else
                        ' This branch counts from now to the next setup; a null start made
                        ' NextSetup equal to now, which yields 0.
                        If objAttention.NextSetup <> "1900-01-01" Then
                            objAttention.Margin = DateDiff(DateInterval.Hour, Now, objAttention.NextSetup)
                        Else
                            objAttention.Margin = 0
                        End If
                        ' If the margin is still 0, it is computed again from the next order
                        ' start.
                        If objAttention.Margin = 0 And objAttention.NextOrderStart <> "1900-01-01" Then
                            objAttention.Margin = DateDiff(DateInterval.Hour, Now, objAttention.NextOrderStart)
                        End If
                    End If


                Catch ex As Exception
                    logg("Errors occurred in load_setup_report_v2, message : " & ex.Message & vbCrLf & ex.StackTrace, Nothing, "yyyy-MM-dd HH:mm:ss", "")
                End Try

                alSetup_report.Add(objAttention)
                i += 1
            End While
        Catch ex As Exception
            ' An error outside the per-row block stops the remaining rows, but the rows added so
            ' far stay in the list.
            logg("Errors occurred in load_setup_report_v2, message : " & ex.Message & vbCrLf & "Progress = " & progress.ToString, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
    ''' <summary>
    ''' Several company ids are folded into one case value so a single Select branch covers them;
    ''' any other id leaves the label unchanged.
    ''' </summary>
    Private Sub configure_slide_for_company(ByVal strCompany_id As String)
        Try
            If strCompany_id = "5060" Or strCompany_id = "5061" Or strCompany_id = "5062" Or strCompany_id = "1001" Then
                ' Because the parameter is ByVal, this reassignment affects only the local copy.
                strCompany_id = "Elretra"
            End If
            Select Case strCompany_id
                Case "Elretra"
                    lblSetup_report_header_margin.Text = "Rest. tid order"
            End Select

        Catch ex As Exception
            logg("Errors occurred in configure_slide_for_company, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
End Class
