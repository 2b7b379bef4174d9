' Loads a card's scrap history from the web service, copies each returned row into ten parallel
' scrap_hst_* arrays, and paints those arrays into the fixed grid of controls held in
' AlScrap_history_control. get_scrap_history and get_reporting_history are two loaders that differ
' in how they fetch the data and in the defaults they use for missing values. Both size every
' array to Rows.Count + 1 before filling it, then pass the row count to fill_scrap_history.
' fill_scrap_history reads all arrays by the same row index, so the arrays must be filled in step
' for each row. The strProgress codes put the last step reached into the logged error text.
Imports dratenex.FensavoJsonFunctions

Partial Public Class frmetouch
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Picks the card to query, fetches its history through the JSON call, converts the times of
    ''' the first table, then fills the arrays and the grid; the fetch and the fill each have their
    ''' own Try.
    ''' </summary>
    Private Sub get_scrap_history()

        Dim dsTmp As DataSet
        Dim i As Integer = 0
        Dim number_of_posts As Integer
        ' Set before each risky step so the catch log shows where processing stopped, e.g.
        ' "Progress : 3".
        Dim strProgress As String = ""

        Dim b_return As FensavoReturnData

        Try
            strProgress = "1"

            ' With a proxy configured, objws is rebuilt before the call.
            If BolProxy Then
                objws = webservicelocal_proxy()
            End If
            strProgress = "2"
            logg("get_scrap_history : strLast_card_no_selected : [" & strLast_card_no_selected & "]")

            strProgress = "3"
            ' By default the last selected card is queried; special function 124 switches to
            ' element 1 of r_prev_op_card_no, but only when that array exists.
            scrap_card = strLast_card_no_selected


            strProgress = "4"
            If special_function124_status = "active" Then
                strProgress = "5"
                If Not IsNothing(r_prev_op_card_no) Then
                    strProgress = "6"
                    scrap_card = r_prev_op_card_no(1)
                    strProgress = "7"
                End If
            End If

            ' Sends the get_scrap_history function with a single card_no value; Execute returns
            ' the call code and the payload.
            With New FensavoJsonSendData(Functions.get_scrap_history)

                .AddValue("card_no", scrap_card)

                b_return = .Execute()

            End With

            ' Only call_code 0 is treated as success; any other code leaves dsTmp as Nothing, and
            ' the fill below is then skipped.
            If b_return.call_code = 0 Then
                dsTmp = DirectCast(b_return.GetReturnValue(), DataSet)
            End If

            convertFromLocalToDBTime(dsTmp.Tables(0))

        Catch ex As Exception
            logg("Error get_scrap_history() 1), " & ex.Message & vbNewLine & "Progress : " & strProgress)
        End Try


        ' Runs apart from the fetch, so a DataSet that was received is still shown even if the
        ' time conversion above raised an error.
        Try
            strProgress = "8"
            If Not IsNothing(dsTmp) Then

                strProgress = "9"
                number_of_posts = dsTmp.Tables("object_scrap_history_view").Rows.Count

                strProgress = "10"
                ' ReDim n gives upper bound n, so each array has one element more than there are
                ' rows; with 3 rows, indexes 0..3 exist and index 3 stays at its default.
                ReDim scrap_hst_record_no(number_of_posts)
                ReDim scrap_hst_description(number_of_posts)
                ReDim scrap_hst_part_no(number_of_posts)
                ReDim scrap_hst_work_order_no(number_of_posts)
                ReDim scrap_hst_scrap_qty(number_of_posts)
                ReDim scrap_hst_card_no(number_of_posts)
                ReDim scrap_hst_trans_time(number_of_posts)
                ReDim scrap_hst_good_qty(number_of_posts)
                ReDim scrap_hst_employee(number_of_posts)
                ReDim scrap_hst_note(number_of_posts)

                strProgress = "11"
                ' dr itself is not read; the row is reached through the counter i, which is
                ' advanced at the end of each pass.
                For Each dr As DataRow In dsTmp.Tables("object_scrap_history_view").Rows

                    strProgress = "12"
                    scrap_hst_record_no(i) = dsTmp.Tables("object_scrap_history_view").Rows(i).Item("record_no")
                    If Not IsDBNull(dsTmp.Tables("object_scrap_history_view").Rows(i).Item("description")) Then
                        scrap_hst_description(i) = dsTmp.Tables("object_scrap_history_view").Rows(i).Item("description")
                    Else
                        scrap_hst_description(i) = ""
                    End If


                    strProgress = "13"
                    ' IIf evaluates both branches, so the raw value is always read; a null part or
                    ' work order number becomes "".
                    scrap_hst_part_no(i) = IIf(IsDBNull(dsTmp.Tables("object_scrap_history_view").Rows(i).Item("part_no")), "", dsTmp.Tables("object_scrap_history_view").Rows(i).Item("part_no"))

                    strProgress = "14"
                    scrap_hst_work_order_no(i) = IIf(IsDBNull(dsTmp.Tables("object_scrap_history_view").Rows(i).Item("work_order_no")), "", dsTmp.Tables("object_scrap_history_view").Rows(i).Item("work_order_no"))


                    strProgress = "15"
                    If Not IsDBNull(dsTmp.Tables("object_scrap_history_view").Rows(i).Item("scrap_qty")) Then
                        strProgress = "16"
                        ' Special function 179 rounds quantities: company "5092" to whole units,
                        ' others to one decimal, e.g. 2.46 gives 2 or 2.5; otherwise the raw value
                        ' is kept. Because IIf evaluates both branches, Math.Round runs even when
                        ' the raw value is chosen, which is why it sits inside the DBNull check.
                        If StrCompany_id = "5092" Then
                            strProgress = "17"
                            scrap_hst_scrap_qty(i) = IIf(special_function179_status = "active", Math.Round(dsTmp.Tables("object_scrap_history_view").Rows(i).Item("scrap_qty"), 0), dsTmp.Tables("object_scrap_history_view").Rows(i).Item("scrap_qty"))
                            strProgress = "18"
                        Else
                            strProgress = "19"
                            scrap_hst_scrap_qty(i) = IIf(special_function179_status = "active", Math.Round(dsTmp.Tables("object_scrap_history_view").Rows(i).Item("scrap_qty"), 1), dsTmp.Tables("object_scrap_history_view").Rows(i).Item("scrap_qty"))
                            strProgress = "20"
                        End If
                    Else
                        strProgress = "21"
                        scrap_hst_scrap_qty(i) = 0
                    End If

                    strProgress = "22"
                    ' card_no and trans_time have no DBNull check; a null here raises an error
                    ' logged with progress 22 or 23, and fill_scrap_history is not called for this
                    ' load.
                    scrap_hst_card_no(i) = dsTmp.Tables("object_scrap_history_view").Rows(i).Item("card_no")

                    strProgress = "23"
                    scrap_hst_trans_time(i) = dsTmp.Tables("object_scrap_history_view").Rows(i).Item("trans_time")

                    strProgress = "24"
                    If Not IsDBNull(dsTmp.Tables("object_scrap_history_view").Rows(i).Item("good_qty")) Then
                        strProgress = "25"
                        If StrCompany_id = "5092" Then
                            strProgress = "26"
                            scrap_hst_good_qty(i) = IIf(special_function179_status = "active", Math.Round(dsTmp.Tables("object_scrap_history_view").Rows(i).Item("good_qty"), 0), dsTmp.Tables("object_scrap_history_view").Rows(i).Item("good_qty"))

                        Else
                            strProgress = "27"
                            scrap_hst_good_qty(i) = IIf(special_function179_status = "active", Math.Round(dsTmp.Tables("object_scrap_history_view").Rows(i).Item("good_qty"), 1), dsTmp.Tables("object_scrap_history_view").Rows(i).Item("good_qty"))
                            strProgress = "28"
                        End If

                    Else
                        ' A null good quantity becomes 0 and is not rounded.
                        scrap_hst_good_qty(i) = 0

                    End If

                    strProgress = "29"
                    If Not IsDBNull(dsTmp.Tables("object_scrap_history_view").Rows(i).Item("employee")) Then
                        scrap_hst_employee(i) = dsTmp.Tables("object_scrap_history_view").Rows(i).Item("employee")
                    Else
                        scrap_hst_employee(i) = "-"
                    End If

                    strProgress = "30"
                    If Not IsDBNull(dsTmp.Tables("object_scrap_history_view").Rows(i).Item("note")) Then
                        scrap_hst_note(i) = dsTmp.Tables("object_scrap_history_view").Rows(i).Item("note")
                    Else
                        scrap_hst_note(i) = ""
                    End If

                    strProgress = "31"
                    i = i + 1
                Next

                ' Passes the real row count, not the array length; fill_scrap_history relies on
                ' the spare element at that index.
                fill_scrap_history(number_of_posts)

            End If

        Catch ex As Exception
            logg("Error get_scrap_history() 2), " & ex.Message & vbNewLine & "Progress [" & strProgress & "]")
        End Try
    End Sub

    ''' <summary>
    ''' Same array filling as get_scrap_history, but it fetches through the objws service method
    ''' with company, key, machine and the card at selected_running in r_next_card_no, applies no
    ''' rounding, and uses its own defaults for null fields. Its log lines carry the text
    ''' "get_scrap_history()".
    ''' </summary>
    Private Sub get_reporting_history()

        Dim ds1 As DataSet
        Dim i As Integer = 0
        Dim number_of_posts As Integer

        Try

            If BolProxy Then
                objws = webservicelocal_proxy()
            End If

            ' Any failure leaves ds1 as Nothing, and the arrays and grid are then left unchanged.
            ds1 = objws.fensavo_get_scrap_history_2_3_O(StrCompany_id, StrCompany_key, strMachine_id, r_next_card_no(selected_running))

        Catch ex As Exception
            logg("Error get_scrap_history(), " & ex.Message)
        End Try

        ' The arrays are resized as in get_scrap_history, to Rows.Count + 1 elements, so no
        ' record from an earlier load is left at index Rows.Count for fill_scrap_history.
        Try
            If Not IsNothing(ds1) Then
                number_of_posts = ds1.Tables("object_scrap_history_view").Rows.Count
                ReDim scrap_hst_record_no(number_of_posts)
                ReDim scrap_hst_description(number_of_posts)
                ReDim scrap_hst_part_no(number_of_posts)
                ReDim scrap_hst_work_order_no(number_of_posts)
                ReDim scrap_hst_scrap_qty(number_of_posts)
                ReDim scrap_hst_card_no(number_of_posts)
                ReDim scrap_hst_trans_time(number_of_posts)
                ReDim scrap_hst_good_qty(number_of_posts)
                ReDim scrap_hst_employee(number_of_posts)
                ReDim scrap_hst_note(number_of_posts)
                For Each dr As DataRow In ds1.Tables("object_scrap_history_view").Rows
                    scrap_hst_record_no(i) = ds1.Tables("object_scrap_history_view").Rows(i).Item("record_no")
                    If Not IsDBNull(ds1.Tables("object_scrap_history_view").Rows(i).Item("description")) Then
                        scrap_hst_description(i) = ds1.Tables("object_scrap_history_view").Rows(i).Item("description")
                    Else
                        scrap_hst_description(i) = ""
                    End If
                    ' Unlike get_scrap_history, a missing part or work order number is shown as
                    ' "-" rather than "".
                    If Not IsDBNull(ds1.Tables("object_scrap_history_view").Rows(i).Item("part_no")) Then
                        scrap_hst_part_no(i) = ds1.Tables("object_scrap_history_view").Rows(i).Item("part_no")
                    Else
                        scrap_hst_part_no(i) = "-"
                    End If
                    If Not IsDBNull(ds1.Tables("object_scrap_history_view").Rows(i).Item("work_order_no")) Then
                        scrap_hst_work_order_no(i) = ds1.Tables("object_scrap_history_view").Rows(i).Item("work_order_no")
                    Else
                        scrap_hst_work_order_no(i) = "-"
                    End If
                    If Not IsDBNull(ds1.Tables("object_scrap_history_view").Rows(i).Item("scrap_qty")) Then
                        scrap_hst_scrap_qty(i) = ds1.Tables("object_scrap_history_view").Rows(i).Item("scrap_qty")
                    Else
                        scrap_hst_scrap_qty(i) = 0
                    End If
                    ' Card number and time get defaults here, so a null row does not stop the
                    ' load: card 0 and the time text "1900-01-01".
                    If Not IsDBNull(ds1.Tables("object_scrap_history_view").Rows(i).Item("card_no")) Then
                        scrap_hst_card_no(i) = ds1.Tables("object_scrap_history_view").Rows(i).Item("card_no")
                    Else
                        scrap_hst_card_no(i) = 0
                    End If
                    If Not IsDBNull(ds1.Tables("object_scrap_history_view").Rows(i).Item("trans_time")) Then
                        scrap_hst_trans_time(i) = ds1.Tables("object_scrap_history_view").Rows(i).Item("trans_time")
                    Else
                        scrap_hst_trans_time(i) = "1900-01-01"
                    End If
                    If Not IsDBNull(ds1.Tables("object_scrap_history_view").Rows(i).Item("good_qty")) Then
                        scrap_hst_good_qty(i) = ds1.Tables("object_scrap_history_view").Rows(i).Item("good_qty")
                    Else
                        scrap_hst_good_qty(i) = 0
                    End If
                    If Not IsDBNull(ds1.Tables("object_scrap_history_view").Rows(i).Item("employee")) Then
                        scrap_hst_employee(i) = ds1.Tables("object_scrap_history_view").Rows(i).Item("employee")
                    Else
                        scrap_hst_employee(i) = "-"
                    End If
                    If Not IsDBNull(ds1.Tables("object_scrap_history_view").Rows(i).Item("note")) Then
                        scrap_hst_note(i) = ds1.Tables("object_scrap_history_view").Rows(i).Item("note")
                    Else
                        scrap_hst_note(i) = ""
                    End If
                    i = i + 1
                Next
                fill_scrap_history(number_of_posts)
            End If
        Catch ex As Exception
            logg("Error get_scrap_history(), " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Writes at most 14 rows into blocks of 14 controls, one block per column: block start 0 for
    ''' work order, 14 part, 28 time, 42 description, 56 scrap qty, 84 good qty, 98 employee, 112
    ''' and 126 note markers. Row r of a column goes to control start + r.
    ''' </summary>
    Private Sub fill_scrap_history(ByVal number_of_posts As Integer)
        Dim i As Integer
        Dim post_no As Integer = 0

        ' Caps the count at 13 so the highest row index, 13, still falls inside a 14-control
        ' block.
        If number_of_posts > 13 Then
            number_of_posts = 13
        End If

        Try
            'parameter combinations are 0, 14, 28, 42, 56, 70, 84, 98, 112, 126

            Dim max_i As Integer = 13 - (13 - number_of_posts)
            i = 0
            Do While i <= max_i
                AlScrap_history_control(i).text = scrap_hst_work_order_no(i)
                i += 1
            Loop

            ' Each later block uses the same bound, start + n; e.g. with n = 5 the part column
            ' writes controls 14..19.
            max_i = 14 + (27 - (27 - number_of_posts))
            i = 14
            Do While i <= max_i
                AlScrap_history_control(i).text = scrap_hst_part_no(post_no)
                post_no += 1
                i += 1
            Loop

            post_no = 0
            max_i = 28 + (41 - (41 - number_of_posts))
            i = 28
            Do While i <= max_i
                AlScrap_history_control(i).text = scrap_hst_trans_time(post_no)
                post_no += 1
                i += 1
            Loop

            post_no = 0
            max_i = 42 + (55 - (55 - number_of_posts))
            i = 42
            Do While i <= max_i
                AlScrap_history_control(i).text = scrap_hst_description(post_no)
                post_no += 1
                i += 1
            Loop

            post_no = 0
            max_i = 56 + (69 - (69 - number_of_posts))
            i = 56
            Do While i <= max_i
                ' Quantities are converted to Double and shown with at most two decimals.
                AlScrap_history_control(i).text = Math.Round(CDbl(scrap_hst_scrap_qty(post_no)), 2)
                post_no += 1
                i += 1
            Loop

            ' Controls 70..83 are not written with text; only the visibility step at the end
            ' touches them.
            post_no = 0
            max_i = 84 + (97 - (97 - number_of_posts))
            i = 84
            Do While i <= max_i
                AlScrap_history_control(i).Text = Math.Round(CDbl(scrap_hst_good_qty(post_no)), 2)
                post_no += 1
                i += 1
            Loop

            post_no = 0
            max_i = 98 + (111 - (111 - number_of_posts))
            i = 98
            Do While i <= max_i
                AlScrap_history_control(i).Text = scrap_hst_employee(post_no)
                post_no += 1
                i += 1
            Loop

            post_no = 0
            ' Controls 112.. and 126.. form a pair per row: the first is shown when the note is
            ' empty, the second when a note exists, each brought to the front over the other.
            Dim strMax_w As Integer = 112 + (125 - (125 - number_of_posts))
            i = 112
            Do While i <= strMax_w
                If scrap_hst_note(post_no) = "" Then
                    AlScrap_history_control(i).Visible = True
                    AlScrap_history_control(i).bringtofront()
                Else
                    AlScrap_history_control(i).Visible = False
                    AlScrap_history_control(i).sendtoback()
                End If
                post_no += 1
                i += 1
            Loop

            post_no = 0
            max_i = 126 + (139 - (139 - number_of_posts))
            i = 126
            Do While i <= max_i
                If scrap_hst_note(post_no) = "" Then
                    AlScrap_history_control(i).Visible = False
                    AlScrap_history_control(i).sendtoback()
                Else
                    AlScrap_history_control(i).Visible = True
                    AlScrap_history_control(i).bringtofront()
                End If
                post_no += 1
                i += 1
            Loop

            ' unclear what this part is about.
            Dim max As Integer
            ' max is 14 - n, so the block runs only when n > 0, and post_no becomes 69 + n. Trace:
            ' n = 5 gives max 9, post_no 74, showing controls 70..74; n = 13 gives 70..82. Since n
            ' is capped at 13, the limit of 83 is not reached.
            max = 13 - (number_of_posts - 1)

            If max < 14 Then

                post_no = 83 - max
                If post_no > 83 Then
                    post_no = 83
                End If
                For i = 70 To post_no
                    AlScrap_history_control(i).Visible = True
                Next
            End If

            ' Reset to 0 after each fill of the grid.
            intShow_first_scrap_history = 0
        Catch ex As Exception
            ' An error in any loop leaves the later columns with their previous contents.
            logg("Error fill_scrap_history(), " & ex.Message)
        End Try


    End Sub

End Class
