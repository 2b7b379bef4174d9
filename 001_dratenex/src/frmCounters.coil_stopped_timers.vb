' Paints the counters form's coil grid and counter labels, and shuts the form down once its
' background work is idle. When the coil-state worker completes, its handler walks arlCoils and
' colors a five-by-five button grid. Each coil number owns a row of buttons, and its work-order
' state picks the one green button in that row. Cancel sets bolClose_in_progress, polls four
' BackgroundWorkers once per second until none is busy, and only then closes and disposes the
' form. A color timer marks each of five counter labels red when its value has not moved since the
' previous tick and green when it has, and the per-coil stopped ticks also force single labels
' red.
Partial Public Class frmCounters
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Runs after bgwRed_green_coil_state finishes and reads the coil list it left in arlCoils.
    ''' Buttons are named btnCoil_&lt;state&gt;_&lt;coilnumber&gt;: state k from 1 to 5 turns
    ''' btnCoil_k_n green and the other four in row n red, and state 0 turns the whole row red.
    ''' Example: coilnumber 3 with CoilWorkOrder 2 makes btnCoil_2_3 green and btnCoil_1_3,
    ''' btnCoil_3_3, btnCoil_4_3 and btnCoil_5_3 red.
    ''' </summary>
    Private Sub bgwRed_green_coil_state_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwRed_green_coil_state.RunWorkerCompleted
        ' sätt färgerna
        ' räknaren törjar på 1! inte på 0

        Dim vCoilState
        Dim vcoilnummer

        ' Index 0 of arlCoils is never read; with a list of one item or none the loop body never
        ' runs and every button keeps its current color.
        Dim I As Integer

        I = 1

        Try

            ' Items are handled in list order, so if two items share a coilnumber the later item's
            ' colors are the ones left on screen.
            While (I < arlCoils.Count)
                ' A state outside 0 to 5 matches no branch, and that coil's row keeps whatever
                ' colors it had before.
                vCoilState = arlCoils(I).CoilWorkOrder

                If vCoilState = 0 Then
                    ' A coilnumber outside 1 to 5 matches none of the If lines below, so the item
                    ' changes nothing.
                    vcoilnummer = arlCoils(I).coilnumber
                    If vcoilnummer = 1 Then btnCoil_1_1.BackColor = Color.Red
                    If vcoilnummer = 1 Then btnCoil_2_1.BackColor = Color.Red
                    If vcoilnummer = 1 Then btnCoil_3_1.BackColor = Color.Red
                    If vcoilnummer = 1 Then btnCoil_4_1.BackColor = Color.Red
                    If vcoilnummer = 1 Then btnCoil_5_1.BackColor = Color.Red
                    If vcoilnummer = 2 Then btnCoil_1_2.BackColor = Color.Red
                    If vcoilnummer = 2 Then btnCoil_2_2.BackColor = Color.Red
                    If vcoilnummer = 2 Then btnCoil_3_2.BackColor = Color.Red
                    If vcoilnummer = 2 Then btnCoil_4_2.BackColor = Color.Red
                    If vcoilnummer = 2 Then btnCoil_5_2.BackColor = Color.Red
                    If vcoilnummer = 3 Then btnCoil_1_3.BackColor = Color.Red
                    If vcoilnummer = 3 Then btnCoil_2_3.BackColor = Color.Red
                    If vcoilnummer = 3 Then btnCoil_3_3.BackColor = Color.Red
                    If vcoilnummer = 3 Then btnCoil_4_3.BackColor = Color.Red
                    If vcoilnummer = 3 Then btnCoil_5_3.BackColor = Color.Red
                    If vcoilnummer = 4 Then btnCoil_1_4.BackColor = Color.Red
                    If vcoilnummer = 4 Then btnCoil_2_4.BackColor = Color.Red
                    If vcoilnummer = 4 Then btnCoil_3_4.BackColor = Color.Red
                    If vcoilnummer = 4 Then btnCoil_4_4.BackColor = Color.Red
                    If vcoilnummer = 4 Then btnCoil_5_4.BackColor = Color.Red
                    If vcoilnummer = 5 Then btnCoil_1_5.BackColor = Color.Red
                    If vcoilnummer = 5 Then btnCoil_2_5.BackColor = Color.Red
                    If vcoilnummer = 5 Then btnCoil_3_5.BackColor = Color.Red
                    If vcoilnummer = 5 Then btnCoil_4_5.BackColor = Color.Red
                    If vcoilnummer = 5 Then btnCoil_5_5.BackColor = Color.Red

                ElseIf vCoilState = 1 Then

                    ' State 1: the first column turns green.
                    vcoilnummer = arlCoils(I).coilnumber
                    If vcoilnummer = 1 Then btnCoil_1_1.BackColor = Color.Green
                    If vcoilnummer = 1 Then btnCoil_2_1.BackColor = Color.Red
                    If vcoilnummer = 1 Then btnCoil_3_1.BackColor = Color.Red
                    If vcoilnummer = 1 Then btnCoil_4_1.BackColor = Color.Red
                    If vcoilnummer = 1 Then btnCoil_5_1.BackColor = Color.Red
                    If vcoilnummer = 2 Then btnCoil_1_2.BackColor = Color.Green
                    If vcoilnummer = 2 Then btnCoil_2_2.BackColor = Color.Red
                    If vcoilnummer = 2 Then btnCoil_3_2.BackColor = Color.Red
                    If vcoilnummer = 2 Then btnCoil_4_2.BackColor = Color.Red
                    If vcoilnummer = 2 Then btnCoil_5_2.BackColor = Color.Red
                    If vcoilnummer = 3 Then btnCoil_1_3.BackColor = Color.Green
                    If vcoilnummer = 3 Then btnCoil_2_3.BackColor = Color.Red
                    If vcoilnummer = 3 Then btnCoil_3_3.BackColor = Color.Red
                    If vcoilnummer = 3 Then btnCoil_4_3.BackColor = Color.Red
                    If vcoilnummer = 3 Then btnCoil_5_3.BackColor = Color.Red
                    If vcoilnummer = 4 Then btnCoil_1_4.BackColor = Color.Green
                    If vcoilnummer = 4 Then btnCoil_2_4.BackColor = Color.Red
                    If vcoilnummer = 4 Then btnCoil_3_4.BackColor = Color.Red
                    If vcoilnummer = 4 Then btnCoil_4_4.BackColor = Color.Red
                    If vcoilnummer = 4 Then btnCoil_5_4.BackColor = Color.Red
                    If vcoilnummer = 5 Then btnCoil_1_5.BackColor = Color.Green
                    If vcoilnummer = 5 Then btnCoil_2_5.BackColor = Color.Red
                    If vcoilnummer = 5 Then btnCoil_3_5.BackColor = Color.Red
                    If vcoilnummer = 5 Then btnCoil_4_5.BackColor = Color.Red
                    If vcoilnummer = 5 Then btnCoil_5_5.BackColor = Color.Red

                ElseIf vCoilState = 2 Then

                    ' State 2: the second column turns green.
                    vcoilnummer = arlCoils(I).coilnumber
                    If vcoilnummer = 1 Then btnCoil_1_1.BackColor = Color.Red
                    If vcoilnummer = 1 Then btnCoil_2_1.BackColor = Color.Green
                    If vcoilnummer = 1 Then btnCoil_3_1.BackColor = Color.Red
                    If vcoilnummer = 1 Then btnCoil_4_1.BackColor = Color.Red
                    If vcoilnummer = 1 Then btnCoil_5_1.BackColor = Color.Red
                    If vcoilnummer = 2 Then btnCoil_1_2.BackColor = Color.Red
                    If vcoilnummer = 2 Then btnCoil_2_2.BackColor = Color.Green
                    If vcoilnummer = 2 Then btnCoil_3_2.BackColor = Color.Red
                    If vcoilnummer = 2 Then btnCoil_4_2.BackColor = Color.Red
                    If vcoilnummer = 2 Then btnCoil_5_2.BackColor = Color.Red
                    If vcoilnummer = 3 Then btnCoil_1_3.BackColor = Color.Red
                    If vcoilnummer = 3 Then btnCoil_2_3.BackColor = Color.Green
                    If vcoilnummer = 3 Then btnCoil_3_3.BackColor = Color.Red
                    If vcoilnummer = 3 Then btnCoil_4_3.BackColor = Color.Red
                    If vcoilnummer = 3 Then btnCoil_5_3.BackColor = Color.Red
                    If vcoilnummer = 4 Then btnCoil_1_4.BackColor = Color.Red
                    If vcoilnummer = 4 Then btnCoil_2_4.BackColor = Color.Green
                    If vcoilnummer = 4 Then btnCoil_3_4.BackColor = Color.Red
                    If vcoilnummer = 4 Then btnCoil_4_4.BackColor = Color.Red
                    If vcoilnummer = 4 Then btnCoil_5_4.BackColor = Color.Red
                    If vcoilnummer = 5 Then btnCoil_1_5.BackColor = Color.Red
                    If vcoilnummer = 5 Then btnCoil_2_5.BackColor = Color.Green
                    If vcoilnummer = 5 Then btnCoil_3_5.BackColor = Color.Red
                    If vcoilnummer = 5 Then btnCoil_4_5.BackColor = Color.Red
                    If vcoilnummer = 5 Then btnCoil_5_5.BackColor = Color.Red

                ElseIf vCoilState = 3 Then
                    ' State 3: the third column turns green.
                    vcoilnummer = arlCoils(I).coilnumber
                    If vcoilnummer = 1 Then btnCoil_1_1.BackColor = Color.Red
                    If vcoilnummer = 1 Then btnCoil_2_1.BackColor = Color.Red
                    If vcoilnummer = 1 Then btnCoil_3_1.BackColor = Color.Green
                    If vcoilnummer = 1 Then btnCoil_4_1.BackColor = Color.Red
                    If vcoilnummer = 1 Then btnCoil_5_1.BackColor = Color.Red
                    If vcoilnummer = 2 Then btnCoil_1_2.BackColor = Color.Red
                    If vcoilnummer = 2 Then btnCoil_2_2.BackColor = Color.Red
                    If vcoilnummer = 2 Then btnCoil_3_2.BackColor = Color.Green
                    If vcoilnummer = 2 Then btnCoil_4_2.BackColor = Color.Red
                    If vcoilnummer = 2 Then btnCoil_5_2.BackColor = Color.Red
                    If vcoilnummer = 3 Then btnCoil_1_3.BackColor = Color.Red
                    If vcoilnummer = 3 Then btnCoil_2_3.BackColor = Color.Red
                    If vcoilnummer = 3 Then btnCoil_3_3.BackColor = Color.Green
                    If vcoilnummer = 3 Then btnCoil_4_3.BackColor = Color.Red
                    If vcoilnummer = 3 Then btnCoil_5_3.BackColor = Color.Red
                    If vcoilnummer = 4 Then btnCoil_1_4.BackColor = Color.Red
                    If vcoilnummer = 4 Then btnCoil_2_4.BackColor = Color.Red
                    If vcoilnummer = 4 Then btnCoil_3_4.BackColor = Color.Green
                    If vcoilnummer = 4 Then btnCoil_4_4.BackColor = Color.Red
                    If vcoilnummer = 4 Then btnCoil_5_4.BackColor = Color.Red
                    If vcoilnummer = 5 Then btnCoil_1_5.BackColor = Color.Red
                    If vcoilnummer = 5 Then btnCoil_2_5.BackColor = Color.Red
                    If vcoilnummer = 5 Then btnCoil_3_5.BackColor = Color.Green
                    If vcoilnummer = 5 Then btnCoil_4_5.BackColor = Color.Red
                    If vcoilnummer = 5 Then btnCoil_5_5.BackColor = Color.Red
                ElseIf vCoilState = 4 Then
                    ' State 4: the fourth column turns green.
                    vcoilnummer = arlCoils(I).coilnumber
                    If vcoilnummer = 1 Then btnCoil_1_1.BackColor = Color.Red
                    If vcoilnummer = 1 Then btnCoil_2_1.BackColor = Color.Red
                    If vcoilnummer = 1 Then btnCoil_3_1.BackColor = Color.Red
                    If vcoilnummer = 1 Then btnCoil_4_1.BackColor = Color.Green
                    If vcoilnummer = 1 Then btnCoil_5_1.BackColor = Color.Red
                    If vcoilnummer = 2 Then btnCoil_1_2.BackColor = Color.Red
                    If vcoilnummer = 2 Then btnCoil_2_2.BackColor = Color.Red
                    If vcoilnummer = 2 Then btnCoil_3_2.BackColor = Color.Red
                    If vcoilnummer = 2 Then btnCoil_4_2.BackColor = Color.Green
                    If vcoilnummer = 2 Then btnCoil_5_2.BackColor = Color.Red
                    If vcoilnummer = 3 Then btnCoil_1_3.BackColor = Color.Red
                    If vcoilnummer = 3 Then btnCoil_2_3.BackColor = Color.Red
                    If vcoilnummer = 3 Then btnCoil_3_3.BackColor = Color.Red
                    If vcoilnummer = 3 Then btnCoil_4_3.BackColor = Color.Green
                    If vcoilnummer = 3 Then btnCoil_5_3.BackColor = Color.Red
                    If vcoilnummer = 4 Then btnCoil_1_4.BackColor = Color.Red
                    If vcoilnummer = 4 Then btnCoil_2_4.BackColor = Color.Red
                    If vcoilnummer = 4 Then btnCoil_3_4.BackColor = Color.Red
                    If vcoilnummer = 4 Then btnCoil_4_4.BackColor = Color.Green
                    If vcoilnummer = 4 Then btnCoil_5_4.BackColor = Color.Red
                    If vcoilnummer = 5 Then btnCoil_1_5.BackColor = Color.Red
                    If vcoilnummer = 5 Then btnCoil_2_5.BackColor = Color.Red
                    If vcoilnummer = 5 Then btnCoil_3_5.BackColor = Color.Red
                    If vcoilnummer = 5 Then btnCoil_4_5.BackColor = Color.Green
                    If vcoilnummer = 5 Then btnCoil_5_5.BackColor = Color.Red
                ElseIf vCoilState = 5 Then
                    ' State 5: the fifth column turns green.
                    vcoilnummer = arlCoils(I).coilnumber
                    If vcoilnummer = 1 Then btnCoil_1_1.BackColor = Color.Red
                    If vcoilnummer = 1 Then btnCoil_2_1.BackColor = Color.Red
                    If vcoilnummer = 1 Then btnCoil_3_1.BackColor = Color.Red
                    If vcoilnummer = 1 Then btnCoil_4_1.BackColor = Color.Red
                    If vcoilnummer = 1 Then btnCoil_5_1.BackColor = Color.Green
                    If vcoilnummer = 2 Then btnCoil_1_2.BackColor = Color.Red
                    If vcoilnummer = 2 Then btnCoil_2_2.BackColor = Color.Red
                    If vcoilnummer = 2 Then btnCoil_3_2.BackColor = Color.Red
                    If vcoilnummer = 2 Then btnCoil_4_2.BackColor = Color.Red
                    If vcoilnummer = 2 Then btnCoil_5_2.BackColor = Color.Green
                    If vcoilnummer = 3 Then btnCoil_1_3.BackColor = Color.Red
                    If vcoilnummer = 3 Then btnCoil_2_3.BackColor = Color.Red
                    If vcoilnummer = 3 Then btnCoil_3_3.BackColor = Color.Red
                    If vcoilnummer = 3 Then btnCoil_4_3.BackColor = Color.Red
                    If vcoilnummer = 3 Then btnCoil_5_3.BackColor = Color.Green
                    If vcoilnummer = 4 Then btnCoil_1_4.BackColor = Color.Red
                    If vcoilnummer = 4 Then btnCoil_2_4.BackColor = Color.Red
                    If vcoilnummer = 4 Then btnCoil_3_4.BackColor = Color.Red
                    If vcoilnummer = 4 Then btnCoil_4_4.BackColor = Color.Red
                    If vcoilnummer = 4 Then btnCoil_5_4.BackColor = Color.Green
                    If vcoilnummer = 5 Then btnCoil_1_5.BackColor = Color.Red
                    If vcoilnummer = 5 Then btnCoil_2_5.BackColor = Color.Red
                    If vcoilnummer = 5 Then btnCoil_3_5.BackColor = Color.Red
                    If vcoilnummer = 5 Then btnCoil_4_5.BackColor = Color.Red
                    If vcoilnummer = 5 Then btnCoil_5_5.BackColor = Color.Green
                End If
                ' Counting by hand means an exception skips this increment and leaves the loop
                ' entirely, so coils after the failing item are not repainted on this run.
                I = I + 1
            End While
        Catch ex As Exception
            ' The error is only logged; the grid is left partly updated and nothing is retried
            ' until the next completion.
            logg("Errors occurred in bgwRed_green_coil_state_RunWorkerCompleted, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Blocks the UI thread in a polling loop until all four background workers report not busy,
    ''' keeping the title bar updated with the names still running.
    ''' </summary>
    Private Sub btnCancel_Click(sender As System.Object, e As System.EventArgs) Handles btnCancel.Click
        ' Each flag is set to True the first time its worker is seen idle and is never set back,
        ' so a worker that restarts after that point no longer holds up the close.
        Dim bolbgwUpdate_counters_completed As Boolean = False
        Dim bolbgwRed_green_coil_state_completed As Boolean = False
        Dim bolbgwSave_counter_values_completed As Boolean = False
        Dim bolbgwUpdate_Belleren_statistics_completed As Boolean = False

        Dim strDots As String = ""

        Dim vtext As String = ""

        Dim bolTerminate As Boolean = False

        Try
            ' Set before waiting so tmr_count_value_color_Tick stops recoloring counter labels
            ' while the form is closing.
            bolClose_in_progress = True

            While bolTerminate = False

                ' Cleared on each pass so the title lists only the workers that are busy on this
                ' pass.
                vtext = ""

                If bgwRed_green_coil_state.IsBusy = False Then
                    bolbgwRed_green_coil_state_completed = True
                Else
                    vtext = "bgwRed_green_coil_state, "
                End If

                If bgwSave_counter_values.IsBusy = False Then
                    bolbgwSave_counter_values_completed = True
                Else
                    vtext &= "bgwSave_counter_values, "
                End If

                If bgwUpdate_counters.IsBusy = False Then
                    bolbgwUpdate_counters_completed = True
                Else
                    ' The counter worker's entry also shows
                    ' str_read_physical_counter_values_progress in parentheses, so the title shows
                    ' how far its read has got.
                    vtext &= "bolbgwUpdate_counters (" + str_read_physical_counter_values_progress + "), "
                End If

                If bgwUpdate_Belleren_statistics.IsBusy = False Then
                    bolbgwUpdate_Belleren_statistics_completed = True
                Else
                    vtext &= "bgwUpdate_Belleren_statistics, "
                End If

                ' Drops the trailing ", " left by the last busy entry, e.g.
                ' "bgwSave_counter_values, " becomes "bgwSave_counter_values"; when nothing is
                ' busy vtext is empty and is left alone.
                If Len(vtext) > 2 Then
                    vtext = vtext.Substring(0, Len(vtext) - 2)
                End If

                ' The loop ends only after all four flags are True. The title update, DoEvents and
                ' Sleep below still run on that final pass, so closing takes at least one second
                ' even when no worker was busy.
                If bolbgwRed_green_coil_state_completed = True And bolbgwSave_counter_values_completed = True And bolbgwUpdate_counters_completed = True And bolbgwUpdate_Belleren_statistics_completed = True Then bolTerminate = True

                ' Gives a cycling progress mark. Passes one to three show ".", ".." and "...",
                ' then the reset below makes the fourth pass start again at ".".
                strDots &= "."

                Me.Text = "Stänger formulär, väntar på " & vtext & " " & strDots

                If strDots = "..." Then strDots = ""

                ' Because the handler holds the UI thread, DoEvents lets pending messages, the new
                ' title text and the workers' completion events posted to this thread be processed
                ' between checks. Sleep then blocks the form for one second per pass.
                Application.DoEvents()
                System.Threading.Thread.Sleep(1000)

            End While

            ' Close and Dispose run only after the wait loop, so no worker is still busy when the
            ' form is torn down.
            Me.Close()
            Me.Dispose()

        Catch ex As Exception
            ' If anything in the wait throws, the form stays open with bolClose_in_progress still
            ' True, so the color timer stays frozen.
            logg("Errors occurred in btnCancel_Click, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    Private Sub lblInfo_wo_1_Click(sender As System.Object, e As System.EventArgs) Handles lblCounters_wo1_wo_qty_value.Click

    End Sub

    Private Sub Label9_Click(sender As System.Object, e As System.EventArgs)

    End Sub


    ''' <summary>
    ''' Marks coil 5's counter label red and records "red" in coil_5_color. Unlike the other four
    ''' stopped ticks, it also writes a log line.
    ''' </summary>
    Private Sub tmr_coil5_stopped_Tick(sender As System.Object, e As System.EventArgs)
        lblWO_counter_value_1_5.ForeColor = System.Drawing.Color.Red
        ' Nothing here stops the timer, so this line is written again on every tick for as long as
        ' the timer runs.
        logg("setting color on coil5 to red", Nothing, "yyyy-MM-dd HH:mm:ss", "")
        coil_5_color = "red"
    End Sub


    ''' <summary>
    ''' Same as the coil 5 tick for coil 2, without logging. tmr_count_value_color_Tick writes the
    ''' same label's ForeColor, so whichever handler runs last decides the color shown.
    ''' </summary>
    Private Sub tmr_coil2_stopped_Tick(sender As System.Object, e As System.EventArgs)
        lblWO_counter_value_1_2.ForeColor = System.Drawing.Color.Red
        coil_2_color = "red"
    End Sub

    ''' <summary>
    ''' Coil 3's label forced red and coil_3_color set to "red".
    ''' </summary>
    Private Sub tmr_coil3_stopped_Tick(sender As System.Object, e As System.EventArgs)
        lblWO_counter_value_1_3.ForeColor = System.Drawing.Color.Red
        coil_3_color = "red"
    End Sub

    ''' <summary>
    ''' Coil 4's label forced red and coil_4_color set to "red".
    ''' </summary>
    Private Sub tmr_coil4_stopped_Tick(sender As System.Object, e As System.EventArgs)
        lblWO_counter_value_1_4.ForeColor = System.Drawing.Color.Red
        coil_4_color = "red"
    End Sub

    ''' <summary>
    ''' Coil 1's label forced red and coil_1_color set to "red".
    ''' </summary>
    Private Sub tmr_coil1_stopped_Tick(sender As System.Object, e As System.EventArgs)
        lblWO_counter_value_1_1.ForeColor = System.Drawing.Color.Red
        coil_1_color = "red"
    End Sub

    Private Sub Label9_Click_1(sender As System.Object, e As System.EventArgs) Handles lblCounters_wo1_wo_qty_header.Click

    End Sub

    Private Sub txtCoil_wo_text_1_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtCoil_wo_text_1.TextChanged

    End Sub

    Private Sub bgwSave_counter_values_RunWorkerCompleted(sender As System.Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwSave_counter_values.RunWorkerCompleted

    End Sub

    Private Sub lblCounter_header_Click(sender As System.Object, e As System.EventArgs) Handles lblCounter_header.Click

    End Sub

    ''' <summary>
    ''' Compares each of the five counter labels with the number stored on the previous tick and
    ''' colors it red when unchanged and green when changed. While closing, it neither recolors nor
    ''' updates the stored values.
    ''' </summary>
    Private Sub tmr_count_value_color_Tick(sender As System.Object, e As System.EventArgs) Handles tmr_count_value_color.Tick
        ' if the counter value is unchanged since the last tick, set the text color to red
        ' else set the text color to green

        If bolClose_in_progress = False Then
            ' Val reads only the leading numeric part of the text and gives 0 for empty or
            ' non-numeric text, so a blank label compares equal to a stored 0 and shows red.
            ' Example: stored 100 and text "120" gives green; on the next tick, with "120" still
            ' shown, it gives red.
            If Val(lblWO_counter_value_1_1.Text) = dbllast_counter1 Then
                lblWO_counter_value_1_1.ForeColor = Drawing.Color.Red
            Else
                lblWO_counter_value_1_1.ForeColor = Drawing.Color.Green
            End If

            If Val(lblWO_counter_value_1_2.Text) = dbllast_counter2 Then
                lblWO_counter_value_1_2.ForeColor = Drawing.Color.Red
            Else
                lblWO_counter_value_1_2.ForeColor = Drawing.Color.Green
            End If

            If Val(lblWO_counter_value_1_3.Text) = dbllast_counter3 Then
                lblWO_counter_value_1_3.ForeColor = Drawing.Color.Red
            Else
                lblWO_counter_value_1_3.ForeColor = Drawing.Color.Green
            End If

            If Val(lblWO_counter_value_1_4.Text) = dbllast_counter4 Then
                lblWO_counter_value_1_4.ForeColor = Drawing.Color.Red
            Else
                lblWO_counter_value_1_4.ForeColor = Drawing.Color.Green
            End If

            If Val(lblWO_counter_value_1_5.Text) = dbllast_counter5 Then
                lblWO_counter_value_1_5.ForeColor = Drawing.Color.Red
            Else
                lblWO_counter_value_1_5.ForeColor = Drawing.Color.Green
            End If

            ' The stored values are updated only after all five comparisons, so each label is
            ' judged against its value from exactly one tick earlier, not against a value changed
            ' during this tick.
            dbllast_counter1 = Val(lblWO_counter_value_1_1.Text)
            dbllast_counter2 = Val(lblWO_counter_value_1_2.Text)
            dbllast_counter3 = Val(lblWO_counter_value_1_3.Text)
            dbllast_counter4 = Val(lblWO_counter_value_1_4.Text)
            dbllast_counter5 = Val(lblWO_counter_value_1_5.Text)

        End If

    End Sub

End Class
