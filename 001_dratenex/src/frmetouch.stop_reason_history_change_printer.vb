' Loads one machine's stop-reason history from the web service, copies each row into a set of
' parallel stop_reason_* arrays, and shows up to fourteen of those rows in a fixed grid of 112
' form controls. AlStop_reason_history_control links the parts: add_stop_reason_history_controls
' fills it in eight blocks of fourteen, and fill_stop_reason_history and empty_stop_reason_history
' reach each block by index range. The arrays are sized and filled by
' get_extended_stop_reason_history, read by fill_stop_reason_history and erased by
' empty_stop_reason_history, so the controls must be registered before any fill or empty runs. The
' printer handlers share bolGreen_printer: the tab buttons set it and load lstPrinters, and the
' change button applies the chosen printer to that colour.
Imports System.Math
Imports DevExpress.DXperience
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Views.BandedGrid
Imports DevExpress.XtraEditors

Partial Public Class frmetouch
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Fetches the history for modShared.strMachine_id over the given interval and loads it into
    ''' the arrays. When bolFill_history is True it also paints the grid; otherwise only the arrays
    ''' and dsStop_reason change.
    ''' </summary>
    Private Sub get_extended_stop_reason_history(ByVal bolFill_history As Boolean, ByVal interval As stop_reason_history_alternative_interval)
        Dim dsh As DataSet
        Dim i As Integer = 0
        Dim elapsed_time As Double
        Try
            ' In proxy mode the shared service object is replaced before the call, so this call
            ' and every later call through modShared.objws use the proxy.
            If modShared.BolProxy Then
                modShared.objws = webservicelocal_proxy()
            End If

            ' If this call throws, dsh stays Nothing and the second Try block skips all array
            ' work, so the arrays keep their previous contents.
            dsh = objws.fensavo_get_extended_stop_reason_history_alt_interval_16_1_12(modShared.StrCompany_id, modShared.StrCompany_key, modShared.strMachine_id, interval)
            ' Short stops are removed before the set is stored, so dsStop_reason and the arrays
            ' both hold only the stops that are kept.
            If dsh IsNot Nothing AndAlso Not bolShow_short_stops Then remove_short_stops(dsh)
            dsStop_reason = dsh
        Catch ex As Exception
            logg("Error get_stop_reason_histroy(), " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try

        Try
            If dsh IsNot Nothing Then
                Dim numberOfRows As Integer
                numberOfRows = dsh.Tables("object_stop_reason_history").Rows.Count
                ' With zero rows Upper_Index is -1. Each ReDim then gives an empty array, the loop
                ' does not run, and fill_stop_reason_history receives 0.
                Dim Upper_Index As Integer = numberOfRows - 1
                ' ReDim without Preserve discards the old values, so each array holds only this
                ' load's rows. Any entry the loop does not set stays at its default.
                ReDim stop_reason_hst_start(Upper_Index)
                ReDim stop_reason_hst_machine(Upper_Index)
                ReDim stop_reason_hst_stopp(Upper_Index)
                ReDim stop_reason_hst_time(Upper_Index)
                ReDim stop_reason_hst_stop_reason(Upper_Index)
                ReDim stop_reason_stop(Upper_Index)
                ReDim stop_reason_stop_code(Upper_Index)
                ReDim stop_reason_note(Upper_Index)
                ReDim stop_reason_hst_machine_desc(Upper_Index)
                ReDim stop_reason_hst_stopp_duration_formatted(Upper_Index)

                ' The loop body reads rows through the counter i, not through row. i must rise by
                ' one on each pass to stay in step with the enumeration.
                For Each row As DataRow In dsh.Tables("object_stop_reason_history").Rows
                    stop_reason_hst_stopp(i) = CDate(dsh.Tables("object_stop_reason_history").Rows(i)("maxtime"))

                    'Tid innan ett långt stopp pga ej statusändring, kan endast bestå av STOP-tid
                    If Not IsDBNull(dsh.Tables("object_stop_reason_history").Rows(i)("start_stop_time")) Then
                        elapsed_time = CDbl(dsh.Tables("object_stop_reason_history").Rows(i)("start_stop_time"))
                    Else
                        elapsed_time = 0
                    End If
                    ' The start is moved back by start_stop_time seconds. For example, a mintime
                    ' of 10:00:00 with start_stop_time 90 gives a start of 09:58:30, and a null
                    ' value leaves mintime unchanged.
                    stop_reason_hst_start(i) = DateAdd(DateInterval.Second, -1 * elapsed_time, CDate(dsh.Tables("object_stop_reason_history").Rows(i)("mintime")))

                    ' Converts seconds to hours rounded to two places. For example, 5400 becomes
                    ' 1.5 and 100 becomes 0.03. The value is not checked for DBNull.
                    elapsed_time = Math.Round(dsh.Tables("object_stop_reason_history").Rows(i)("tot_stop_time") / (60 * 60), 2)
                    stop_reason_hst_time(i) = elapsed_time
                    If Not IsDBNull(dsh.Tables("object_stop_reason_history").Rows(i)("stop_description")) Then
                        stop_reason_hst_stop_reason(i) = CStr(dsh.Tables("object_stop_reason_history").Rows(i)("stop_description"))
                    Else
                        stop_reason_hst_stop_reason(i) = "-"
                    End If
                    ' machine_id and stop_reason are converted without a DBNull check. A null in
                    ' either throws, the Catch below logs it, later rows keep their defaults, and
                    ' the grid is not filled.
                    stop_reason_hst_machine(i) = CStr(dsh.Tables("object_stop_reason_history").Rows(i)("machine_id"))
                    stop_reason_stop_code(i) = CStr(dsh.Tables("object_stop_reason_history").Rows(i)("stop_reason"))

                    If Not IsDBNull(dsh.Tables("object_stop_reason_history").Rows(i)("stop")) Then
                        ' Assigned without an explicit conversion, so the element type of
                        ' stop_reason_stop decides how the value is stored.
                        stop_reason_stop(i) = dsh.Tables("object_stop_reason_history").Rows(i)("stop")
                    Else
                        stop_reason_stop(i) = 0
                    End If

                    If Not IsDBNull(dsh.Tables("object_stop_reason_history").Rows(i)("note")) Then
                        stop_reason_note(i) = CStr(dsh.Tables("object_stop_reason_history").Rows(i)("note"))
                    Else
                        stop_reason_note(i) = ""
                    End If

                    If Not IsDBNull(dsh.Tables("object_stop_reason_history").Rows(i)("object_description")) Then
                        stop_reason_hst_machine_desc(i) = CStr(dsh.Tables("object_stop_reason_history").Rows(i)("object_description"))
                    Else
                        stop_reason_hst_machine_desc(i) = ""
                    End If

                    ' Special function 117 shows the duration as the back-end formats it.
                    If special_function117_status = "active" AndAlso Not IsDBNull(dsh.Tables("object_stop_reason_history").Rows(i)("tot_stop_time_formatted")) Then
                        ' If function 117 is active but the value is null, the entry stays
                        ' Nothing, and fill_stop_reason_history writes that Nothing into the
                        ' duration label.
                        stop_reason_hst_stopp_duration_formatted(i) = CStr(dsh.Tables("object_stop_reason_history").Rows(i)("tot_stop_time_formatted"))
                    End If

                    i = i + 1
                Next

                If bolFill_history Then
                    ' Receives the full row count. The fill shows at most the first fourteen rows.
                    Call fill_stop_reason_history(numberOfRows)
                    Call navigate_stop_reason_history(False, False, False, False)
                End If
            End If

        Catch ex As Exception
            logg("Error get_stop_reason_history(), " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Deletes every row of the first table whose tot_stop_time is under 300 seconds. The caller
    ''' later reads the history table by name, so the filter reaches it only when that table is
    ''' first in the set.
    ''' </summary>
    Private Sub remove_short_stops(ByRef ds As DataSet)
        Try
            For Each row As DataRow In ds.Tables(0).Rows
                ' tot_stop_time is in seconds. For example, a 240-second stop is deleted, while
                ' one of exactly 300 seconds is kept.
                If row("tot_stop_time") < 5 * 60 Then 'tom ej med
                    row.Delete()
                End If
            Next

            ' Committing the changes drops the rows marked as deleted, so the caller's Rows.Count
            ' and index loop see only the kept rows.
            ds.AcceptChanges()

        Catch ex As Exception
            logg("Errors occurred in remove_short_stops, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Writes the first min(number_of_posts, 14) array entries into each block of fourteen
    ''' controls. Controls past the last filled row are not written or hidden here, so any stale
    ''' rows are cleared only if empty_stop_reason_history runs first.
    ''' </summary>
    Private Sub fill_stop_reason_history(number_of_posts As Integer)
        Dim numberOfPosts_int As Integer = 0
        Dim i As Integer
        Dim upper_i As Integer

        Try
            Dim padding As Integer
            ' padding is the number of unused grid rows. For example, 5 posts give padding 9, and
            ' 14 or more give 0.
            If number_of_posts < 14 Then
                padding = 14 - number_of_posts
            Else
                padding = 0
            End If

            'Machines
            i = 0
            numberOfPosts_int = 0
            ' Each block's last index is its base + 13 - padding. For example, 5 posts fill
            ' controls 0 to 4, and 0 posts leave every loop empty.
            upper_i = 13 - padding
            Do While i <= upper_i
                ' With function 36 active the machine column shows object_description; otherwise
                ' it shows machine_id.
                If special_function36_status = "active" Then
                    'Fyll form med data från vektor
                    AlStop_reason_history_control(i).text = stop_reason_hst_machine_desc(numberOfPosts_int)
                Else
                    AlStop_reason_history_control(i).text = stop_reason_hst_machine(numberOfPosts_int)
                End If

                numberOfPosts_int += 1
                i += 1
            Loop

            'Start time
            numberOfPosts_int = 0
            upper_i = 27 - padding
            i = 14
            Do While i <= upper_i
                ' The Date is turned into label text with the current culture's date and time
                ' format.
                AlStop_reason_history_control(i).text = stop_reason_hst_start(numberOfPosts_int)
                numberOfPosts_int += 1
                i += 1
            Loop

            'Stop time
            numberOfPosts_int = 0
            upper_i = 41 - padding
            i = 28
            Do While i <= upper_i
                AlStop_reason_history_control(i).text = stop_reason_hst_stopp(numberOfPosts_int)
                numberOfPosts_int += 1
                i += 1
            Loop

            'Stop duration
            numberOfPosts_int = 0
            upper_i = 55 - padding
            i = 42
            Do While i <= upper_i
                ' With function 117 active the back-end string is shown; otherwise the hours
                ' value, for example 1.5.
                If special_function117_status = "active" Then
                    AlStop_reason_history_control(i).text = stop_reason_hst_stopp_duration_formatted(numberOfPosts_int)
                Else
                    AlStop_reason_history_control(i).text = stop_reason_hst_time(numberOfPosts_int)
                End If
                numberOfPosts_int += 1
                i += 1
            Loop

            'Stop reason
            numberOfPosts_int = 0
            upper_i = 69 - padding
            i = 56
            Do While i <= upper_i
                ' Any non-empty note, including the value "@!", makes the label top-aligned with a
                ' smaller font and puts the note on a second line under the reason.
                If stop_reason_note(numberOfPosts_int) <> "" Then
                    AlStop_reason_history_control(i).textalign = ContentAlignment.TopLeft
                    AlStop_reason_history_control(i).font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular)
                    AlStop_reason_history_control(i).text = Trim(stop_reason_hst_stop_reason(numberOfPosts_int)) & vbCrLf & Trim(stop_reason_note(numberOfPosts_int))
                Else
                    AlStop_reason_history_control(i).textalign = ContentAlignment.MiddleLeft
                    AlStop_reason_history_control(i).font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular)

                    AlStop_reason_history_control(i).text = Trim(stop_reason_hst_stop_reason(numberOfPosts_int))
                End If
                ' Reason labels are made visible row by row here, because
                ' empty_stop_reason_history hides all fourteen.
                AlStop_reason_history_control(i).visible = True
                AlStop_reason_history_control(i).refresh()
                numberOfPosts_int += 1
                i += 1
            Loop

            ' Lets the form handle pending messages, such as repainting the reason labels, before
            ' the note pictures are set. Other queued events can run at this point too.
            Application.DoEvents()

            numberOfPosts_int = 0
            'Add note
            numberOfPosts_int = 0
            upper_i = 97 - padding
            i = 84
            Do While i <= upper_i
                If bolShow_notes Then
                    ' Controls 84 to 97 show only for rows whose note is neither "@!" nor empty.
                    ' When notes are off, both picture sets are hidden.
                    If stop_reason_note(numberOfPosts_int) <> "@!" And stop_reason_note(numberOfPosts_int) <> "" Then
                        AlStop_reason_history_control(i).Visible = True
                        AlStop_reason_history_control(i).bringtofront()
                    Else
                        AlStop_reason_history_control(i).Visible = False
                        AlStop_reason_history_control(i).sendtoback()
                    End If
                Else
                    AlStop_reason_history_control(i).Visible = False
                    AlStop_reason_history_control(i).sendtoback()
                End If

                numberOfPosts_int += 1
                i += 1
            Loop

            'Add note
            numberOfPosts_int = 0
            upper_i = 111 - padding
            i = 98
            Do While i <= upper_i
                If bolShow_notes Then
                    ' This test is the reverse of the one for controls 84 to 97, so with notes on
                    ' each filled row shows exactly one of its two pictures. BringToFront and
                    ' SendToBack set which picture is on top.
                    If stop_reason_note(numberOfPosts_int) = "@!" Or stop_reason_note(numberOfPosts_int) = "" Or stop_reason_note(numberOfPosts_int) Is Nothing Then
                        AlStop_reason_history_control(i).Visible = True
                        AlStop_reason_history_control(i).bringtofront()
                    Else
                        AlStop_reason_history_control(i).Visible = False
                        AlStop_reason_history_control(i).sendtoback()
                    End If
                Else
                    AlStop_reason_history_control(i).Visible = False
                    AlStop_reason_history_control(i).sendtoback()
                End If

                numberOfPosts_int += 1
                i += 1
            Loop

            ' Panels 70 to 69+n are shown. For example, 5 posts give newNumberOfPosts 9, so
            ' upper_i is 74. With 0 posts newNumberOfPosts is 14 and no panel is shown.
            Dim newNumberOfPosts As Integer = 14 - number_of_posts

            If newNumberOfPosts < 14 Then
                upper_i = 83 - newNumberOfPosts

                ' More than 14 posts make newNumberOfPosts negative. For example, 20 posts give
                ' 89, which is clamped to 83, the last panel.
                If upper_i > 83 Then upper_i = 83

                For i = 70 To upper_i
                    AlStop_reason_history_control(i).Visible = True
                Next
            End If

        Catch ex As exception
            logg("Error fill_stop_reason_history(), " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub



    ''' <summary>
    ''' Resets the grid: hides the reason labels, panels and note pictures, clears the text of the
    ''' first four columns and erases most of the data arrays.
    ''' </summary>
    Private Sub empty_stop_reason_history()
        Dim i As Integer
        Try

            ' Reason labels are hidden instead of cleared, and fill_stop_reason_history shows them
            ' again for the rows it writes.
            For i = 56 To 69
                AlStop_reason_history_control(i).visible = False
            Next

            'Nolla vektorerna
            Erase stop_reason_hst_start
            ' stop_reason_hst_machine, stop_reason_hst_machine_desc and
            ' stop_reason_hst_stopp_duration_formatted are left as they are. The next load
            ' re-dimensions all of them.
            Erase stop_reason_hst_stopp
            Erase stop_reason_hst_time
            Erase stop_reason_hst_stop_reason
            Erase stop_reason_stop
            Erase stop_reason_stop_code
            Erase stop_reason_note

            'Machines
            For i = 0 To 13
                AlStop_reason_history_control(i).text = ""
            Next

            'Start time
            For i = 14 To 27
                AlStop_reason_history_control(i).text = ""
            Next

            'Stop time
            For i = 28 To 41
                AlStop_reason_history_control(i).text = ""
            Next

            'Stop duration
            For i = 42 To 55
                AlStop_reason_history_control(i).text = ""
            Next

            ' Hides the reason panels and the note pictures. Fill shows them again only
            ' for rows that have data.
            For i = 70 To 83
                AlStop_reason_history_control(i).Visible = False
            Next

            For i = 84 To 97
                AlStop_reason_history_control(i).Visible = False
            Next

            For i = 98 To 111
                AlStop_reason_history_control(i).Visible = False
            Next

        Catch ex As exception
            ' The log line holds the index reached and the list's count, which shows when the list
            ' holds fewer than the 112 controls the loops expect.
            logg("Error empty_stop_reason_history(), " & ex.Message & ", i = " & i.ToString & ", AlStop_reason_history_control.Count = " & AlStop_reason_history_control.Count, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
    ''' <summary>
    ''' Registers the grid controls in a fixed order that all index ranges in this class rely on:
    ''' machine 0-13, start 14-27, stop 28-41, duration 42-55, reason 56-69, panels 70-83, note
    ''' pictures 84-97 and 98-111. Reordering these lines moves every block.
    ''' </summary>
    Private Sub add_stop_reason_history_controls()
        Try
            'Stop reason history
            AlStop_reason_history_control.Add(lblStop_reason_hst_machine1)
            AlStop_reason_history_control.Add(lblStop_reason_hst_machine2)
            AlStop_reason_history_control.Add(lblStop_reason_hst_machine3)
            AlStop_reason_history_control.Add(lblStop_reason_hst_machine4)
            AlStop_reason_history_control.Add(lblStop_reason_hst_machine5)
            AlStop_reason_history_control.Add(lblStop_reason_hst_machine6)
            AlStop_reason_history_control.Add(lblStop_reason_hst_machine7)
            AlStop_reason_history_control.Add(lblStop_reason_hst_machine8)
            AlStop_reason_history_control.Add(lblStop_reason_hst_machine9)
            AlStop_reason_history_control.Add(lblStop_reason_hst_machine10)
            AlStop_reason_history_control.Add(lblStop_reason_hst_machine11)
            AlStop_reason_history_control.Add(lblStop_reason_hst_machine12)
            AlStop_reason_history_control.Add(lblStop_reason_hst_machine13)
            AlStop_reason_history_control.Add(lblStop_reason_hst_machine14)

            AlStop_reason_history_control.Add(lblStop_reason_hst_start1)
            AlStop_reason_history_control.Add(lblStop_reason_hst_start2)
            AlStop_reason_history_control.Add(lblStop_reason_hst_start3)
            AlStop_reason_history_control.Add(lblStop_reason_hst_start4)
            AlStop_reason_history_control.Add(lblStop_reason_hst_start5)
            AlStop_reason_history_control.Add(lblStop_reason_hst_start6)
            AlStop_reason_history_control.Add(lblStop_reason_hst_start7)
            AlStop_reason_history_control.Add(lblStop_reason_hst_start8)
            AlStop_reason_history_control.Add(lblStop_reason_hst_start9)
            AlStop_reason_history_control.Add(lblStop_reason_hst_start10)
            AlStop_reason_history_control.Add(lblStop_reason_hst_start11)
            AlStop_reason_history_control.Add(lblStop_reason_hst_start12)
            AlStop_reason_history_control.Add(lblStop_reason_hst_start13)
            AlStop_reason_history_control.Add(lblStop_reason_hst_start14)

            AlStop_reason_history_control.Add(lblStop_reason_hst_stopp1)
            AlStop_reason_history_control.Add(lblStop_reason_hst_stopp2)
            AlStop_reason_history_control.Add(lblStop_reason_hst_stopp3)
            AlStop_reason_history_control.Add(lblStop_reason_hst_stopp4)
            AlStop_reason_history_control.Add(lblStop_reason_hst_stopp5)
            AlStop_reason_history_control.Add(lblStop_reason_hst_stopp6)
            AlStop_reason_history_control.Add(lblStop_reason_hst_stopp7)
            AlStop_reason_history_control.Add(lblStop_reason_hst_stopp8)
            AlStop_reason_history_control.Add(lblStop_reason_hst_stopp9)
            AlStop_reason_history_control.Add(lblStop_reason_hst_stopp10)
            AlStop_reason_history_control.Add(lblStop_reason_hst_stopp11)
            AlStop_reason_history_control.Add(lblStop_reason_hst_stopp12)
            AlStop_reason_history_control.Add(lblStop_reason_hst_stopp13)
            AlStop_reason_history_control.Add(lblStop_reason_hst_stopp14)

            AlStop_reason_history_control.Add(lblStop_reason_hst_time1)
            AlStop_reason_history_control.Add(lblStop_reason_hst_time2)
            AlStop_reason_history_control.Add(lblStop_reason_hst_time3)
            AlStop_reason_history_control.Add(lblStop_reason_hst_time4)
            AlStop_reason_history_control.Add(lblStop_reason_hst_time5)
            AlStop_reason_history_control.Add(lblStop_reason_hst_time6)
            AlStop_reason_history_control.Add(lblStop_reason_hst_time7)
            AlStop_reason_history_control.Add(lblStop_reason_hst_time8)
            AlStop_reason_history_control.Add(lblStop_reason_hst_time9)
            AlStop_reason_history_control.Add(lblStop_reason_hst_time10)
            AlStop_reason_history_control.Add(lblStop_reason_hst_time11)
            AlStop_reason_history_control.Add(lblStop_reason_hst_time12)
            AlStop_reason_history_control.Add(lblStop_reason_hst_time13)
            AlStop_reason_history_control.Add(lblStop_reason_hst_time14)

            AlStop_reason_history_control.Add(lblStop_reason_hst_stop_reason1)
            AlStop_reason_history_control.Add(lblStop_reason_hst_stop_reason2)
            AlStop_reason_history_control.Add(lblStop_reason_hst_stop_reason3)
            AlStop_reason_history_control.Add(lblStop_reason_hst_stop_reason4)
            AlStop_reason_history_control.Add(lblStop_reason_hst_stop_reason5)
            AlStop_reason_history_control.Add(lblStop_reason_hst_stop_reason6)
            AlStop_reason_history_control.Add(lblStop_reason_hst_stop_reason7)
            AlStop_reason_history_control.Add(lblStop_reason_hst_stop_reason8)
            AlStop_reason_history_control.Add(lblStop_reason_hst_stop_reason9)
            AlStop_reason_history_control.Add(lblStop_reason_hst_stop_reason10)
            AlStop_reason_history_control.Add(lblStop_reason_hst_stop_reason11)
            AlStop_reason_history_control.Add(lblStop_reason_hst_stop_reason12)
            AlStop_reason_history_control.Add(lblStop_reason_hst_stop_reason13)
            AlStop_reason_history_control.Add(lblStop_reason_hst_stop_reason14)

            ' Panels take indexes 70 to 83. Only fill_stop_reason_history shows them and only
            ' empty_stop_reason_history hides them.
            AlStop_reason_history_control.Add(pnlStop_reason1)
            AlStop_reason_history_control.Add(pnlStop_reason2)
            AlStop_reason_history_control.Add(pnlStop_reason3)
            AlStop_reason_history_control.Add(pnlStop_reason4)
            AlStop_reason_history_control.Add(pnlStop_reason5)
            AlStop_reason_history_control.Add(pnlStop_reason6)
            AlStop_reason_history_control.Add(pnlStop_reason7)
            AlStop_reason_history_control.Add(pnlStop_reason8)
            AlStop_reason_history_control.Add(pnlStop_reason9)
            AlStop_reason_history_control.Add(pnlStop_reason10)
            AlStop_reason_history_control.Add(pnlStop_reason11)
            AlStop_reason_history_control.Add(pnlStop_reason12)
            AlStop_reason_history_control.Add(pnlStop_reason13)
            AlStop_reason_history_control.Add(pnlStop_reason14)

            ' Indexes 84 to 97 are the pictures shown for rows that have a real note.
            AlStop_reason_history_control.Add(picStop_note_edit1)
            AlStop_reason_history_control.Add(picStop_note_edit2)
            AlStop_reason_history_control.Add(picStop_note_edit3)
            AlStop_reason_history_control.Add(picStop_note_edit4)
            AlStop_reason_history_control.Add(picStop_note_edit5)
            AlStop_reason_history_control.Add(picStop_note_edit6)
            AlStop_reason_history_control.Add(picStop_note_edit7)
            AlStop_reason_history_control.Add(picStop_note_edit8)
            AlStop_reason_history_control.Add(picStop_note_edit9)
            AlStop_reason_history_control.Add(picStop_note_edit10)
            AlStop_reason_history_control.Add(picStop_note_edit11)
            AlStop_reason_history_control.Add(picStop_note_edit12)
            AlStop_reason_history_control.Add(picStop_note_edit13)
            AlStop_reason_history_control.Add(picStop_note_edit14)

            ' Indexes 98 to 111 are the pictures shown for rows whose note is empty or "@!".
            AlStop_reason_history_control.Add(picStop_note_edit_no1)
            AlStop_reason_history_control.Add(picStop_note_edit_no2)
            AlStop_reason_history_control.Add(picStop_note_edit_no3)
            AlStop_reason_history_control.Add(picStop_note_edit_no4)
            AlStop_reason_history_control.Add(picStop_note_edit_no5)
            AlStop_reason_history_control.Add(picStop_note_edit_no6)
            AlStop_reason_history_control.Add(picStop_note_edit_no7)
            AlStop_reason_history_control.Add(picStop_note_edit_no8)
            AlStop_reason_history_control.Add(picStop_note_edit_no9)
            AlStop_reason_history_control.Add(picStop_note_edit_no10)
            AlStop_reason_history_control.Add(picStop_note_edit_no11)
            AlStop_reason_history_control.Add(picStop_note_edit_no12)
            AlStop_reason_history_control.Add(picStop_note_edit_no13)
            AlStop_reason_history_control.Add(picStop_note_edit_no14)

        Catch ex As exception
            logg("Error add_stop_reason_history_controls(), " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try


    End Sub

    ''' <summary>
    ''' Applies the printer chosen in lstPrinters to the colour selected by the tab button that
    ''' opened the page, updates that print button's caption, and returns to the print tab.
    ''' </summary>
    Private Sub btnChange_printer_Click(sender As Object, e As EventArgs) Handles btnChange_printer.Click
        Dim new_printer As String

        new_printer = lstPrinters.SelectedItem
        ' With no selection, SelectedItem gives Nothing, which compares equal to "". Both colours
        ' are then reset to their defaults, not only the one being changed.
        If new_printer <> "" Then
            ' bolGreen_printer was set by whichever change-printer tab button opened this page.
            If bolGreen_printer = True Then
                strNew_green_printer = new_printer
                ' The caption is the translated text 629 followed by the printer name.
                btnGreen_card_print.Text = tlFensavo.Tl(629) & " - " & strNew_green_printer
            Else
                strNew_red_printer = new_printer
                btnRed_card_print.Text = tlFensavo.Tl(630) & " - " & strNew_red_printer
            End If
        Else
            'Reset till default printer
            strNew_green_printer = strDefault_green_printer
            strNew_red_printer = strDefault_red_printer
            btnGreen_card_print.Text = tlFensavo.Tl(629) & " - " & strNew_green_printer
            btnRed_card_print.Text = tlFensavo.Tl(630) & " - " & strNew_red_printer
        End If
        ' Returns to the print page in both branches.
        tabeTouch.SelectTab(tabpPrint)
    End Sub
    Private Sub btnChange_printer_tab_red_Click(sender As Object, e As EventArgs) Handles btnChange_printer_tab_red.Click
        ' False sends the next printer choice to the red card printer. The list is loaded with
        ' mode 2.
        bolGreen_printer = False
        fill_printer_list(2, lstPrinters, Nothing, Nothing)
        tabeTouch.SelectTab(tabpChange_printer)
    End Sub

    Private Sub btnChange_printer_tab_Click(sender As Object, e As EventArgs) Handles btnChange_printer_tab_green.Click
        ' True sends the next printer choice to the green card printer. The list is loaded with
        ' mode 1 before the page is shown.
        bolGreen_printer = True
        fill_printer_list(1, lstPrinters, Nothing, Nothing)
        tabeTouch.SelectTab(tabpChange_printer)
    End Sub

End Class
