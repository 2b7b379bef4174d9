' Removes the report selection controls from frmClient, a DevExpress XtraForm, by disposing every
' one that has been assigned. The class part declares a long list of per-report fields typed as
' Control, and empty_report_control checks each of them, and a few more, for Nothing before
' calling Dispose. Because a disposed WinForms control also leaves its parent's Controls
' collection, the controls disappear from the form with no explicit Remove call. The method also
' resets strReport_selection_loaded and empties lblMessage. Any exception is logged and sent to
' Bugsnag rather than passed to the caller.
Imports System
Imports System.Windows.Forms
Imports DevExpress.Charts.Model
Imports DevExpress.DataAccess.Wizard.Presenters
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Imports DevExpress.XtraPivotGrid
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraRichEdit
Imports DevExpress.Images
Imports DevExpress.Office.History
Imports DevExpress.Spreadsheet
Imports DevExpress.Utils
Imports DevExpress.Pdf.Native
Imports DevExpress.Spreadsheet.Functions
Imports DevExpress.XtraLayout.Customization
Imports DevExpress.XtraSpreadsheet.Commands
Imports OpcLabs.EasyOpc.UA.Service.Response
Imports System.Net.Mail
Imports dratenex.frmClient
Imports DevExpress.XtraRichEdit.API.Native
Imports DevExpress.XtraSpreadsheet.Menu
Imports System.Security.Cryptography.X509Certificates
Imports DevExpress.LookAndFeel
Imports DevExpress.Utils.Styles
Imports DevExpress.Utils.Filtering.Internal
Imports dratenex.modMySql
Imports DevExpress.CodeParser


Partial Public Class frmClient
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' The filter, option and button controls a report may put on the report selection panel.
    ''' Each stays Nothing until a report creates it; empty_report_control disposes the ones set.
    ''' </summary>
    Private lblGrouping_term, cmbGrouping_term, lblInternal_activities_part_end,
            txtInternal_activities_part_end, lblInternal_activities_status_end,
            lblInternal_activities_part_start, txtInternal_activities_part_start,
            lblInternal_activities_wo_start, txtInternal_activities_wo_start,
            lblInternal_activities_wo_end, txtInternal_activities_wo_end,
            cmbInternal_activities_status_end, lblInternal_activities_type_end,
            cmbInternal_activities_type_end, lblDepartment, cmbDepartment, lblMachine, cmbMachine,
            lblReport_layout, ucReport_layout, cbxOrder_started, lblOrder_started, lblPart, cmbPart,
            cmbExclude_stopreason1, lblExclude_stopreason1, cmbExclude_stopreason2,
            lblExclude_stopreason2, cmbExclude_stopreason3, lblExclude_stopreason3,
            cmbExclude_stopreason4, lblExclude_stopreason4, lblStopreason, cmbStopreason,
            lblStopreason_to, cmbStopreason_to, lblVariant, cmbVariant, lblShift, cmbShift,
            lblStart_date, lblProduction_time_chooser, cmbProduction_time_chooser, dtpStart_date,
            rvlcLayout_chooser, lblLayout_chooser, txtStart_date, lblStop_date, dtpStop_date,
            txtStop_date, btnShow_report, btnReport_settings, cmbStart_date, lblStart_time,
            lblStop_time, dtpStart_time, dtpStop_time, cbxProd_choice, cbxStop_choice,
            lblProd_choice, lblStop_choice, cbxRun_time_choice, lblRun_time_choice, lblDepartment_to,
            cmbDepartment_to, lblWork_order_no, txtWork_order_no, lblOp_number, txtOp_number,
            lblPart_from, cmbPart_from, lblPart_to, cbxFollowup_checklist_summary,
            cbxFollowup_checklist_list, txtPart_to, txtPart_from, cmbActivity_from, cmbActivity_to,
            lblActivity_from, lblActivity_to, cmbPart_to, lblRows, txtRows, lblMachine_to,
            cmbMachine_to, lblProd_time, cbxProd_time, lblShift_from, cmbShift_from, lblShift_to,
            cmbShift_to, lblCategory_from, cmbCategory_from, lblCategory_to, cmbCategory_to,
            lblZone_from, cmbZone_from, lblZone_to, cmbZone_to, lblAction_from, cmbAction_from,
            lblAction_to, cmbAction_to, lblStatus_from, cmbStatus_from, lblStatus_to, cmbStatus_to,
            cbxPlanned_setup_time_choice, lblPlanned_setup_time_choice, cmbInternal_activities_type,
            lblInternal_activities_type, cmbInternal_activities_status,
            lblInternal_activities_status, lblType_of_date, cmbType_of_date, lblEmployee_from,
            cmbEmployee_from, lblEmployee_to, cmbEmployee_to, lblTool_id_from, txtTool_id_from,
            cmbTool_id_from, lblTool_id_to, txtTool_id_to, cmbTool_id_to, lblTool_type_from,
            cmbTool_type_from, lblTool_type_to, cmbTool_type_to, lblTool_marginal_to_intervall,
            txtTool_marginal_to_intervall, lblFrom_line, lblTo_line, cbxFrom_line, cbxTo_line,
            lblUnit, cmbUnit, cbxGroup_on_machine, lblSetup_type_from, cmbSetup_type_from,
            lblSetup_type_to, cmbSetup_type_to, lblInclude_service_interval,
            cbxInclude_service_interval, lblProcess_value_from, lblProcess_value_to,
            cmbProcess_value_from, cmbProcess_value_to, lblProcess_work_order_no_from,
            lblProcess_work_order_no_to, cmbProcess_work_order_no_from, cmbProcess_work_order_no_to,
            btnAbort_creation_of_data, txtFrom_Card_no, lblFrom_Card_no, txtTo_Card_no,
            lblTo_Card_no, btnSearch_to_card_no, lblShow_shifts, cbxShow_shift,
            lblShow_percentage_good_qty, cbxShow_percentage_good_qty, cbxShow_cycles,
            cbxWeighted_scrap, lblWeighted_scrap, lblShow_cycles, lblScrap_reason, cmbScrap_reason,
            btnProcess_values, lblAvailability_levels, cmbAvailability_levels, lblSort_order,
            cmbSort_order, lblShow_description, chkShow_description, lblGroup_by_group,
            chkGroup_by_group, btnSelect_process_values, lblCard_no, txtCard_no,
            lblwork_order_operation, cmbOperation_no, lstProcess_values_selected,
            tipTime_interval_picker, lblTime_interval_picker, cbxShow_efficiency_production,
            cbxShow_n_top_deviation, cbxShow_parts_production, cbxShow_statistics_production,
            lblTool_service, cmbMulti_select_service, cmbTool_service_number,
            lblAllowed_negative_deviation, txtAllowed_negative_deviation,
            lblAllowed_positive_deviation, txtAllowed_positive_deviation, lblDeviation_type,
            cbxDeviation_type, cbxDeviation_type_tak, lblExclude_orders, cbxExclude_orders,
            cmbScrap_reason_from, cmbScrap_reason_to, lblScrap_reason_from, lblScrap_reason_to,
            cbxVariant, cmbGrouping_term_time, cmbGrouping_term_object, lblGrouping_term_time,
            lblGrouping_term_object, cmbDate_choice, lblDate_choice, lblShow_summation,
            cbxShow_summation, lblReport_title, xscReport_scroll, lblComparing_timespan,
            cbxComparing_timespan, lblSecond_start_time, dtpSecond_start_time, lblSecond_stop_time,
            dtpSecond_stop_time, lblSecond_interval_picker, ucSecond_time_interval_picker,
            lblSecond_layout_chooser, rvlcSecond_layout_chooser, cmbFrom_availability_level,
            lblFrom_availability_level, lblTo_availability_level, cmbTo_availability_level,
            lblExclude_stops, seExclude_stops, lblSQL_query_1, cmbSQL_query_1, lblSQL_query_2,
            cmbSQL_query_2, lblSQL_query_3, cmbSQL_query_3, lblSQL_query_4, cmbSQL_query_4,
            lblSQL_query_5, cmbSQL_query_5, cmbMulti_select_stopreason,
            cmbMulti_select_stopreason_group, lblStopreason_group, ceShow_extended_report_data,
            lblShow_extended_report_data, lblNr_of_stops_greater_than, seNr_of_stops_greater_than,
            cmbMulti_select_status, lblPivot_graph, cbxPivot_graph, lblWork_order_from,
            txtWork_order_from, lblWork_order_to, txtWork_order_to, lblOperation_from,
            txtOperation_from, lblOperation_to, txtOperation_to, lblMulti_select_material_no,
            cmbMulti_select_material_no, cmbMulti_select_machines, lblMulti_select_machines,
            lblMin_order_time, seMin_order_time, lblA_max_100, ceA_max_100,
            lblSuppress_negative_values, ceSuppress_negative_values, ceShow_produced_quantity,
            lblShow_produced_quantity, lblMulti_select_checklist_status,
            cmbMulti_select_checklist_status, lblFollowup_checklist_show_deviation_summation,
            cbxFollowup_checklist_show_deviation_summation, lblMulti_select_part_type,
            cmbMulti_select_part_type, lblAvailability_data_type, cmbAvailability_data_type,
            ucpceProcessValues, cmbProcessValueMachines As Control


    ''' <summary>
    ''' Takes no arguments and returns nothing; all its effects are on the form's own state. Every
    ''' field gets its own If IsNothing test, and no test depends on another, so the result is the
    ''' same whichever fields a report filled in. For example, if only lblShift and cmbShift were
    ''' assigned, exactly two Dispose calls run and every other test falls through. Fields still
    ''' point at the disposed objects afterwards. A disposed control cannot be shown again, so the
    ''' code that builds the next selection has to assign new instances.
    ''' </summary>
    Private Sub empty_report_control()

        ' This reset comes first and sits outside the Try block. The field is therefore cleared
        ' even when a later Dispose throws and the handler ends the method early.
        strReport_selection_loaded = ""
        ' One handler covers the whole sequence. The first exception jumps straight to Catch, so
        ' every field tested after the failing one keeps its control alive and attached to the
        ' form. Moving a test earlier or later changes which controls survive such a failure.
        Try
            ' lblMessage is not one of the per-report fields. It stays on the form and only loses
            ' its text, so a message shown earlier does not remain after the selection controls
            ' are gone.
            lblMessage.Text = ""
            ' IsNothing only protects against fields that were never assigned. Calling Dispose on
            ' Nothing would raise a NullReferenceException, which the Catch would turn into an
            ' early exit that skips everything after it. The same test-then-dispose pattern is
            ' used for every field below.
            If Not IsNothing(lblGrouping_term) Then
                ' Control.Dispose removes the control from its parent's Controls collection,
                ' disposes any child controls it holds and releases its window handle. The field
                ' itself is not set back to Nothing.
                lblGrouping_term.Dispose()
            End If
            If Not IsNothing(cmbGrouping_term) Then
                cmbGrouping_term.Dispose()
            End If

            ' The internal activities start and end controls are tested one by one rather than as
            ' pairs. For example, if a report created txtInternal_activities_part_end without its
            ' label, that single text box is still disposed, and the label test simply falls
            ' through.
            If Not IsNothing(lblInternal_activities_part_end) Then
                lblInternal_activities_part_end.Dispose()
            End If
            If Not IsNothing(txtInternal_activities_part_end) Then
                txtInternal_activities_part_end.Dispose()
            End If
            If Not IsNothing(lblInternal_activities_status_end) Then
                lblInternal_activities_status_end.Dispose()
            End If
            If Not IsNothing(lblInternal_activities_part_start) Then
                lblInternal_activities_part_start.Dispose()
            End If
            If Not IsNothing(txtInternal_activities_part_start) Then
                txtInternal_activities_part_start.Dispose()
            End If
            ' The work order start and end fields follow the same rule. Each label and text box is
            ' a separate reference, so each needs its own test.
            If Not IsNothing(lblInternal_activities_wo_start) Then
                lblInternal_activities_wo_start.Dispose()
            End If
            If Not IsNothing(txtInternal_activities_wo_start) Then
                txtInternal_activities_wo_start.Dispose()
            End If
            If Not IsNothing(lblInternal_activities_wo_end) Then
                lblInternal_activities_wo_end.Dispose()
            End If
            If Not IsNothing(txtInternal_activities_wo_end) Then
                txtInternal_activities_wo_end.Dispose()
            End If
            ' cmbInternal_activities_status_end and cmbInternal_activities_type_end are separate
            ' fields from cmbInternal_activities_status and cmbInternal_activities_type, which are
            ' tested further down. A report may assign both sets, and then both are disposed.
            If Not IsNothing(cmbInternal_activities_status_end) Then
                cmbInternal_activities_status_end.Dispose()
            End If
            If Not IsNothing(lblInternal_activities_type_end) Then
                lblInternal_activities_type_end.Dispose()
            End If
            If Not IsNothing(cmbInternal_activities_type_end) Then
                cmbInternal_activities_type_end.Dispose()
            End If
            ' Department and machine selectors are disposed label first, then combo. The two are
            ' independent objects, so swapping them only matters if one sits inside the other.
            If Not IsNothing(lblDepartment) Then
                lblDepartment.Dispose()
            End If
            If Not IsNothing(cmbDepartment) Then
                cmbDepartment.Dispose()
            End If
            If Not IsNothing(lblMachine) Then
                lblMachine.Dispose()
            End If
            If Not IsNothing(cmbMachine) Then
                cmbMachine.Dispose()
            End If
            If Not IsNothing(lblReport_layout) Then
                lblReport_layout.Dispose()
            End If
            ' ucReport_layout is disposed as a whole. Whatever controls it hosts are disposed
            ' along with it through Control.Dispose, without separate tests here.
            If Not IsNothing(ucReport_layout) Then
                ucReport_layout.Dispose()
            End If
            ' Here the input is disposed before its label. Within a pair, the order has no meaning
            ' for this method beyond which control survives if the first Dispose throws.
            If Not IsNothing(cbxOrder_started) Then
                cbxOrder_started.Dispose()
            End If
            If Not IsNothing(lblOrder_started) Then
                lblOrder_started.Dispose()
            End If


            If Not IsNothing(lblPart) Then
                lblPart.Dispose()
            End If
            If Not IsNothing(cmbPart) Then
                cmbPart.Dispose()
            End If


            ' The four exclusion combos and their labels carry the numbers 1 to 4, and each number
            ' has its own two tests. For example, a report that uses only slots 1 and 2 leaves the
            ' fields for 3 and 4 at Nothing, and their four tests do nothing.
            If Not IsNothing(cmbExclude_stopreason1) Then
                cmbExclude_stopreason1.Dispose()
            End If
            If Not IsNothing(lblExclude_stopreason1) Then
                lblExclude_stopreason1.Dispose()
            End If
            If Not IsNothing(cmbExclude_stopreason2) Then
                cmbExclude_stopreason2.Dispose()
            End If
            If Not IsNothing(lblExclude_stopreason2) Then
                lblExclude_stopreason2.Dispose()
            End If
            If Not IsNothing(cmbExclude_stopreason3) Then
                cmbExclude_stopreason3.Dispose()
            End If
            If Not IsNothing(lblExclude_stopreason3) Then
                lblExclude_stopreason3.Dispose()
            End If
            If Not IsNothing(cmbExclude_stopreason4) Then
                cmbExclude_stopreason4.Dispose()
            End If
            If Not IsNothing(lblExclude_stopreason4) Then
                lblExclude_stopreason4.Dispose()
            End If


            ' The stop reason selector and its _to counterpart are cleared as two separate label
            ' and combo pairs. Either pair may exist without the other.
            If Not IsNothing(lblStopreason) Then
                lblStopreason.Dispose()
            End If
            If Not IsNothing(cmbStopreason) Then
                cmbStopreason.Dispose()
            End If

            If Not IsNothing(lblStopreason_to) Then
                lblStopreason_to.Dispose()
            End If
            If Not IsNothing(cmbStopreason_to) Then
                cmbStopreason_to.Dispose()
            End If

            ' cmbVariant is tested here, while cbxVariant is a separate field tested much further
            ' down. Both can be assigned at the same time, and each is disposed only through its
            ' own test.
            If Not IsNothing(lblVariant) Then
                lblVariant.Dispose()
            End If
            If Not IsNothing(cmbVariant) Then
                cmbVariant.Dispose()
            End If

            If Not IsNothing(lblShift) Then
                lblShift.Dispose()
            End If
            If Not IsNothing(cmbShift) Then
                cmbShift.Dispose()
            End If


            ' The start and stop dates can appear in several forms across the fields: dtp and txt
            ' for both, plus cmbStart_date for the start. Each form has its own test, so whichever
            ' form a report placed on the panel is removed and the rest are skipped.
            If Not IsNothing(lblStart_date) Then
                lblStart_date.Dispose()
            End If
            ' lblProduction_time_chooser and cmbProduction_time_chooser are tested in the middle
            ' of the date fields. Their place in the sequence only affects which controls survive
            ' if an exception occurs.
            If Not IsNothing(lblProduction_time_chooser) Then
                lblProduction_time_chooser.Dispose()
            End If
            If Not IsNothing(cmbProduction_time_chooser) Then
                cmbProduction_time_chooser.Dispose()
            End If

            If Not IsNothing(dtpStart_date) Then
                dtpStart_date.Dispose()
            End If
            ' rvlcLayout_chooser is the first of two layout chooser fields.
            ' rvlcSecond_layout_chooser is disposed later, together with the comparison timespan
            ' controls.
            If Not IsNothing(rvlcLayout_chooser) Then
                rvlcLayout_chooser.Dispose()
            End If
            If Not IsNothing(lblLayout_chooser) Then
                lblLayout_chooser.Dispose()
            End If
            If Not IsNothing(txtStart_date) Then
                txtStart_date.Dispose()
            End If
            If Not IsNothing(lblStop_date) Then
                lblStop_date.Dispose()
            End If
            If Not IsNothing(dtpStop_date) Then
                dtpStop_date.Dispose()
            End If
            If Not IsNothing(txtStop_date) Then
                txtStop_date.Dispose()
            End If

            ' btnShow_report and btnReport_settings are disposed like any other field. After this
            ' method runs, those two button instances cannot be shown again, and a later selection
            ' must create its own buttons.
            If Not IsNothing(btnShow_report) Then
                btnShow_report.Dispose()
            End If
            If Not IsNothing(btnReport_settings) Then
                btnReport_settings.Dispose()
            End If

            If Not IsNothing(cmbStart_date) Then
                cmbStart_date.Dispose()
            End If

            ' Start and stop time pickers have their own label and dtp fields. These are separate
            ' from dtpStart_date and dtpStop_date above, so a report may use either set, or both.
            If Not IsNothing(lblStart_time) Then
                lblStart_time.Dispose()
            End If
            If Not IsNothing(lblStop_time) Then
                lblStop_time.Dispose()
            End If
            If Not IsNothing(dtpStart_time) Then
                dtpStart_time.Dispose()
            End If
            If Not IsNothing(dtpStop_time) Then
                dtpStop_time.Dispose()
            End If

            ' Production and stop choice check boxes are disposed before their labels.
            ' cbxRun_time_choice and its label follow as another independent pair.
            If Not IsNothing(cbxProd_choice) Then
                cbxProd_choice.Dispose()
            End If
            If Not IsNothing(cbxStop_choice) Then
                cbxStop_choice.Dispose()
            End If
            If Not IsNothing(lblProd_choice) Then
                lblProd_choice.Dispose()
            End If
            If Not IsNothing(lblStop_choice) Then
                lblStop_choice.Dispose()
            End If



            If Not IsNothing(cbxRun_time_choice) Then
                cbxRun_time_choice.Dispose()
            End If
            If Not IsNothing(lblRun_time_choice) Then
                lblRun_time_choice.Dispose()
            End If

            ' lblDepartment_to and cmbDepartment_to are separate from lblDepartment and
            ' cmbDepartment. A report may assign one pair or both, and in every case each assigned
            ' control is disposed.
            If Not IsNothing(lblDepartment_to) Then
                lblDepartment_to.Dispose()
            End If
            If Not IsNothing(cmbDepartment_to) Then
                cmbDepartment_to.Dispose()
            End If
            ' lblWork_order_no and txtWork_order_no pair up here, followed by the operation number
            ' label and text box as another independent pair.
            If Not IsNothing(lblWork_order_no) Then
                lblWork_order_no.Dispose()
            End If
            If Not IsNothing(txtWork_order_no) Then
                txtWork_order_no.Dispose()
            End If

            If Not IsNothing(lblOp_number) Then
                lblOp_number.Dispose()
            End If
            If Not IsNothing(txtOp_number) Then
                txtOp_number.Dispose()
            End If

            ' The part range uses several input forms. The _from side has cmbPart_from and
            ' txtPart_from, and the _to side has cmbPart_to and txtPart_to. Their tests are spread
            ' over the next lines, and each is independent, so only the form a report actually
            ' used is disposed.
            If Not IsNothing(lblPart_from) Then
                lblPart_from.Dispose()
            End If
            If Not IsNothing(cmbPart_from) Then
                cmbPart_from.Dispose()
            End If

            If Not IsNothing(lblPart_to) Then
                lblPart_to.Dispose()
            End If
            ' The two follow-up checklist check boxes are tested among the part range fields.
            ' Apart from being in the same Try block, their position has no link to the part
            ' controls.
            If Not IsNothing(cbxFollowup_checklist_summary) Then
                cbxFollowup_checklist_summary.Dispose()
            End If
            If Not IsNothing(cbxFollowup_checklist_list) Then
                cbxFollowup_checklist_list.Dispose()
            End If
            If Not IsNothing(txtPart_to) Then
                txtPart_to.Dispose()
            End If
            If Not IsNothing(txtPart_from) Then
                txtPart_from.Dispose()
            End If
            ' The activity range combos are disposed before their two labels. Four tests are
            ' needed because each side has a label and a combo.
            If Not IsNothing(cmbActivity_from) Then
                cmbActivity_from.Dispose()
            End If

            If Not IsNothing(cmbActivity_to) Then
                cmbActivity_to.Dispose()
            End If
            If Not IsNothing(lblActivity_from) Then
                lblActivity_from.Dispose()
            End If
            If Not IsNothing(lblActivity_to) Then
                lblActivity_to.Dispose()
            End If

            If Not IsNothing(cmbPart_to) Then
                cmbPart_to.Dispose()
            End If
            ' lblRows and txtRows form an independent pair. When they are not assigned, both tests
            ' pass over them without effect.
            If Not IsNothing(lblRows) Then
                lblRows.Dispose()
            End If
            If Not IsNothing(txtRows) Then
                txtRows.Dispose()
            End If

            ' lblMachine_to and cmbMachine_to extend the machine selector tested earlier into a
            ' range. The production time label and check box follow as another pair.
            If Not IsNothing(lblMachine_to) Then
                lblMachine_to.Dispose()
            End If
            If Not IsNothing(cmbMachine_to) Then
                cmbMachine_to.Dispose()
            End If
            If Not IsNothing(lblProd_time) Then
                lblProd_time.Dispose()
            End If
            If Not IsNothing(cbxProd_time) Then
                cbxProd_time.Dispose()
            End If

            ' Shift, category and zone ranges come next: six label and combo pairs tested one
            ' after another, twelve independent tests in total.
            If Not IsNothing(lblShift_from) Then
                lblShift_from.Dispose()
            End If
            If Not IsNothing(cmbShift_from) Then
                cmbShift_from.Dispose()
            End If
            If Not IsNothing(lblShift_to) Then
                lblShift_to.Dispose()
            End If
            If Not IsNothing(cmbShift_to) Then
                cmbShift_to.Dispose()
            End If
            If Not IsNothing(lblCategory_from) Then
                lblCategory_from.Dispose()
            End If
            If Not IsNothing(cmbCategory_from) Then
                cmbCategory_from.Dispose()
            End If
            If Not IsNothing(lblCategory_to) Then
                lblCategory_to.Dispose()
            End If
            If Not IsNothing(cmbCategory_to) Then
                cmbCategory_to.Dispose()
            End If
            If Not IsNothing(lblZone_from) Then
                lblZone_from.Dispose()
            End If
            If Not IsNothing(cmbZone_from) Then
                cmbZone_from.Dispose()
            End If
            If Not IsNothing(lblZone_to) Then
                lblZone_to.Dispose()
            End If
            If Not IsNothing(cmbZone_to) Then
                cmbZone_to.Dispose()
            End If

            ' The action range and the status range below it each take four tests: a label and
            ' combo for the _from side and another for the _to side.
            If Not IsNothing(lblAction_from) Then
                lblAction_from.Dispose()
            End If
            If Not IsNothing(cmbAction_from) Then
                cmbAction_from.Dispose()
            End If
            If Not IsNothing(lblAction_to) Then
                lblAction_to.Dispose()
            End If
            If Not IsNothing(cmbAction_to) Then
                cmbAction_to.Dispose()
            End If


            If Not IsNothing(lblStatus_from) Then
                lblStatus_from.Dispose()
            End If
            If Not IsNothing(cmbStatus_from) Then
                cmbStatus_from.Dispose()
            End If
            If Not IsNothing(lblStatus_to) Then
                lblStatus_to.Dispose()
            End If
            If Not IsNothing(cmbStatus_to) Then
                cmbStatus_to.Dispose()
            End If


            ' The planned setup time check box is disposed before its label, in the same way as
            ' the other choice pairs above.
            If Not IsNothing(cbxPlanned_setup_time_choice) Then
                cbxPlanned_setup_time_choice.Dispose()
            End If
            If Not IsNothing(lblPlanned_setup_time_choice) Then
                lblPlanned_setup_time_choice.Dispose()
            End If

            If Not IsNothing(cmbInternal_activities_type) Then
                cmbInternal_activities_type.Dispose()
            End If
            If Not IsNothing(lblInternal_activities_type) Then
                lblInternal_activities_type.Dispose()
            End If
            If Not IsNothing(cmbInternal_activities_status) Then
                cmbInternal_activities_status.Dispose()
            End If
            If Not IsNothing(lblInternal_activities_status) Then
                lblInternal_activities_status.Dispose()
            End If
            ' The date type selector and the employee range that follows are plain label and combo
            ' pairs. Each field is tested on its own.
            If Not IsNothing(lblType_of_date) Then
                lblType_of_date.Dispose()
            End If
            If Not IsNothing(cmbType_of_date) Then
                cmbType_of_date.Dispose()
            End If
            If Not IsNothing(lblEmployee_from) Then
                lblEmployee_from.Dispose()
            End If
            If Not IsNothing(cmbEmployee_from) Then
                cmbEmployee_from.Dispose()
            End If

            If Not IsNothing(lblEmployee_to) Then
                lblEmployee_to.Dispose()
            End If
            If Not IsNothing(cmbEmployee_to) Then
                cmbEmployee_to.Dispose()
            End If
            ' The tool ID range has three fields per side, label, text box and combo, tested in
            ' that order for _from and then for _to, six tests in total. A report can fill in the
            ' text box or the combo form, and only the assigned one is disposed.
            If Not IsNothing(lblTool_id_from) Then
                lblTool_id_from.Dispose()
            End If
            If Not IsNothing(txtTool_id_from) Then
                txtTool_id_from.Dispose()
            End If
            If Not IsNothing(cmbTool_id_from) Then
                cmbTool_id_from.Dispose()
            End If
            If Not IsNothing(lblTool_id_to) Then
                lblTool_id_to.Dispose()
            End If
            If Not IsNothing(txtTool_id_to) Then
                txtTool_id_to.Dispose()
            End If
            If Not IsNothing(cmbTool_id_to) Then
                cmbTool_id_to.Dispose()
            End If
            ' The tool type range uses label and combo pairs only, four tests in total.
            If Not IsNothing(lblTool_type_from) Then
                lblTool_type_from.Dispose()
            End If
            If Not IsNothing(cmbTool_type_from) Then
                cmbTool_type_from.Dispose()
            End If
            If Not IsNothing(lblTool_type_to) Then
                lblTool_type_to.Dispose()
            End If
            If Not IsNothing(cmbTool_type_to) Then
                cmbTool_type_to.Dispose()
            End If

            ' lblTool_marginal_to_intervall and txtTool_marginal_to_intervall are used here under
            ' their names as declared.
            If Not IsNothing(lblTool_marginal_to_intervall) Then
                lblTool_marginal_to_intervall.Dispose()
            End If
            If Not IsNothing(txtTool_marginal_to_intervall) Then
                txtTool_marginal_to_intervall.Dispose()
            End If
            ' The line range tests both labels first and then both check boxes. This grouping
            ' differs from the label-then-input order used elsewhere, but that has no effect
            ' unless a Dispose throws.
            If Not IsNothing(lblFrom_line) Then
                lblFrom_line.Dispose()
            End If
            If Not IsNothing(lblTo_line) Then
                lblTo_line.Dispose()
            End If
            If Not IsNothing(cbxFrom_line) Then
                cbxFrom_line.Dispose()
            End If
            If Not IsNothing(cbxTo_line) Then
                cbxTo_line.Dispose()
            End If

            ' The unit selector is a label and combo pair. cbxGroup_on_machine follows as a single
            ' check box field.
            If Not IsNothing(lblUnit) Then
                lblUnit.Dispose()
            End If
            If Not IsNothing(cmbUnit) Then
                cmbUnit.Dispose()
            End If
            If Not IsNothing(cbxGroup_on_machine) Then
                cbxGroup_on_machine.Dispose()
            End If

            ' The setup type range is two label and combo pairs. The service interval label and
            ' check box after it are another independent pair.
            If Not IsNothing(lblSetup_type_from) Then
                lblSetup_type_from.Dispose()
            End If
            If Not IsNothing(cmbSetup_type_from) Then
                cmbSetup_type_from.Dispose()
            End If

            If Not IsNothing(lblSetup_type_to) Then
                lblSetup_type_to.Dispose()
            End If
            If Not IsNothing(cmbSetup_type_to) Then
                cmbSetup_type_to.Dispose()
            End If
            If Not IsNothing(lblInclude_service_interval) Then
                lblInclude_service_interval.Dispose()
            End If
            If Not IsNothing(cbxInclude_service_interval) Then
                cbxInclude_service_interval.Dispose()
            End If
            ' The process value range tests both labels and then both combos. The process work
            ' order range that follows uses the same layout.
            If Not IsNothing(lblProcess_value_from) Then
                lblProcess_value_from.Dispose()
            End If
            If Not IsNothing(lblProcess_value_to) Then
                lblProcess_value_to.Dispose()
            End If
            If Not IsNothing(cmbProcess_value_from) Then
                cmbProcess_value_from.Dispose()
            End If
            If Not IsNothing(cmbProcess_value_to) Then
                cmbProcess_value_to.Dispose()
            End If

            If Not IsNothing(lblProcess_work_order_no_from) Then
                lblProcess_work_order_no_from.Dispose()
            End If
            If Not IsNothing(lblProcess_work_order_no_to) Then
                lblProcess_work_order_no_to.Dispose()
            End If
            If Not IsNothing(cmbProcess_work_order_no_from) Then
                cmbProcess_work_order_no_from.Dispose()
            End If
            If Not IsNothing(cmbProcess_work_order_no_to) Then
                cmbProcess_work_order_no_to.Dispose()
            End If
            ' btnAbort_creation_of_data is disposed with the rest. After this call, that button
            ' instance can no longer be clicked or shown.
            If Not IsNothing(btnAbort_creation_of_data) Then
                btnAbort_creation_of_data.Dispose()
            End If

            ' The card number range has a text box, a label and a search button per side, six
            ' tests in total. Each search button is disposed through its own field, independent of
            ' its text box.
            If Not IsNothing(txtFrom_Card_no) Then
                txtFrom_Card_no.Dispose()
            End If
            If Not IsNothing(lblFrom_Card_no) Then
                lblFrom_Card_no.Dispose()
            End If
            If Not IsNothing(btnSearch_from_card_no) Then
                btnSearch_from_card_no.Dispose()
            End If
            If Not IsNothing(txtTo_Card_no) Then
                txtTo_Card_no.Dispose()
            End If
            If Not IsNothing(lblTo_Card_no) Then
                lblTo_Card_no.Dispose()
            End If
            If Not IsNothing(btnSearch_to_card_no) Then
                btnSearch_to_card_no.Dispose()
            End If

            ' The show-options check boxes are interleaved with their labels and the weighted
            ' scrap pair. lblShow_cycles is disposed only after the weighted scrap fields, away
            ' from cbxShow_cycles.
            If Not IsNothing(lblShow_shifts) Then
                lblShow_shifts.Dispose()
            End If
            If Not IsNothing(cbxShow_shift) Then
                cbxShow_shift.Dispose()
            End If
            If Not IsNothing(lblShow_percentage_good_qty) Then
                lblShow_percentage_good_qty.Dispose()
            End If
            If Not IsNothing(cbxShow_percentage_good_qty) Then
                cbxShow_percentage_good_qty.Dispose()
            End If
            If Not IsNothing(cbxShow_cycles) Then
                cbxShow_cycles.Dispose()
            End If

            If Not IsNothing(cbxWeighted_scrap) Then
                cbxWeighted_scrap.Dispose()
            End If
            If Not IsNothing(lblWeighted_scrap) Then
                lblWeighted_scrap.Dispose()
            End If

            If Not IsNothing(lblShow_cycles) Then
                lblShow_cycles.Dispose()
            End If
            ' A single scrap reason label and combo. The scrap reason range fields are separate
            ' and are tested further down.
            If Not IsNothing(lblScrap_reason) Then
                lblScrap_reason.Dispose()
            End If
            If Not IsNothing(cmbScrap_reason) Then
                cmbScrap_reason.Dispose()
            End If

            ' btnProcess_values is one of several process value fields spread through the method.
            ' The others are btnSelect_process_values, lstProcess_values_selected,
            ' ucpceProcessValues and cmbProcessValueMachines, and each one is tested where it
            ' appears.
            If Not IsNothing(btnProcess_values) Then
                btnProcess_values.Dispose()
            End If

            ' The availability levels selector is tested here. The availability level range and
            ' the availability data type pairs are tested near the end.
            If Not IsNothing(lblAvailability_levels) Then
                lblAvailability_levels.Dispose()
            End If
            If Not IsNothing(cmbAvailability_levels) Then
                cmbAvailability_levels.Dispose()
            End If

            ' The sort order, show description and group by group pairs use cmb and chk fields.
            ' Each pair is disposed label first.
            If Not IsNothing(lblSort_order) Then
                lblSort_order.Dispose()
            End If
            If Not IsNothing(cmbSort_order) Then
                cmbSort_order.Dispose()
            End If
            If Not IsNothing(lblShow_description) Then
                lblShow_description.Dispose()
            End If
            If Not IsNothing(chkShow_description) Then
                chkShow_description.Dispose()
            End If
            If Not IsNothing(lblGroup_by_group) Then
                lblGroup_by_group.Dispose()
            End If
            If Not IsNothing(chkGroup_by_group) Then
                chkGroup_by_group.Dispose()
            End If
            If Not IsNothing(btnSelect_process_values) Then
                btnSelect_process_values.Dispose()
            End If
            ' lblCard_no and txtCard_no are a single card number pair, separate from the card
            ' number range fields above.
            If Not IsNothing(lblCard_no) Then
                lblCard_no.Dispose()
            End If
            If Not IsNothing(txtCard_no) Then
                txtCard_no.Dispose()
            End If

            ' The work order fields are tested again here. After that come lblwork_order_operation
            ' and cmbOperation_no, which are separate fields from lblOp_number and txtOp_number.
            If Not IsNothing(txtWork_order_no) Then
                txtWork_order_no.Dispose()
            End If
            If Not IsNothing(lblWork_order_no) Then
                lblWork_order_no.Dispose()
            End If
            If Not IsNothing(lblwork_order_operation) Then
                lblwork_order_operation.Dispose()
            End If
            If Not IsNothing(cmbOperation_no) Then
                cmbOperation_no.Dispose()
            End If


            If Not IsNothing(lstProcess_values_selected) Then
                lstProcess_values_selected.Dispose()
            End If


            ' tipTime_interval_picker and its label go here. ucSecond_time_interval_picker and its
            ' label are part of the comparison timespan group later on.
            If Not IsNothing(tipTime_interval_picker) Then
                tipTime_interval_picker.Dispose()
            End If

            If Not IsNothing(lblTime_interval_picker) Then
                lblTime_interval_picker.Dispose()
            End If


            ' Four production check boxes are tested one after another. Each is a separate field
            ' that a report may or may not assign.
            If Not IsNothing(cbxShow_efficiency_production) Then
                cbxShow_efficiency_production.Dispose()
            End If

            If Not IsNothing(cbxShow_n_top_deviation) Then
                cbxShow_n_top_deviation.Dispose()
            End If
            If Not IsNothing(cbxShow_parts_production) Then
                cbxShow_parts_production.Dispose()
            End If

            If Not IsNothing(cbxShow_statistics_production) Then
                cbxShow_statistics_production.Dispose()
            End If

            ' The tool service label is followed by two combo fields, cmbMulti_select_service and
            ' cmbTool_service_number. Each is disposed on its own.
            If Not IsNothing(lblTool_service) Then
                lblTool_service.Dispose()
            End If

            If Not IsNothing(cmbMulti_select_service) Then
                cmbMulti_select_service.Dispose()
            End If

            If Not IsNothing(cmbTool_service_number) Then
                cmbTool_service_number.Dispose()
            End If

            ' The allowed negative and positive deviation fields are two label and text box pairs,
            ' four tests in total.
            If Not IsNothing(lblAllowed_negative_deviation) Then
                lblAllowed_negative_deviation.Dispose()
            End If

            If Not IsNothing(txtAllowed_negative_deviation) Then
                txtAllowed_negative_deviation.Dispose()
            End If

            If Not IsNothing(lblAllowed_positive_deviation) Then
                lblAllowed_positive_deviation.Dispose()
            End If

            If Not IsNothing(txtAllowed_positive_deviation) Then
                txtAllowed_positive_deviation.Dispose()
            End If

            ' lblDeviation_type goes with two check box fields, cbxDeviation_type and
            ' cbxDeviation_type_tak. Both are tested separately.
            If Not IsNothing(lblDeviation_type) Then
                lblDeviation_type.Dispose()
            End If


            If Not IsNothing(cbxDeviation_type) Then
                cbxDeviation_type.Dispose()
            End If
            If Not IsNothing(cbxDeviation_type_tak) Then
                cbxDeviation_type_tak.Dispose()
            End If

            If Not IsNothing(lblExclude_orders) Then
                lblExclude_orders.Dispose()
            End If

            If Not IsNothing(cbxExclude_orders) Then
                cbxExclude_orders.Dispose()
            End If


            ' For the scrap reason range, both combos are disposed first and then both labels.
            If Not IsNothing(cmbScrap_reason_from) Then
                cmbScrap_reason_from.Dispose()
            End If

            If Not IsNothing(cmbScrap_reason_to) Then
                cmbScrap_reason_to.Dispose()
            End If
            If Not IsNothing(lblScrap_reason_from) Then
                lblScrap_reason_from.Dispose()
            End If

            If Not IsNothing(lblScrap_reason_to) Then
                lblScrap_reason_to.Dispose()
            End If


            If Not IsNothing(cbxVariant) Then
                cbxVariant.Dispose()
            End If

            ' cmbGrouping_term_time and cmbGrouping_term_object, with their labels, are separate
            ' from lblGrouping_term and cmbGrouping_term, which are disposed at the start. A
            ' report may use the single pair, the split pair, or both.
            If Not IsNothing(cmbGrouping_term_time) Then
                cmbGrouping_term_time.Dispose()
            End If
            If Not IsNothing(cmbGrouping_term_object) Then
                cmbGrouping_term_object.Dispose()
            End If

            If Not IsNothing(lblGrouping_term_time) Then
                lblGrouping_term_time.Dispose()
            End If
            If Not IsNothing(lblGrouping_term_object) Then
                lblGrouping_term_object.Dispose()
            End If

            ' The date choice, show summation and report title controls are each tested one by
            ' one.
            If Not IsNothing(cmbDate_choice) Then
                cmbDate_choice.Dispose()
            End If
            If Not IsNothing(lblDate_choice) Then
                lblDate_choice.Dispose()
            End If

            If Not IsNothing(lblShow_summation) Then
                lblShow_summation.Dispose()
            End If
            If Not IsNothing(cbxShow_summation) Then
                cbxShow_summation.Dispose()
            End If

            If Not IsNothing(lblReport_title) Then
                lblReport_title.Dispose()
            End If
            If Not IsNothing(txtReport_title) Then
                txtReport_title.Dispose()
            End If

            ' cmbReport_add_tag is a single field with no paired label in this sequence. The same
            ' test-then-dispose rule applies to it.
            If Not IsNothing(cmbReport_add_tag) Then
                cmbReport_add_tag.Dispose()
            End If

            ' Disposing a control also disposes every control placed inside it. Any field whose
            ' control is a child of xscReport_scroll is already disposed when its own test runs
            ' later, but its field is still not Nothing.
            If Not IsNothing(xscReport_scroll) Then
                xscReport_scroll.Dispose()
            End If

            ' The comparison timespan group takes ten tests: its own label and check box, then the
            ' second start time, second stop time, second interval picker and second layout
            ' chooser. Each of those is a label and input pair.
            If Not IsNothing(lblComparing_timespan) Then
                lblComparing_timespan.Dispose()
            End If
            If Not IsNothing(cbxComparing_timespan) Then
                cbxComparing_timespan.Dispose()
            End If
            If Not IsNothing(lblSecond_start_time) Then
                lblSecond_start_time.Dispose()
            End If
            If Not IsNothing(dtpSecond_start_time) Then
                dtpSecond_start_time.Dispose()
            End If

            If Not IsNothing(lblSecond_stop_time) Then
                lblSecond_stop_time.Dispose()
            End If
            If Not IsNothing(dtpSecond_stop_time) Then
                dtpSecond_stop_time.Dispose()
            End If
            If Not IsNothing(lblSecond_interval_picker) Then
                lblSecond_interval_picker.Dispose()
            End If
            If Not IsNothing(ucSecond_time_interval_picker) Then
                ucSecond_time_interval_picker.Dispose()
            End If
            If Not IsNothing(lblSecond_layout_chooser) Then
                lblSecond_layout_chooser.Dispose()
            End If
            If Not IsNothing(rvlcSecond_layout_chooser) Then
                rvlcSecond_layout_chooser.Dispose()
            End If
            ' The availability level range is tested combo, label, label, combo. The
            ' lblExclude_stops and seExclude_stops pair follows.
            If Not IsNothing(cmbFrom_availability_level) Then
                cmbFrom_availability_level.Dispose()
            End If
            If Not IsNothing(lblFrom_availability_level) Then
                lblFrom_availability_level.Dispose()
            End If
            If Not IsNothing(lblTo_availability_level) Then
                lblTo_availability_level.Dispose()
            End If
            If Not IsNothing(cmbTo_availability_level) Then
                cmbTo_availability_level.Dispose()
            End If

            If Not IsNothing(lblExclude_stops) Then
                lblExclude_stops.Dispose()
            End If
            If Not IsNothing(seExclude_stops) Then
                seExclude_stops.Dispose()
            End If

            ' The five SQL query selectors are label and combo pairs numbered 1 to 5, ten tests in
            ' total. Any subset can be assigned.
            If Not IsNothing(lblSQL_query_1) Then
                lblSQL_query_1.Dispose()
            End If
            If Not IsNothing(cmbSQL_query_1) Then
                cmbSQL_query_1.Dispose()
            End If

            If Not IsNothing(lblSQL_query_2) Then
                lblSQL_query_2.Dispose()
            End If
            If Not IsNothing(cmbSQL_query_2) Then
                cmbSQL_query_2.Dispose()
            End If
            If Not IsNothing(lblSQL_query_3) Then
                lblSQL_query_3.Dispose()
            End If
            If Not IsNothing(cmbSQL_query_3) Then
                cmbSQL_query_3.Dispose()
            End If
            If Not IsNothing(lblSQL_query_4) Then
                lblSQL_query_4.Dispose()
            End If
            If Not IsNothing(cmbSQL_query_4) Then
                cmbSQL_query_4.Dispose()
            End If

            If Not IsNothing(lblSQL_query_5) Then
                lblSQL_query_5.Dispose()
            End If
            If Not IsNothing(cmbSQL_query_5) Then
                cmbSQL_query_5.Dispose()
            End If
            ' cmbMulti_select_stopreason and cmbMulti_select_stopreason_group are separate fields.
            ' The only label tested next to them is lblStopreason_group.
            If Not IsNothing(cmbMulti_select_stopreason) Then
                cmbMulti_select_stopreason.Dispose()
            End If


            If Not IsNothing(cmbMulti_select_stopreason_group) Then
                cmbMulti_select_stopreason_group.Dispose()
            End If
            If Not IsNothing(lblStopreason_group) Then
                lblStopreason_group.Dispose()
            End If

            ' The extended report data fields, ceShow_extended_report_data and its label, are
            ' followed by the stop count threshold pair lblNr_of_stops_greater_than and
            ' seNr_of_stops_greater_than.
            If Not IsNothing(ceShow_extended_report_data) Then
                ceShow_extended_report_data.Dispose()
            End If

            If Not IsNothing(lblShow_extended_report_data) Then
                lblShow_extended_report_data.Dispose()
            End If

            If Not IsNothing(lblNr_of_stops_greater_than) Then
                lblNr_of_stops_greater_than.Dispose()
            End If
            If Not IsNothing(seNr_of_stops_greater_than) Then
                seNr_of_stops_greater_than.Dispose()
            End If

            ' cmbMulti_select_status is tested alone. The pivot graph label and check box come
            ' right after it.
            If Not IsNothing(cmbMulti_select_status) Then
                cmbMulti_select_status.Dispose()
            End If

            If Not IsNothing(lblPivot_graph) Then
                lblPivot_graph.Dispose()
            End If
            If Not IsNothing(cbxPivot_graph) Then
                cbxPivot_graph.Dispose()
            End If
            ' The work order range and the operation range each use label and text box pairs.
            ' These fields are separate from txtWork_order_no and txtOp_number.
            If Not IsNothing(lblWork_order_from) Then
                lblWork_order_from.Dispose()
            End If
            If Not IsNothing(txtWork_order_from) Then
                txtWork_order_from.Dispose()
            End If

            If Not IsNothing(lblWork_order_to) Then
                lblWork_order_to.Dispose()
            End If
            If Not IsNothing(txtWork_order_to) Then
                txtWork_order_to.Dispose()
            End If

            If Not IsNothing(lblOperation_from) Then
                lblOperation_from.Dispose()
            End If
            If Not IsNothing(txtOperation_from) Then
                txtOperation_from.Dispose()
            End If

            If Not IsNothing(lblOperation_to) Then
                lblOperation_to.Dispose()
            End If
            If Not IsNothing(txtOperation_to) Then
                txtOperation_to.Dispose()
            End If

            ' The material number and machine multi-select fields are disposed here. For the
            ' machines, the combo is disposed before its label.
            If Not IsNothing(lblMulti_select_material_no) Then
                lblMulti_select_material_no.Dispose()
            End If

            If Not IsNothing(cmbMulti_select_material_no) Then
                cmbMulti_select_material_no.Dispose()
            End If

            If Not IsNothing(cmbMulti_select_machines) Then
                cmbMulti_select_machines.Dispose()
            End If
            If Not IsNothing(lblMulti_select_machines) Then
                lblMulti_select_machines.Dispose()
            End If

            ' lblMin_order_time and seMin_order_time are the next pair, followed by lblA_max_100
            ' and ceA_max_100 under their names as declared.
            If Not IsNothing(lblMin_order_time) Then
                lblMin_order_time.Dispose()
            End If
            If Not IsNothing(seMin_order_time) Then
                seMin_order_time.Dispose()
            End If

            If Not IsNothing(lblA_max_100) Then
                lblA_max_100.Dispose()
            End If
            If Not IsNothing(ceA_max_100) Then
                ceA_max_100.Dispose()
            End If
            ' The suppress negative values pair and the produced quantity pair below it each take
            ' two tests.
            If Not IsNothing(lblSuppress_negative_values) Then
                lblSuppress_negative_values.Dispose()
            End If
            If Not IsNothing(ceSuppress_negative_values) Then
                ceSuppress_negative_values.Dispose()
            End If


            If Not IsNothing(ceShow_produced_quantity) Then
                ceShow_produced_quantity.Dispose()
            End If
            If Not IsNothing(lblShow_produced_quantity) Then
                lblShow_produced_quantity.Dispose()
            End If


            ' The checklist status multi-select and the follow-up deviation summation fields are
            ' label and input pairs.
            If Not IsNothing(lblMulti_select_checklist_status) Then
                lblMulti_select_checklist_status.Dispose()
            End If
            If Not IsNothing(cmbMulti_select_checklist_status) Then
                cmbMulti_select_checklist_status.Dispose()
            End If


            If Not IsNothing(lblFollowup_checklist_show_deviation_summation) Then
                lblFollowup_checklist_show_deviation_summation.Dispose()
            End If

            If Not IsNothing(cbxFollowup_checklist_show_deviation_summation) Then
                cbxFollowup_checklist_show_deviation_summation.Dispose()
            End If


            ' The part type multi-select and the availability data type selector are the last two
            ' label and input pairs.
            If Not IsNothing(lblMulti_select_part_type) Then
                lblMulti_select_part_type.Dispose()
            End If

            If Not IsNothing(cmbMulti_select_part_type) Then
                cmbMulti_select_part_type.Dispose()
            End If

            If Not IsNothing(lblAvailability_data_type) Then
                lblAvailability_data_type.Dispose()
            End If

            If Not IsNothing(cmbAvailability_data_type) Then
                cmbAvailability_data_type.Dispose()
            End If


            ' ucpceProcessValues and cmbProcessValueMachines are the final tests. If a Dispose
            ' earlier in the sequence throws, these two controls are not reached and stay on the
            ' form.
            If Not IsNothing(ucpceProcessValues) Then
                ucpceProcessValues.Dispose()
            End If

            If Not IsNothing(cmbProcessValueMachines) Then
                cmbProcessValueMachines.Dispose()
            End If


        Catch ex As Exception
            ' Only ex.Message reaches the local log, together with the method name. The full
            ' exception goes to Bugsnag two lines below.
            modShared.logg("Errors occurred in empty_report_control, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            ' The breadcrumb is recorded before Notify, so the Bugsnag report sent next carries it
            ' along with the exception.
            modBugsnag.LeaveBreadCrumbs("Errors occurred in frmClient - empty_report_control", Bugsnag.BreadcrumbType.Log, Nothing)
            ' The exception is not rethrown. The caller continues as if the clean-up had finished,
            ' even though controls after the failing test were never disposed.
            modBugsnag.bugsnagClient.Notify(ex)
        End Try



    End Sub


End Class
