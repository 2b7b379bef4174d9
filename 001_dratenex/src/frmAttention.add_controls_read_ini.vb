' Fills three control lists held by frmAttention and loads the form's start-up settings.
' add_controls, add_setup_controls and add_KPI_controls each append a fixed, hand-written sequence
' of form controls to their own collection: AlControls, alSetup_controls and AlKPI_controls. The
' controls are grouped by kind and, within a kind, by slot number, so the order of the calls
' decides where each control sits in its list. None of the three clears its list first, so a
' second call appends the same controls again. read_ini reads three settings lines from a text
' file in the current working directory into form fields, or opens frmIni as a modal dialog when
' that file is absent; errors from every method except add_setup_controls go to logg instead of
' being thrown.
Imports Newtonsoft.Json
Imports System.IO
Imports System.IO.Compression

Partial Public Class frmAttention
    Inherits System.Windows.Forms.Form

#Region "Methods"

    ''' <summary>
    ''' Adds all fields to the arraylist for controling the lock functionality needed for form updates
    ''' </summary>
    Private Sub add_controls()
        ' The whole sequence sits in one Try. If any Add throws, the controls after it are never
        ' appended, the exception is logged, and the method returns normally with a partly filled
        ' AlControls instead of raising an error to its caller.
        Try


            'Overview 1
            AlControls.Add(Overview1_Panel1)
            ' The list is built in nine blocks of 14, one block per kind: panel, machine, article,
            ' planned cycles, cycles run, pgb, next tool, next setup and margin. Each block runs
            ' from slot 1 to slot 14, so slot n of the k-th block (counting blocks from 0) sits at
            ' zero-based position k × 14 + n - 1. For example, Overview1_Panel3 lands at position
            ' 2 and Overview1_machine3 at 14 + 2 = 16.
            AlControls.Add(Overview1_Panel2)

            AlControls.Add(Overview1_Panel3)

            AlControls.Add(Overview1_Panel4)

            AlControls.Add(Overview1_Panel5)

            AlControls.Add(Overview1_Panel6)

            AlControls.Add(Overview1_Panel7)

            AlControls.Add(Overview1_Panel8)

            AlControls.Add(Overview1_Panel9)

            AlControls.Add(Overview1_Panel10)

            AlControls.Add(Overview1_Panel11)

            AlControls.Add(Overview1_Panel12)

            AlControls.Add(Overview1_Panel13)

            AlControls.Add(Overview1_Panel14)


            ' Machine controls start the second block at zero-based position 14. Adding or
            ' removing an entry in the panel block shifts every machine control and every later
            ' control by the same amount.
            AlControls.Add(Overview1_machine1)

            AlControls.Add(Overview1_machine2)

            AlControls.Add(Overview1_machine3)

            AlControls.Add(Overview1_machine4)

            AlControls.Add(Overview1_machine5)

            AlControls.Add(Overview1_machine6)

            AlControls.Add(Overview1_machine7)

            AlControls.Add(Overview1_machine8)

            AlControls.Add(Overview1_machine9)

            AlControls.Add(Overview1_machine10)

            AlControls.Add(Overview1_machine11)

            AlControls.Add(Overview1_machine12)

            AlControls.Add(Overview1_machine13)

            AlControls.Add(Overview1_machine14)

            ' Article controls form the third block and take zero-based positions 28 to 41.
            AlControls.Add(Overview1_Article1)

            AlControls.Add(Overview1_Article2)

            AlControls.Add(Overview1_Article3)

            AlControls.Add(Overview1_Article4)

            AlControls.Add(Overview1_Article5)

            AlControls.Add(Overview1_Article6)

            AlControls.Add(Overview1_Article7)

            AlControls.Add(Overview1_Article8)

            AlControls.Add(Overview1_Article9)

            AlControls.Add(Overview1_Article10)

            AlControls.Add(Overview1_Article11)

            AlControls.Add(Overview1_Article12)

            AlControls.Add(Overview1_Article13)

            AlControls.Add(Overview1_Article14)

            ' Planned-cycles controls form the fourth block and take zero-based positions 42 to
            ' 55, so Overview1_PlannedCycles14 sits at 3 × 14 + 13 = 55.
            AlControls.Add(Overview1_PlannedCycles1)

            AlControls.Add(Overview1_PlannedCycles2)

            AlControls.Add(Overview1_PlannedCycles3)

            AlControls.Add(Overview1_PlannedCycles4)

            AlControls.Add(Overview1_PlannedCycles5)

            AlControls.Add(Overview1_PlannedCycles6)

            AlControls.Add(Overview1_PlannedCycles7)

            AlControls.Add(Overview1_PlannedCycles8)

            AlControls.Add(Overview1_PlannedCycles9)

            AlControls.Add(Overview1_PlannedCycles10)

            AlControls.Add(Overview1_PlannedCycles11)

            AlControls.Add(Overview1_PlannedCycles12)

            AlControls.Add(Overview1_PlannedCycles13)

            AlControls.Add(Overview1_PlannedCycles14)


            ' Cycles-run controls form the fifth block and take zero-based positions 56 to 69.
            AlControls.Add(Overview1_CyclesRun1)

            AlControls.Add(Overview1_CyclesRun2)

            AlControls.Add(Overview1_CyclesRun3)

            AlControls.Add(Overview1_CyclesRun4)

            AlControls.Add(Overview1_CyclesRun5)

            AlControls.Add(Overview1_CyclesRun6)

            AlControls.Add(Overview1_CyclesRun7)

            AlControls.Add(Overview1_CyclesRun8)

            AlControls.Add(Overview1_CyclesRun9)

            AlControls.Add(Overview1_CyclesRun10)

            AlControls.Add(Overview1_CyclesRun11)

            AlControls.Add(Overview1_CyclesRun12)

            AlControls.Add(Overview1_CyclesRun13)

            AlControls.Add(Overview1_CyclesRun14)

            ' The pgb controls form the sixth block and take zero-based positions 70 to 83.
            AlControls.Add(Overview1_pgb1)

            AlControls.Add(Overview1_pgb2)

            AlControls.Add(Overview1_pgb3)

            AlControls.Add(Overview1_pgb4)

            AlControls.Add(Overview1_pgb5)

            AlControls.Add(Overview1_pgb6)

            AlControls.Add(Overview1_pgb7)

            AlControls.Add(Overview1_pgb8)

            AlControls.Add(Overview1_pgb9)

            AlControls.Add(Overview1_pgb10)

            AlControls.Add(Overview1_pgb11)

            AlControls.Add(Overview1_pgb12)

            AlControls.Add(Overview1_pgb13)

            AlControls.Add(Overview1_pgb14)

            ' Next-tool controls form the seventh block and take zero-based positions 84 to 97.
            AlControls.Add(Overview1_NextTool1)

            AlControls.Add(Overview1_NextTool2)

            AlControls.Add(Overview1_NextTool3)

            AlControls.Add(Overview1_NextTool4)

            AlControls.Add(Overview1_NextTool5)

            AlControls.Add(Overview1_NextTool6)

            AlControls.Add(Overview1_NextTool7)

            AlControls.Add(Overview1_NextTool8)

            AlControls.Add(Overview1_NextTool9)

            AlControls.Add(Overview1_NextTool10)

            AlControls.Add(Overview1_NextTool11)

            AlControls.Add(Overview1_NextTool12)

            AlControls.Add(Overview1_NextTool13)

            AlControls.Add(Overview1_NextTool14)

            ' Next-setup controls form the eighth block and take zero-based positions 98 to 111.
            AlControls.Add(Overview1_Next_Setup1)

            AlControls.Add(Overview1_Next_Setup2)

            AlControls.Add(Overview1_Next_Setup3)

            AlControls.Add(Overview1_Next_Setup4)

            AlControls.Add(Overview1_Next_Setup5)

            AlControls.Add(Overview1_Next_Setup6)

            AlControls.Add(Overview1_Next_Setup7)

            AlControls.Add(Overview1_Next_Setup8)

            AlControls.Add(Overview1_Next_Setup9)

            AlControls.Add(Overview1_Next_Setup10)

            AlControls.Add(Overview1_Next_Setup11)

            AlControls.Add(Overview1_Next_Setup12)

            AlControls.Add(Overview1_Next_Setup13)

            AlControls.Add(Overview1_Next_Setup14)

            ' Margin controls are the ninth and last block, at zero-based positions 112 to 125.
            ' This brings AlControls to 9 × 14 = 126 entries when every Add succeeds.
            AlControls.Add(Overview1_Margin1)

            AlControls.Add(Overview1_Margin2)

            AlControls.Add(Overview1_Margin3)

            AlControls.Add(Overview1_Margin4)

            AlControls.Add(Overview1_Margin5)

            AlControls.Add(Overview1_Margin6)

            AlControls.Add(Overview1_Margin7)

            AlControls.Add(Overview1_Margin8)

            AlControls.Add(Overview1_Margin9)

            AlControls.Add(Overview1_Margin10)

            AlControls.Add(Overview1_Margin11)

            AlControls.Add(Overview1_Margin12)

            AlControls.Add(Overview1_Margin13)

            AlControls.Add(Overview1_Margin14)

        Catch ex As Exception
            ' The log line carries only the exception message, not which control was being added.
            ' Nothing is rethrown, so a caller cannot tell from the return that the list is
            ' shorter than 126 entries.
            logg("Error in add_controls(), " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Appends the setup report controls to alSetup_controls in blocks of 14 entries. The controls
    ''' without v2 in their names come first, then the v2 ones. Unlike add_controls and
    ''' add_KPI_controls this method has no Try, so an exception from any Add stops the sequence and
    ''' propagates to whoever called it.
    ''' </summary>
    Private Sub add_setup_controls()
        ' Zero-based positions follow from the block order. The 14 panels take 0 to 13,
        ' lblSetup_report_machine_1 takes 14, and lblSetup_report_part_no_1 takes 28.
        alSetup_controls.Add(pnlCYRIBEX_setup_report_panel_1)
        alSetup_controls.Add(pnlCYRIBEX_setup_report_panel_2)
        alSetup_controls.Add(pnlCYRIBEX_setup_report_panel_3)
        alSetup_controls.Add(pnlCYRIBEX_setup_report_panel_4)
        alSetup_controls.Add(pnlCYRIBEX_setup_report_panel_5)
        alSetup_controls.Add(pnlCYRIBEX_setup_report_panel_6)
        alSetup_controls.Add(pnlCYRIBEX_setup_report_panel_7)
        alSetup_controls.Add(pnlCYRIBEX_setup_report_panel_8)
        alSetup_controls.Add(pnlCYRIBEX_setup_report_panel_9)
        alSetup_controls.Add(pnlCYRIBEX_setup_report_panel_10)
        alSetup_controls.Add(pnlCYRIBEX_setup_report_panel_11)
        alSetup_controls.Add(pnlCYRIBEX_setup_report_panel_12)
        alSetup_controls.Add(pnlCYRIBEX_setup_report_panel_13)
        alSetup_controls.Add(pnlCYRIBEX_setup_report_panel_14)

        alSetup_controls.Add(lblSetup_report_machine_1)
        alSetup_controls.Add(lblSetup_report_machine_2)
        alSetup_controls.Add(lblSetup_report_machine_3)
        alSetup_controls.Add(lblSetup_report_machine_4)
        alSetup_controls.Add(lblSetup_report_machine_5)
        alSetup_controls.Add(lblSetup_report_machine_6)
        alSetup_controls.Add(lblSetup_report_machine_7)
        alSetup_controls.Add(lblSetup_report_machine_8)
        alSetup_controls.Add(lblSetup_report_machine_9)
        alSetup_controls.Add(lblSetup_report_machine_10)
        alSetup_controls.Add(lblSetup_report_machine_11)
        alSetup_controls.Add(lblSetup_report_machine_12)
        alSetup_controls.Add(lblSetup_report_machine_13)
        alSetup_controls.Add(lblSetup_report_machine_14)

        alSetup_controls.Add(lblSetup_report_part_no_1)
        alSetup_controls.Add(lblSetup_report_part_no_2)
        alSetup_controls.Add(lblSetup_report_part_no_3)
        alSetup_controls.Add(lblSetup_report_part_no_4)
        alSetup_controls.Add(lblSetup_report_part_no_5)
        alSetup_controls.Add(lblSetup_report_part_no_6)
        alSetup_controls.Add(lblSetup_report_part_no_7)
        alSetup_controls.Add(lblSetup_report_part_no_8)
        alSetup_controls.Add(lblSetup_report_part_no_9)
        alSetup_controls.Add(lblSetup_report_part_no_10)
        alSetup_controls.Add(lblSetup_report_part_no_11)
        alSetup_controls.Add(lblSetup_report_part_no_12)
        alSetup_controls.Add(lblSetup_report_part_no_13)
        alSetup_controls.Add(lblSetup_report_part_no_14)

        ' The next-order-start labels form the fourth block, at zero-based positions 42 to 55.
        alSetup_controls.Add(lbl_setup_report_next_orderstart_1)
        alSetup_controls.Add(lbl_setup_report_next_orderstart_2)
        alSetup_controls.Add(lbl_setup_report_next_orderstart_3)
        alSetup_controls.Add(lbl_setup_report_next_orderstart_4)
        alSetup_controls.Add(lbl_setup_report_next_orderstart_5)
        alSetup_controls.Add(lbl_setup_report_next_orderstart_6)
        alSetup_controls.Add(lbl_setup_report_next_orderstart_7)
        alSetup_controls.Add(lbl_setup_report_next_orderstart_8)
        alSetup_controls.Add(lbl_setup_report_next_orderstart_9)
        alSetup_controls.Add(lbl_setup_report_next_orderstart_10)
        alSetup_controls.Add(lbl_setup_report_next_orderstart_11)
        alSetup_controls.Add(lbl_setup_report_next_orderstart_12)
        alSetup_controls.Add(lbl_setup_report_next_orderstart_13)
        alSetup_controls.Add(lbl_setup_report_next_orderstart_14)

        alSetup_controls.Add(lbl_setup_report_calc_finished_1)
        alSetup_controls.Add(lbl_setup_report_calc_finished_2)
        alSetup_controls.Add(lbl_setup_report_calc_finished_3)
        alSetup_controls.Add(lbl_setup_report_calc_finished_4)
        alSetup_controls.Add(lbl_setup_report_calc_finished_5)
        alSetup_controls.Add(lbl_setup_report_calc_finished_6)
        alSetup_controls.Add(lbl_setup_report_calc_finished_7)
        alSetup_controls.Add(lbl_setup_report_calc_finished_8)
        alSetup_controls.Add(lbl_setup_report_calc_finished_9)
        alSetup_controls.Add(lbl_setup_report_calc_finished_10)
        alSetup_controls.Add(lbl_setup_report_calc_finished_11)
        alSetup_controls.Add(lbl_setup_report_calc_finished_12)
        alSetup_controls.Add(lbl_setup_report_calc_finished_13)
        alSetup_controls.Add(lblSetup_report_run_cycles_14)
        ' The progress bars begin the sixth block, so pgbsetup_report_1 is at zero-based position
        ' 5 × 14 = 70 and pgbsetup_report_14 at 83.
        alSetup_controls.Add(pgbsetup_report_1)
        alSetup_controls.Add(pgbsetup_report_2)
        alSetup_controls.Add(pgbsetup_report_3)
        alSetup_controls.Add(pgbsetup_report_4)
        alSetup_controls.Add(pgbsetup_report_5)
        alSetup_controls.Add(pgbsetup_report_6)
        alSetup_controls.Add(pgbsetup_report_7)
        alSetup_controls.Add(pgbsetup_report_8)
        alSetup_controls.Add(pgbsetup_report_9)
        alSetup_controls.Add(pgbsetup_report_10)
        alSetup_controls.Add(pgbsetup_report_11)
        alSetup_controls.Add(pgbsetup_report_12)
        alSetup_controls.Add(pgbsetup_report_13)
        alSetup_controls.Add(pgbsetup_report_14)
        ' The next-part labels are the seventh block (positions 84 to 97), followed by next-setup
        ' at 98 to 111.
        alSetup_controls.Add(lblSetup_report_next_part_1)
        alSetup_controls.Add(lblSetup_report_next_part_2)
        alSetup_controls.Add(lblSetup_report_next_part_3)
        alSetup_controls.Add(lblSetup_report_next_part_4)
        alSetup_controls.Add(lblSetup_report_next_part_5)
        alSetup_controls.Add(lblSetup_report_next_part_6)
        alSetup_controls.Add(lblSetup_report_next_part_7)
        alSetup_controls.Add(lblSetup_report_next_part_8)
        alSetup_controls.Add(lblSetup_report_next_part_9)
        alSetup_controls.Add(lblSetup_report_next_part_10)
        alSetup_controls.Add(lblSetup_report_next_part_11)
        alSetup_controls.Add(lblSetup_report_next_part_12)
        alSetup_controls.Add(lblSetup_report_next_part_13)
        alSetup_controls.Add(lblSetup_report_next_part_14)

        alSetup_controls.Add(lblSetup_report_next_setup_1)
        alSetup_controls.Add(lblSetup_report_next_setup_2)
        alSetup_controls.Add(lblSetup_report_next_setup_3)
        alSetup_controls.Add(lblSetup_report_next_setup_4)
        alSetup_controls.Add(lblSetup_report_next_setup_5)
        alSetup_controls.Add(lblSetup_report_next_setup_6)
        alSetup_controls.Add(lblSetup_report_next_setup_7)
        alSetup_controls.Add(lblSetup_report_next_setup_8)
        alSetup_controls.Add(lblSetup_report_next_setup_9)
        alSetup_controls.Add(lblSetup_report_next_setup_10)
        alSetup_controls.Add(lblSetup_report_next_setup_11)
        alSetup_controls.Add(lblSetup_report_next_setup_12)
        alSetup_controls.Add(lblSetup_report_next_setup_13)
        alSetup_controls.Add(lblSetup_report_next_setup_14)

        ' The margin labels start at zero-based position 8 × 14 = 112, and the quantity block
        ' after them runs from 126 to 139.
        alSetup_controls.Add(lblSetup_report_margin_1)
        alSetup_controls.Add(lblSetup_report_margin_2)
        alSetup_controls.Add(lblSetup_report_margin_3)
        alSetup_controls.Add(lblSetup_report_margin_4)
        alSetup_controls.Add(lblSetup_report_margin_5)
        alSetup_controls.Add(lblSetup_report_margin_6)
        alSetup_controls.Add(lblSetup_report_margin_7)
        alSetup_controls.Add(lblSetup_report_margin_8)
        alSetup_controls.Add(lblSetup_report_margin_9)
        alSetup_controls.Add(lblSetup_report_margin_10)
        alSetup_controls.Add(lblSetup_report_margin_11)
        alSetup_controls.Add(lblSetup_report_margin_12)
        alSetup_controls.Add(lblSetup_report_margin_13)
        alSetup_controls.Add(lblSetup_report_margin_14)

        alSetup_controls.Add(lblSetup_report_qty_1)
        alSetup_controls.Add(lblSetup_report_qty_2)
        alSetup_controls.Add(lblSetup_report_qty_3)
        alSetup_controls.Add(lblSetup_report_qty_4)
        alSetup_controls.Add(lblSetup_report_qty_5)
        alSetup_controls.Add(lblSetup_report_qty_6)
        alSetup_controls.Add(lblSetup_report_qty_7)
        alSetup_controls.Add(lblSetup_report_qty_8)
        alSetup_controls.Add(lblSetup_report_qty_9)
        alSetup_controls.Add(lblSetup_report_qty_10)
        alSetup_controls.Add(lblSetup_report_qty_11)
        alSetup_controls.Add(lblSetup_report_qty_12)
        alSetup_controls.Add(lblSetup_report_qty_13)
        alSetup_controls.Add(lblSetup_report_qty_14)

        ' The v2 controls start at zero-based position 140, after ten blocks of 14. The nine v2
        ' blocks bring the list to 19 × 14 = 266 entries, with lbl_setup_report_v2_margin_14 last
        ' at 265.
        alSetup_controls.Add(pnlSetup_report_v2_1)
        alSetup_controls.Add(pnlSetup_report_v2_2)
        alSetup_controls.Add(pnlSetup_report_v2_3)
        alSetup_controls.Add(pnlSetup_report_v2_4)
        alSetup_controls.Add(pnlSetup_report_v2_5)
        alSetup_controls.Add(pnlSetup_report_v2_6)
        alSetup_controls.Add(pnlSetup_report_v2_7)
        alSetup_controls.Add(pnlSetup_report_v2_8)
        alSetup_controls.Add(pnlSetup_report_v2_9)
        alSetup_controls.Add(pnlSetup_report_v2_10)
        alSetup_controls.Add(pnlSetup_report_v2_11)
        alSetup_controls.Add(pnlSetup_report_v2_12)
        alSetup_controls.Add(pnlSetup_report_v2_13)
        alSetup_controls.Add(pnlSetup_report_v2_14)
        ' The v2 machine labels take positions 154 to 167, and the v2 part labels that follow take
        ' 168 to 181.
        alSetup_controls.Add(lbl_setup_report_v2_machine_1)
        alSetup_controls.Add(lbl_setup_report_v2_machine_2)
        alSetup_controls.Add(lbl_setup_report_v2_machine_3)
        alSetup_controls.Add(lbl_setup_report_v2_machine_4)
        alSetup_controls.Add(lbl_setup_report_v2_machine_5)
        alSetup_controls.Add(lbl_setup_report_v2_machine_6)
        alSetup_controls.Add(lbl_setup_report_v2_machine_7)
        alSetup_controls.Add(lbl_setup_report_v2_machine_8)
        alSetup_controls.Add(lbl_setup_report_v2_machine_9)
        alSetup_controls.Add(lbl_setup_report_v2_machine_10)
        alSetup_controls.Add(lbl_setup_report_v2_machine_11)
        alSetup_controls.Add(lbl_setup_report_v2_machine_12)
        alSetup_controls.Add(lbl_setup_report_v2_machine_13)
        alSetup_controls.Add(lbl_setup_report_v2_machine_14)
        alSetup_controls.Add(lbl_setup_report_v2_part_1)
        alSetup_controls.Add(lbl_setup_report_v2_part_2)
        alSetup_controls.Add(lbl_setup_report_v2_part_3)
        alSetup_controls.Add(lbl_setup_report_v2_part_4)
        alSetup_controls.Add(lbl_setup_report_v2_part_5)
        alSetup_controls.Add(lbl_setup_report_v2_part_6)
        alSetup_controls.Add(lbl_setup_report_v2_part_7)
        alSetup_controls.Add(lbl_setup_report_v2_part_8)
        alSetup_controls.Add(lbl_setup_report_v2_part_9)
        alSetup_controls.Add(lbl_setup_report_v2_part_10)
        alSetup_controls.Add(lbl_setup_report_v2_part_11)
        alSetup_controls.Add(lbl_setup_report_v2_part_12)
        alSetup_controls.Add(lbl_setup_report_v2_part_13)
        alSetup_controls.Add(lbl_setup_report_v2_part_14)
        alSetup_controls.Add(lbl_setup_report_v2_qty_1)
        alSetup_controls.Add(lbl_setup_report_v2_qty_2)
        alSetup_controls.Add(lbl_setup_report_v2_qty_3)
        alSetup_controls.Add(lbl_setup_report_v2_qty_4)
        alSetup_controls.Add(lbl_setup_report_v2_qty_5)
        alSetup_controls.Add(lbl_setup_report_v2_qty_6)
        alSetup_controls.Add(lbl_setup_report_v2_qty_7)
        alSetup_controls.Add(lbl_setup_report_v2_qty_8)
        alSetup_controls.Add(lbl_setup_report_v2_qty_9)
        alSetup_controls.Add(lbl_setup_report_v2_qty_10)
        alSetup_controls.Add(lbl_setup_report_v2_qty_11)
        alSetup_controls.Add(lbl_setup_report_v2_qty_12)
        alSetup_controls.Add(lbl_setup_report_v2_qty_13)
        alSetup_controls.Add(lbl_setup_report_v2_qty_14)
        ' The v2 progress labels form the fifteenth block, starting at 14 × 14 = 196.
        alSetup_controls.Add(lbl_setup_report_v2_progress_1)
        alSetup_controls.Add(lbl_setup_report_v2_progress_2)
        alSetup_controls.Add(lbl_setup_report_v2_progress_3)
        alSetup_controls.Add(lbl_setup_report_v2_progress_4)
        alSetup_controls.Add(lbl_setup_report_v2_progress_5)
        alSetup_controls.Add(lbl_setup_report_v2_progress_6)
        alSetup_controls.Add(lbl_setup_report_v2_progress_7)
        alSetup_controls.Add(lbl_setup_report_v2_progress_8)
        alSetup_controls.Add(lbl_setup_report_v2_progress_9)
        alSetup_controls.Add(lbl_setup_report_v2_progress_10)
        alSetup_controls.Add(lbl_setup_report_v2_progress_11)
        alSetup_controls.Add(lbl_setup_report_v2_progress_12)
        alSetup_controls.Add(lbl_setup_report_v2_progress_13)
        alSetup_controls.Add(lbl_setup_report_v2_progress_14)
        alSetup_controls.Add(lbl_setup_report_v2_next_part_1)
        alSetup_controls.Add(lbl_setup_report_v2_next_part_2)
        alSetup_controls.Add(lbl_setup_report_v2_next_part_3)
        alSetup_controls.Add(lbl_setup_report_v2_next_part_4)
        alSetup_controls.Add(lbl_setup_report_v2_next_part_5)
        alSetup_controls.Add(lbl_setup_report_v2_next_part_6)
        alSetup_controls.Add(lbl_setup_report_v2_next_part_7)
        alSetup_controls.Add(lbl_setup_report_v2_next_part_8)
        alSetup_controls.Add(lbl_setup_report_v2_next_part_9)
        alSetup_controls.Add(lbl_setup_report_v2_next_part_10)
        alSetup_controls.Add(lbl_setup_report_v2_next_part_11)
        alSetup_controls.Add(lbl_setup_report_v2_next_part_12)
        alSetup_controls.Add(lbl_setup_report_v2_next_part_13)
        alSetup_controls.Add(lbl_setup_report_v2_next_part_14)
        alSetup_controls.Add(lbl_setup_report_v2_calc_ready_1)
        alSetup_controls.Add(lbl_setup_report_v2_calc_ready_2)
        alSetup_controls.Add(lbl_setup_report_v2_calc_ready_3)
        alSetup_controls.Add(lbl_setup_report_v2_calc_ready_4)
        alSetup_controls.Add(lbl_setup_report_v2_calc_ready_5)
        alSetup_controls.Add(lbl_setup_report_v2_calc_ready_6)
        alSetup_controls.Add(lbl_setup_report_v2_calc_ready_7)
        alSetup_controls.Add(lbl_setup_report_v2_calc_ready_8)
        alSetup_controls.Add(lbl_setup_report_v2_calc_ready_9)
        alSetup_controls.Add(lbl_setup_report_v2_calc_ready_10)
        alSetup_controls.Add(lbl_setup_report_v2_calc_ready_11)
        alSetup_controls.Add(lbl_setup_report_v2_calc_ready_12)
        alSetup_controls.Add(lbl_setup_report_v2_calc_ready_13)
        alSetup_controls.Add(lbl_setup_report_v2_calc_ready_14)
        ' The remaining-hours labels take positions 238 to 251, just before the closing v2 margin
        ' block.
        alSetup_controls.Add(lbl_setup_report_v2_rem_hours_1)
        alSetup_controls.Add(lbl_setup_report_v2_rem_hours_2)
        alSetup_controls.Add(lbl_setup_report_v2_rem_hours_3)
        alSetup_controls.Add(lbl_setup_report_v2_rem_hours_4)
        alSetup_controls.Add(lbl_setup_report_v2_rem_hours_5)
        alSetup_controls.Add(lbl_setup_report_v2_rem_hours_6)
        alSetup_controls.Add(lbl_setup_report_v2_rem_hours_7)
        alSetup_controls.Add(lbl_setup_report_v2_rem_hours_8)
        alSetup_controls.Add(lbl_setup_report_v2_rem_hours_9)
        alSetup_controls.Add(lbl_setup_report_v2_rem_hours_10)
        alSetup_controls.Add(lbl_setup_report_v2_rem_hours_11)
        alSetup_controls.Add(lbl_setup_report_v2_rem_hours_12)
        alSetup_controls.Add(lbl_setup_report_v2_rem_hours_13)
        alSetup_controls.Add(lbl_setup_report_v2_rem_hours_14)
        alSetup_controls.Add(lbl_setup_report_v2_margin_1)
        alSetup_controls.Add(lbl_setup_report_v2_margin_2)
        alSetup_controls.Add(lbl_setup_report_v2_margin_3)
        alSetup_controls.Add(lbl_setup_report_v2_margin_4)
        alSetup_controls.Add(lbl_setup_report_v2_margin_5)
        alSetup_controls.Add(lbl_setup_report_v2_margin_6)
        alSetup_controls.Add(lbl_setup_report_v2_margin_7)
        alSetup_controls.Add(lbl_setup_report_v2_margin_8)
        alSetup_controls.Add(lbl_setup_report_v2_margin_9)
        alSetup_controls.Add(lbl_setup_report_v2_margin_10)
        alSetup_controls.Add(lbl_setup_report_v2_margin_11)
        alSetup_controls.Add(lbl_setup_report_v2_margin_12)
        alSetup_controls.Add(lbl_setup_report_v2_margin_13)
        alSetup_controls.Add(lbl_setup_report_v2_margin_14)
    End Sub


    ''' <summary>
    ''' The KPI controls come in a triangle: KPI group n has n slots, so each kind has 1 + 2 + 3 + 4
    ''' = 10 entries. The four kinds (group boxes, target labels, text labels and pictures) give 40
    ''' entries in total. Each kind is listed in the same n_m order, so the entry for group n, slot
    ''' m sits at offset n(n-1)/2 + m - 1 within its kind.
    ''' </summary>
    Private Sub add_KPI_controls()
        ' As in add_controls, a failure part way through is logged and swallowed, leaving
        ' AlKPI_controls partly filled with no exception reaching the caller.
        Try
            'KPI panels
            AlKPI_controls.Add(gpbKPI1_1)
            ' The group boxes take zero-based positions 0 to 9. gpbKPI4_1 is at 4 × 3 / 2 + 0 = 6,
            ' after the one KPI1 box, the two KPI2 boxes and the three KPI3 boxes.
            AlKPI_controls.Add(gpbKPI2_1)
            AlKPI_controls.Add(gpbKPI2_2)
            AlKPI_controls.Add(gpbKPI3_1)
            AlKPI_controls.Add(gpbKPI3_2)
            AlKPI_controls.Add(gpbKPI3_3)
            AlKPI_controls.Add(gpbKPI4_1)
            AlKPI_controls.Add(gpbKPI4_2)
            AlKPI_controls.Add(gpbKPI4_3)
            AlKPI_controls.Add(gpbKPI4_4)

            ' The target labels start at zero-based position 10, so lblKPI3_target2 is at 10 + (3
            ' + 1) = 14.
            AlKPI_controls.Add(lblKPI1_target1)
            AlKPI_controls.Add(lblKPI2_target1)
            AlKPI_controls.Add(lblKPI2_target2)
            AlKPI_controls.Add(lblKPI3_target1)
            AlKPI_controls.Add(lblKPI3_target2)
            AlKPI_controls.Add(lblKPI3_target3)
            AlKPI_controls.Add(lblKPI4_target1)
            AlKPI_controls.Add(lblKPI4_target2)
            AlKPI_controls.Add(lblKPI4_target3)
            AlKPI_controls.Add(lblKPI4_target4)

            ' The text labels start at zero-based position 20 and end with lblKPI4_text4 at 29.
            AlKPI_controls.Add(lblKPI1_text1)
            AlKPI_controls.Add(lblKPI2_text1)
            AlKPI_controls.Add(lblKPI2_text2)
            AlKPI_controls.Add(lblKPI3_text1)
            AlKPI_controls.Add(lblKPI3_text2)
            AlKPI_controls.Add(lblKPI3_text3)
            AlKPI_controls.Add(lblKPI4_text1)
            AlKPI_controls.Add(lblKPI4_text2)
            AlKPI_controls.Add(lblKPI4_text3)
            AlKPI_controls.Add(lblKPI4_text4)

            ' The pictures take zero-based positions 30 to 39, closing the list at 40 entries.
            AlKPI_controls.Add(picKPI1_1)
            AlKPI_controls.Add(picKPI2_1)
            AlKPI_controls.Add(picKPI2_2)
            AlKPI_controls.Add(picKPI3_1)
            AlKPI_controls.Add(picKPI3_2)
            AlKPI_controls.Add(picKPI3_3)
            AlKPI_controls.Add(picKPI4_1)
            AlKPI_controls.Add(picKPI4_2)
            AlKPI_controls.Add(picKPI4_3)
            AlKPI_controls.Add(picKPI4_4)

        Catch ex As Exception
            logg("Error , add_KPI_controls" & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Reads three lines, in fixed order, into StrCompany_id, StrCompany_key and IntSlide_show_id.
    ''' Only the line order tells them apart, so a file with the first two lines swapped loads
    ''' without any error.
    ''' </summary>
    Private Sub read_ini()
        Dim fss As FileStream = Nothing
        Dim streamR As StreamReader = Nothing
        ' The path is built from the process's current working directory, not the executable's
        ' folder. Starting the program from another directory makes File.Exists return False and
        ' sends control to the frmIni branch.
        Dim Inifile As String = Directory.GetCurrentDirectory & "\fensavo_attention_ini.txt"
        ' Existence is checked once, before the Try. That single result decides which branch runs,
        ' and the file is not checked again afterwards.
        Dim iniExist As Boolean = File.Exists(Inifile)

        Try
            If iniExist Then

                ' Because the file was found just above, OpenOrCreate normally only opens it.
                ' Access is read-only, so nothing is written through this stream.
                fss = New FileStream(Inifile, System.IO.FileMode.OpenOrCreate, System.IO.FileAccess.Read)
                streamR = New StreamReader(fss)
                ' ReadLine returns Nothing past the end of the file, so a file with fewer lines
                ' leaves the later string fields Nothing. CInt of a Nothing string yields 0, so a
                ' two-line file sets IntSlide_show_id to 0 instead of failing.
                StrCompany_id = streamR.ReadLine()
                StrCompany_key = streamR.ReadLine()
                ' A third line that is not a number, such as abc, makes CInt throw an
                ' InvalidCastException. By then both string fields have already been assigned, and
                ' the exception goes to the general handler below.
                IntSlide_show_id = CInt(streamR.ReadLine())
                ' Closing the reader also closes the FileStream under it. Setting both references
                ' to Nothing afterwards keeps the Finally block from closing them a second time.
                streamR.Close()
                streamR = Nothing
                fss.Dispose()
                fss = Nothing
            Else
                ' No settings are read in this branch. The three fields keep whatever values they
                ' held before, and the file is not read back after the dialog closes, so reading
                ' it needs another call to read_ini.
                streamR = Nothing
                fss = Nothing
                ' frmIni is shown modally, so read_ini does not return until the user closes it.
                ' Dispose is called explicitly because a form shown with ShowDialog is not
                ' disposed when it closes.
                Dim ini_form As New frmIni
                ini_form.StrForm_head = "fensavo_attention - Ini"
                ' The name is passed with its leading backslash, the same suffix that is appended
                ' to the working directory to build Inifile above.
                ini_form.StrIni_file = "\fensavo_attention_ini.txt"
                ini_form.ShowDialog()
                ini_form.Dispose()
            End If
        Catch ex As System.IO.FileNotFoundException
        Catch ex As Exception
            ' Any other failure, such as a non-numeric third line or an unreadable file, is logged
            ' by its message only. The FileNotFoundException caught just above is dropped without
            ' any log entry.
            logg(ex.Message)
        Finally
            ' These lines run on every exit path. After a successful read both references are
            ' already Nothing, so this cleanup only matters when an exception left the reader or
            ' the stream open.
            If streamR IsNot Nothing Then streamR.Close()
            If fss IsNot Nothing Then fss.Dispose()
        End Try
    End Sub


#End Region

End Class
