' Fills the overview counters and the twelve-row activity table on this form. fill_Overview_data
' picks one of three three-element count arrays by strDefaultGroupBy and paints two parallel sets
' of buttons, while fill_department_data does the same from arrDep alone. add_activities_controls
' must run first: it builds AlActivities_control as one flat list of 96 controls in eight blocks
' of twelve, which fill_activities and empty_activities address purely by index offset. Each
' method catches and logs its own exceptions, so a failure partway leaves the display partly
' updated.
Imports dratenex.fensavo_service
Imports dratenex.eltevik
Imports dratenex.theme1.myColors
Imports dratenex.theme2.myColors
Imports System.Web
Imports System.IO.File

Partial Public Class frmetouch
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Refreshes both button sets from the count array chosen by strDefaultGroupBy. UCase makes the
    ''' match case-insensitive, so "zon" selects the zone branch, and any other value, including an
    ''' empty one, falls to the department array. In every branch index 0 feeds the running buttons,
    ''' index 1 the suo buttons and index 2 the stop buttons.
    ''' </summary>
    Private Sub fill_Overview_data()
        Try
            Select Case UCase(strDefaultGroupBy)
                Case "ZON"
                    ' A button is colored only for a positive count, while zero or a negative
                    ' count turns it gray. For example, arrZone = {3, 0, 1} gives running green
                    ' "3", suo gray "0" and stop maroon "1".
                    If arrZone(0) > 0 Then
                        btnMachine_running.BackColor = Color.Green
                        btnEnter_first_p_machine_running.BackColor = Color.Green
                    Else
                        btnMachine_running.BackColor = Color.Gray
                        btnEnter_first_p_machine_running.BackColor = Color.Gray
                    End If
                    ' The numeric count is converted implicitly to the button's text, so the
                    ' button shows the count even when it is gray.
                    btnMachine_running.Text = arrZone(0)
                    btnEnter_first_p_machine_running.Text = arrZone(0)
                    If arrZone(1) > 0 Then
                        btnMachine_suo.BackColor = Color.Yellow
                        btnEnter_first_p_machine_suo.BackColor = Color.Yellow
                    Else
                        btnMachine_suo.BackColor = Color.Gray
                        btnEnter_first_p_machine_suo.BackColor = Color.Gray
                    End If
                    btnMachine_suo.Text = arrZone(1)
                    btnEnter_first_p_machine_suo.Text = arrZone(1)
                    If arrZone(2) > 0 Then
                        btnMachine_s.BackColor = Color.Maroon
                        btnEnter_first_p_machine_stop.BackColor = Color.Maroon
                    Else
                        btnMachine_s.BackColor = Color.Gray
                        btnEnter_first_p_machine_stop.BackColor = Color.Gray
                    End If
                    btnMachine_s.Text = arrZone(2)
                    btnEnter_first_p_machine_stop.Text = arrZone(2)
                ' Same colors and button pairs as the zone branch, only sourced from arrCategory.
                Case "KATEGORI"
                    If arrCategory(0) > 0 Then
                        btnMachine_running.BackColor = Color.Green
                        btnEnter_first_p_machine_running.BackColor = Color.Green
                    Else
                        btnMachine_running.BackColor = Color.Gray
                        btnEnter_first_p_machine_running.BackColor = Color.Gray
                    End If
                    btnMachine_running.Text = arrCategory(0)
                    btnEnter_first_p_machine_running.Text = arrCategory(0)
                    If arrCategory(1) > 0 Then
                        btnMachine_suo.BackColor = Color.Yellow
                        btnEnter_first_p_machine_suo.BackColor = Color.Yellow
                    Else
                        btnMachine_suo.BackColor = Color.Gray
                        btnEnter_first_p_machine_suo.BackColor = Color.Gray
                    End If
                    btnMachine_suo.Text = arrCategory(1)
                    btnEnter_first_p_machine_suo.Text = arrCategory(1)
                    If arrCategory(2) > 0 Then
                        btnMachine_s.BackColor = Color.Maroon
                        btnEnter_first_p_machine_stop.BackColor = Color.Maroon
                    Else
                        btnMachine_s.BackColor = Color.Gray
                        btnEnter_first_p_machine_stop.BackColor = Color.Gray
                    End If
                    btnMachine_s.Text = arrCategory(2)
                    btnEnter_first_p_machine_stop.Text = arrCategory(2)
                ' Fallback branch: reads arrDep exactly as fill_department_data does.
                Case Else
                    If arrDep(0) > 0 Then
                        btnMachine_running.BackColor = Color.Green
                        btnEnter_first_p_machine_running.BackColor = Color.Green
                    Else
                        btnMachine_running.BackColor = Color.Gray
                        btnEnter_first_p_machine_running.BackColor = Color.Gray
                    End If
                    btnMachine_running.Text = arrDep(0)
                    btnEnter_first_p_machine_running.Text = arrDep(0)
                    If arrDep(1) > 0 Then
                        btnMachine_suo.BackColor = Color.Yellow
                        btnEnter_first_p_machine_suo.BackColor = Color.Yellow
                    Else
                        btnMachine_suo.BackColor = Color.Gray
                        btnEnter_first_p_machine_suo.BackColor = Color.Gray
                    End If
                    btnMachine_suo.Text = arrDep(1)
                    btnEnter_first_p_machine_suo.Text = arrDep(1)
                    If arrDep(2) > 0 Then
                        btnMachine_s.BackColor = Color.Maroon
                        btnEnter_first_p_machine_stop.BackColor = Color.Maroon
                    Else
                        btnMachine_s.BackColor = Color.Gray
                        btnEnter_first_p_machine_stop.BackColor = Color.Gray
                    End If
                    btnMachine_s.Text = arrDep(2)
                    btnEnter_first_p_machine_stop.Text = arrDep(2)
            End Select
        Catch ex As Exception
            logg("Error fill_department_data(), " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Paints the same two button sets from arrDep no matter what strDefaultGroupBy holds, using
    ''' the same positive-or-gray rule and index order as fill_Overview_data.
    ''' </summary>
    Private Sub fill_department_data()
        Try
            'Overview 
            If arrDep(0) > 0 Then
                btnMachine_running.BackColor = Color.Green
                btnEnter_first_p_machine_running.BackColor = Color.Green
            Else
                btnMachine_running.BackColor = Color.Gray
                btnEnter_first_p_machine_running.BackColor = Color.Gray
            End If
            btnMachine_running.Text = arrDep(0)
            btnEnter_first_p_machine_running.Text = arrDep(0)
            If arrDep(1) > 0 Then
                btnMachine_suo.BackColor = Color.Yellow
                btnEnter_first_p_machine_suo.BackColor = Color.Yellow
            Else
                btnMachine_suo.BackColor = Color.Gray
                btnEnter_first_p_machine_suo.BackColor = Color.Gray
            End If
            btnMachine_suo.Text = arrDep(1)
            btnEnter_first_p_machine_suo.Text = arrDep(1)
            If arrDep(2) > 0 Then
                btnMachine_s.BackColor = Color.Maroon
                btnEnter_first_p_machine_stop.BackColor = Color.Maroon
            Else
                btnMachine_s.BackColor = Color.Gray
                btnEnter_first_p_machine_stop.BackColor = Color.Gray
            End If
            btnMachine_s.Text = arrDep(2)
            btnEnter_first_p_machine_stop.Text = arrDep(2)
        Catch ex As Exception
            logg("Error fill_department_data(), " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Writes up to twelve AlActivities entries into the label blocks, one row per entry. Every
    ''' block restarts j at 0, so row r of each column always shows AlActivities(r). Only the first
    ''' twelve entries are ever read, even when number_of_posts is larger.
    ''' </summary>
    Private Sub fill_activities(number_of_posts As Integer)
        Dim i As Integer
        Dim j As Integer = 0
        Dim post_count As Integer = 0

        Try
            Dim wcount As Integer
            ' wcount is the number of unused rows. With 5 posts, wcount = 7 and each block loop
            ' runs over its first five slots, for example 0 to 4 and 12 to 16. With 0 posts,
            ' wcount = 12 and every loop has an empty range, such as 0 to -1.
            If number_of_posts < 12 Then
                wcount = 12 - number_of_posts
            Else
                wcount = 0
            End If

            ' The machine block starts at index 0, so i serves as both the control index and the
            ' entry index here.
            For i = 0 To 11 - wcount
                AlActivities_control(i).text = AlActivities(i).Machine_id
            Next

            For i = 12 To 23 - wcount
                ' Colors is compared as exact lowercase text. Any other value leaves the ForeColor
                ' from an earlier fill, because empty_activities resets only the text of this
                ' block.
                If AlActivities(j).Colors = "black" Then
                    AlActivities_control(i).forecolor = Color.Black
                ElseIf AlActivities(j).Colors = "yellow" Then
                    AlActivities_control(i).forecolor = Color.Yellow
                ElseIf AlActivities(j).Colors = "red" Then
                    AlActivities_control(i).forecolor = Color.Red
                End If
                ' The time text is written after the color so the label shows the entry's Time in
                ' the color just chosen.
                AlActivities_control(i).text = AlActivities(j).Time
                j += 1
            Next

            j = 0
            ' Indexes 24 to 35 hold the planned quantity of each row.
            For i = 24 To 35 - wcount
                AlActivities_control(i).text = AlActivities(j).Planned_quantity
                j += 1
            Next

            j = 0
            ' Indexes 36 to 47 hold the remaining quantity of each row.
            For i = 36 To 47 - wcount
                AlActivities_control(i).text = AlActivities(j).Rest_quantity
                j += 1
            Next

            j = 0
            For i = 48 To 59 - wcount
                ' A Rest_time of exactly 9999 is shown as "?" and every other value as its number.
                If AlActivities(j).Rest_time = 9999 Then
                    AlActivities_control(i).Text = "?"
                Else
                    AlActivities_control(i).Text = AlActivities(j).Rest_time
                End If
                j += 1
            Next

            j = 0
            ' Indexes 60 to 71 show the work order and the part number joined by " / ".
            For i = 60 To 71 - wcount
                AlActivities_control(i).text = AlActivities(j).Work_order_no & " / " & AlActivities(j).Part_no
                j += 1
            Next

            j = 0
            For i = 72 To 83 - wcount
                ' Only a Status of exactly "R" colors the status control green; anything else,
                ' including an empty value, turns it red.
                If AlActivities(j).Status = "R" Then
                    AlActivities_control(i).BackColor = Color.Green
                Else
                    AlActivities_control(i).BackColor = Color.Red
                End If
                j += 1
            Next

            ' post_count counts empty rows again and goes negative past twelve posts. The visible
            ' panel range ends at 95 - post_count: 5 posts gives 84 to 88, 12 posts gives 84 to
            ' 95, and 20 posts gives 103, capped at 95. With 0 posts the If skips the block
            ' entirely.
            post_count = 12 - number_of_posts

            If post_count < 12 Then
                j = 95 - post_count
                If j > 95 Then j = 95

                ' Panels are only ever switched on here. Hiding the unused ones depends on
                ' empty_activities having run before this call.
                For i = 84 To j
                    AlActivities_control(i).Visible = True
                Next
            End If
        Catch ex As Exception
            logg("Error fill_activities(), " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Resets all 96 slots regardless of how many rows were filled. It clears the text of the six
    ''' label blocks, sets the status block to gray and hides all twelve panels. Running it before
    ''' fill_activities keeps rows beyond the new count from showing earlier values, because
    ''' fill_activities writes only the rows it fills.
    ''' </summary>
    Private Sub empty_activities()
        Dim i As Integer
        Try
            For i = 0 To 11
                AlActivities_control(i).text = ""
            Next

            For i = 12 To 23
                AlActivities_control(i).text = ""
            Next

            For i = 24 To 35
                AlActivities_control(i).text = ""
            Next

            For i = 36 To 47
                AlActivities_control(i).text = ""
            Next

            For i = 48 To 59
                AlActivities_control(i).text = ""
            Next

            For i = 60 To 71
                AlActivities_control(i).text = ""
            Next

            ' The status block is reset by color, not text, matching how fill_activities marks it.
            For i = 72 To 83
                AlActivities_control(i).BackColor = Color.Gray
            Next

            ' Hiding every panel here lets fill_activities show exactly as many panels as there
            ' are posts.
            For i = 84 To 95
                AlActivities_control(i).visible = False
            Next
        Catch ex As Exception
            logg("Error empty_activities(), " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Builds the index layout that the other activity methods rely on. The order of the Add calls
    ''' fixes it: eight blocks of twelve, with row n of each block being its control number n.
    ''' Because Add appends, the offsets used elsewhere assume the list is empty before this call.
    ''' </summary>
    Private Sub add_activities_controls()
        Try
            ' Indexes 0 to 11 hold the machine labels.
            AlActivities_control.Add(lblAct_machine1)
            AlActivities_control.Add(lblAct_machine2)
            AlActivities_control.Add(lblAct_machine3)
            AlActivities_control.Add(lblAct_machine4)
            AlActivities_control.Add(lblAct_machine5)
            AlActivities_control.Add(lblAct_machine6)
            AlActivities_control.Add(lblAct_machine7)
            AlActivities_control.Add(lblAct_machine8)
            AlActivities_control.Add(lblAct_machine9)
            AlActivities_control.Add(lblAct_machine10)
            AlActivities_control.Add(lblAct_machine11)
            AlActivities_control.Add(lblAct_machine12)

            ' Indexes 12 to 23 hold the time labels, whose ForeColor fill_activities sets from
            ' Colors.
            AlActivities_control.Add(lblAct_time1)
            AlActivities_control.Add(lblAct_time2)
            AlActivities_control.Add(lblAct_time3)
            AlActivities_control.Add(lblAct_time4)
            AlActivities_control.Add(lblAct_time5)
            AlActivities_control.Add(lblAct_time6)
            AlActivities_control.Add(lblAct_time7)
            AlActivities_control.Add(lblAct_time8)
            AlActivities_control.Add(lblAct_time9)
            AlActivities_control.Add(lblAct_time10)
            AlActivities_control.Add(lblAct_time11)
            AlActivities_control.Add(lblAct_time12)

            ' Indexes 24 to 35 hold the planned quantity labels.
            AlActivities_control.Add(lblAct_planned_quantity1)
            AlActivities_control.Add(lblAct_planned_quantity2)
            AlActivities_control.Add(lblAct_planned_quantity3)
            AlActivities_control.Add(lblAct_planned_quantity4)
            AlActivities_control.Add(lblAct_planned_quantity5)
            AlActivities_control.Add(lblAct_planned_quantity6)
            AlActivities_control.Add(lblAct_planned_quantity7)
            AlActivities_control.Add(lblAct_planned_quantity8)
            AlActivities_control.Add(lblAct_planned_quantity9)
            AlActivities_control.Add(lblAct_planned_quantity10)
            AlActivities_control.Add(lblAct_planned_quantity11)
            AlActivities_control.Add(lblAct_planned_quantity12)

            ' Indexes 36 to 47 hold the remaining quantity labels.
            AlActivities_control.Add(lblAct_rest_quantity1)
            AlActivities_control.Add(lblAct_rest_quantity2)
            AlActivities_control.Add(lblAct_rest_quantity3)
            AlActivities_control.Add(lblAct_rest_quantity4)
            AlActivities_control.Add(lblAct_rest_quantity5)
            AlActivities_control.Add(lblAct_rest_quantity6)
            AlActivities_control.Add(lblAct_rest_quantity7)
            AlActivities_control.Add(lblAct_rest_quantity8)
            AlActivities_control.Add(lblAct_rest_quantity9)
            AlActivities_control.Add(lblAct_rest_quantity10)
            AlActivities_control.Add(lblAct_rest_quantity11)
            AlActivities_control.Add(lblAct_rest_quantity12)

            ' Indexes 48 to 59 hold the remaining time labels, where the value 9999 is shown as
            ' "?".
            AlActivities_control.Add(lblAct_rest_time1)
            AlActivities_control.Add(lblAct_rest_time2)
            AlActivities_control.Add(lblAct_rest_time3)
            AlActivities_control.Add(lblAct_rest_time4)
            AlActivities_control.Add(lblAct_rest_time5)
            AlActivities_control.Add(lblAct_rest_time6)
            AlActivities_control.Add(lblAct_rest_time7)
            AlActivities_control.Add(lblAct_rest_time8)
            AlActivities_control.Add(lblAct_rest_time9)
            AlActivities_control.Add(lblAct_rest_time10)
            AlActivities_control.Add(lblAct_rest_time11)
            AlActivities_control.Add(lblAct_rest_time12)

            ' Indexes 60 to 71 hold the labels that show work order and part number.
            AlActivities_control.Add(lblAct_TO_article1)
            AlActivities_control.Add(lblAct_TO_article2)
            AlActivities_control.Add(lblAct_TO_article3)
            AlActivities_control.Add(lblAct_TO_article4)
            AlActivities_control.Add(lblAct_TO_article5)
            AlActivities_control.Add(lblAct_TO_article6)
            AlActivities_control.Add(lblAct_TO_article7)
            AlActivities_control.Add(lblAct_TO_article8)
            AlActivities_control.Add(lblAct_TO_article9)
            AlActivities_control.Add(lblAct_TO_article10)
            AlActivities_control.Add(lblAct_TO_article11)
            AlActivities_control.Add(lblAct_TO_article12)

            ' Indexes 72 to 83 hold the status controls, colored by BackColor and not by text.
            AlActivities_control.Add(imgAct_status1)
            AlActivities_control.Add(imgAct_status2)
            AlActivities_control.Add(imgAct_status3)
            AlActivities_control.Add(imgAct_status4)
            AlActivities_control.Add(imgAct_status5)
            AlActivities_control.Add(imgAct_status6)
            AlActivities_control.Add(imgAct_status7)
            AlActivities_control.Add(imgAct_status8)
            AlActivities_control.Add(imgAct_status9)
            AlActivities_control.Add(imgAct_status10)
            AlActivities_control.Add(imgAct_status11)
            AlActivities_control.Add(imgAct_status12)

            ' Indexes 84 to 95 hold the row panels, toggled only through Visible.
            AlActivities_control.Add(act_panel1)
            AlActivities_control.Add(act_panel2)
            AlActivities_control.Add(act_panel3)
            AlActivities_control.Add(act_panel4)
            AlActivities_control.Add(act_panel5)
            AlActivities_control.Add(act_panel6)
            AlActivities_control.Add(act_panel7)
            AlActivities_control.Add(act_panel8)
            AlActivities_control.Add(act_panel9)
            AlActivities_control.Add(act_panel10)
            AlActivities_control.Add(act_panel11)
            AlActivities_control.Add(act_panel12)

        Catch ex As Exception
            logg("Error add_activities_controls(), " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
End Class
