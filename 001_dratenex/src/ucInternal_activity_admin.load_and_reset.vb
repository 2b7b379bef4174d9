' Sets up the administration control for internal activities and starts loading the data it shows.
' The constructor places the multiple-checklist control and binds a layout handler to the
' activities grid. On Load, captions are translated, reset starts every background loader, and
' Record_no is then set to -1 so the control opens with no record selected. The loaders run
' concurrently and report back through their own events, so reset returns before any data has
' arrived. Record_no is the shared selection state: its setter keeps the buttons and the checklist
' control in step with it.
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.ListBoxControl
Imports DevExpress.Spreadsheet
Imports DevExpress.Data.Filtering
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Columns
Imports NCalc
Imports DevExpress.XtraGrid.Views.Layout
Imports DevExpress.XtraEditors
Imports BalzacOutputHandler
Imports DevExpress.XtraEditors.Mask.Design
Imports DevExpress.XtraEditors.Mask


Partial Public Class ucInternal_activity_admin 'variables
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Each worker is started once per reset call, from fill_comboboxes or load_activities. A
    ''' BackgroundWorker throws InvalidOperationException if RunWorkerAsync is called while it is
    ''' still busy. A second reset before the first has finished can therefore end in the catch
    ''' blocks.
    ''' </summary>
    Private WithEvents bgwload_tools As New System.ComponentModel.BackgroundWorker
    Private WithEvents bgwload_authentication_mode As New System.ComponentModel.BackgroundWorker
    Private WithEvents bgwload_special_functions As New System.ComponentModel.BackgroundWorker
    Private WithEvents bgwload_input_groups As New System.ComponentModel.BackgroundWorker
    Private WithEvents bgwload_duration_type As New System.ComponentModel.BackgroundWorker
    Private WithEvents bgwload_extra_info_types As New System.ComponentModel.BackgroundWorker
    Private WithEvents bgwload_process_values As New System.ComponentModel.BackgroundWorker
    Private WithEvents bgwload_function As New System.ComponentModel.BackgroundWorker
    Private WithEvents bgwload_multiple_order_settings As New System.ComponentModel.BackgroundWorker
    Private WithEvents bgwload_activities As New System.ComponentModel.BackgroundWorker
#Region "EVALUATION ROUTINE BEFORE HANDS OF ?? Version 5.0.36"
    ''' <summary>
    ''' Only read here when fill_comboboxes writes its timing summary.
    ''' </summary>
    Dim bolOld_routine As Boolean = False
    Dim rules As New List(Of TextToValue)
#End Region
    Dim tlTable As New Translate_Tables
    ''' <summary>
    ''' -1 means no record is selected, and enable_buttons keeps Update disabled in that state.
    ''' </summary>
    Dim selectedRecord_no As Integer = -1 'record nr
    Dim bolLoad_layout As Boolean = True 'load grid layout
    ''' <summary>
    ''' Consulted by IsColumnVisible; a column counts as visible only if its name exactly matches
    ''' one of these entries.
    ''' </summary>
    Dim VisibleColumns() As String = {"description", "machine_id", "part_no", "op_no", "schema_description", "type_description", "tool_id", "process_values"}
    ''' <summary>
    ''' Bound WithEvents to the shared usFensavo.dataManager instance, so this control can handle
    ''' that manager's events. It is assigned when the field is initialised, which happens before
    ''' the constructor body runs.
    ''' </summary>
    Private WithEvents dmDataManager As clsDataManager = usFensavo.dataManager

    Public Sub New()
        ' This call is required by the designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
        activityMultipleChecklist.Dock = DockStyle.Fill
        ' The checklist control is docked to fill the group box, so it takes the whole box area.
        Me.gbxUseMultipleChecklists.Controls.Add(activityMultipleChecklist)
        ' The enabled state is copied from the checkbox once, at construction, so it starts
        ' matching the checkbox's current value.
        activityMultipleChecklist.Enabled = cbxUseMultipleChecklists.Checked
        ' The layout handler is tied to the gcActivities grid. It is keyed by the current user
        ' plus the function name below, so each user gets a separate stored layout for this
        ' screen.
        lhLayout_handler = New Layout_Handler(gcActivities)
        Me.lhLayout_handler.Owner = usFensavo.Username
        Me.lhLayout_handler.function_name = "admin_internal_activities"
        Me.lhLayout_handler.custom_overview_menu_name = "table"
    End Sub

    ''' <summary>
    ''' The field is written before enable_buttons runs because that method reads selectedRecord_no;
    ''' reversing the order would set the buttons from the previous selection. The new number is
    ''' also pushed to the checklist control so it follows the selected activity.
    ''' </summary>
    Public Property Record_no() As Integer
        Get
            Return Me.selectedRecord_no
        End Get
        Set(ByVal value As Integer)
            selectedRecord_no = value
            Me.enable_buttons()
            Me.activityMultipleChecklist.SelectedActivityRecordNo = value
        End Set
    End Property
    ''' <summary>
    ''' Record_no is set to -1 after reset, so the control starts with Update disabled and the
    ''' checklist control holding no activity.
    ''' </summary>
    Private Sub ucInternal_activity_admin_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        tlTable.load_translation()
        translate()
        reset()
        Record_no = -1
    End Sub
    ''' <summary>
    ''' The loaders started here return immediately, so clear_input runs before any combobox or grid
    ''' data has been loaded. If any step throws, the remaining steps are skipped and only the
    ''' message is logged. For example, a busy worker in fill_comboboxes means the activities are
    ''' not reloaded and the input is not cleared.
    ''' </summary>
    Public Sub reset()
        Try

            fill_comboboxes()

            load_activities()
            start_data_manager_load()

            clear_input()
        Catch ex As Exception
            modShared.logg("Exception in ucInternal_activity_admin - reset, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try

    End Sub
    ''' <summary>
    ''' Each caption is looked up by numeric id through tlFensavo.Tl. All lookups share one Try
    ''' block, so an exception leaves every caption after the failing one untranslated.
    ''' </summary>
    Private Sub translate()
        Try
            chkIncludeQuestionsWithDeviations.Text = tlFensavo.Tl(7692)

            lblMaintenance_ID.Text = tlFensavo.Tl(7554)
            lblShow_extra_desc_instead_of_pdf.Text = tlFensavo.Tl(7555)

            tbpActivities.Text = tlFensavo.Tl(289)
            tbpOutput.Text = tlFensavo.Tl(4604)
            tabpOk.Text = tlFensavo.Tl(644)
            tabpDeviation.Text = tlFensavo.Tl(1044)

            tabpCanceled.Text = tlFensavo.Tl(710)
            tabpCreated.Text = tlFensavo.Tl(1097)


            gbxInternal_activity.Text = tlFensavo.Tl(898)
            gbcList_of_internal_activities.Text = tlFensavo.Tl(4896)
            lblChecklist.Text = tlFensavo.Tl(938)
            lblDescription.Text = tlFensavo.Tl(19)
            lblDuration.Text = tlFensavo.Tl(389)
            lblMachine_id.Text = tlFensavo.Tl(1738)
            lbloperation_number.Text = tlFensavo.Tl(4897)
            lblPart_no.Text = tlFensavo.Tl(1594)
            ' The unit suffix is appended after the translated text, giving "<text> (min)".
            lblPre_create.Text = tlFensavo.Tl(4898) & " (min)"
            lblRules.Text = tlFensavo.Tl(1007)
            lblSchedule.Text = tlFensavo.Tl(4882)
            lblType.Text = tlFensavo.Tl(361)
            lblZone.Text = tlFensavo.Tl(331)
            lblCategory.Text = tlFensavo.Tl(332)
            lblTool_id.Text = tlFensavo.Tl(496)
            lblDepartment.Text = tlFensavo.Tl(2)
            lblActive.Text = tlFensavo.Tl(786)
            lblStart_manually.Text = tlFensavo.Tl(4899)
            lblAuthentication_mode.Text = tlFensavo.Tl(3409)
            lblPart_type.Text = tlFensavo.Tl(3646)

            btnDelete.Text = tlFensavo.Tl(281)
            btnEdit.Text = tlFensavo.Tl(506)
            btnSave_new.Text = tlFensavo.Tl(515)
            btnUpdate.Text = tlFensavo.Tl(169)

            lblAlarm_period.Text = tlFensavo.Tl(4348) 'alarm period
            ' The same ids (4670, 4937, 4940, 4938, 2928, 1372, 5406) are reused on the ok,
            ' deviation, cancel and created tabs, so their matching fields carry identical
            ' wording.
            lblOutput_on_ok_create_activity.Text = tlFensavo.Tl(4670)
            lblOutput_on_ok_create_after.Text = tlFensavo.Tl(4937)
            cbxOutput_on_ok_enter_time.Text = tlFensavo.Tl(4940)
            lblOutput_on_ok_mail_address.Text = tlFensavo.Tl(4938)
            lblOutput_on_ok_mail_title.Text = tlFensavo.Tl(2928)
            lblOutput_on_ok_mail_message.Text = tlFensavo.Tl(1372)

            lblOutput_on_ok_message_group.Text = tlFensavo.Tl(5406) 'groepsbericht

            lblOutput_on_deviation_create_activity.Text = tlFensavo.Tl(4670) 'output on deviation - create activity
            lblOutput_on_deviation_create_after.Text = tlFensavo.Tl(4937)  'create after
            cbxOutput_on_deviation_enter_time.Text = tlFensavo.Tl(4940) 'create_after"
            lblOutput_on_deviation_mail_address.Text = tlFensavo.Tl(4938) 'stuur mail naar
            lblOutput_on_deviation_mail_title.Text = tlFensavo.Tl(2928)  'mail title
            lblOutput_on_deviation_mail_message.Text = tlFensavo.Tl(1372)  'mail message
            lblOutput_on_deviation_message_group.Text = tlFensavo.Tl(5406)

            lblOutput_on_cancelled_mail_address.Text = tlFensavo.Tl(4938)  'stuur mail naar
            lblOutput_on_cancelled_mail_title.Text = tlFensavo.Tl(2928)  'mail title
            lblOutput_on_cancelled_mail_message.Text = tlFensavo.Tl(1372)  'mail message
            lblOutput_on_cancel_message_group.Text = tlFensavo.Tl(5406) 'groepsbericht

            lblOutput_on_created_create_activity.Text = tlFensavo.Tl(4670) 'Output on creation - maak aktiviteit
            lblOutput_on_created_create_after.Text = tlFensavo.Tl(4937) 'maak na
            cbxOutput_on_create_enter_time.Text = tlFensavo.Tl(4940) 'geef tijd in
            lblOutput_on_created_mail_address.Text = tlFensavo.Tl(4938)  'stuur mail naar
            lblOutput_on_created_mail_title.Text = tlFensavo.Tl(2928)  'mail title
            lblOutput_on_created_mail_message.Text = tlFensavo.Tl(1372)  'mail message
            lblOutput_on_create_message_group.Text = tlFensavo.Tl(5406) 'groepsbericht
            lblOutput_on_created_action_list.Text = tlFensavo.Tl(3784)
            lblExtra_info_1.Text = tlFensavo.Tl(5150) 'Extra info 1
            tbpOther.Text = tlFensavo.Tl(572) 'Overig
            tbpProcess_values.Text = tlFensavo.Tl(3111)
            tbpConditions.Text = tlFensavo.Tl(4151)


            lblOutput_on_ok_action_list.Text = tlFensavo.Tl(3784)
            lblOutput_on_deviation_action_list.Text = tlFensavo.Tl(3784)
            lblOutput_on_cancel_action_list.Text = tlFensavo.Tl(3784)

            lblSpecial_function.Text = tlFensavo.Tl(1641)
            lblInput_group.Text = tlFensavo.Tl(5419)

            lblProcess_value.Text = tlFensavo.Tl(4121)
            lblSet_if_value_is.Text = tlFensavo.Tl(5433)
            lblSet_to_value.Text = tlFensavo.Tl(5434)
            lblDelay_after_create.Text = tlFensavo.Tl(5435)
            ' A colon is appended to this and several later captions, but not to every label.
            lblBlock_first_piece.Text = tlFensavo.Tl(5762) & ":"
            lblOrder_bound.Text = tlFensavo.Tl(5761) & ":"
            ' Two translations are joined with a space, the second in lower case, followed by the
            ' unit. For example, "A" and "B" give "A b (min)".
            lblCreate_later.Text = tlFensavo.Tl(4895) & " " & tlFensavo.Tl(5808).ToLower & " (min)"

            lblFunction.Text = tlFensavo.Tl(1031)
            lblQuantity_to_create.Text = tlFensavo.Tl(5809)
            lblQuantity_to_create_2.Text = tlFensavo.Tl(5809)
            lblBlock_pallet_flag.Text = tlFensavo.Tl(5920) & ":"

            lblMultiple_order_settings.Text = tlFensavo.Tl(6946)
            lblSuppress_warning_inactive_part.Text = tlFensavo.Tl(7140) & ":"
            lblSuppress_warning_inactive_tool.Text = tlFensavo.Tl(7141) & ":"
            lblUnique_activity.Text = tlFensavo.Tl(7255)
            lblDelete_if_checklist_empty.Text = tlFensavo.Tl(7791)
            lblOnly_once_per_order.Text = tlFensavo.Tl(7811)
        Catch ex As Exception
            modShared.logg("Exception occured in ucInternal_activity_admin - translate, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try

    End Sub
    ''' <summary>
    ''' Only Update depends on the selection: it is off for -1 and on for any other value. Save new,
    ''' Edit and Delete are enabled in both branches.
    ''' </summary>
    Private Sub enable_buttons()
        Try
            If selectedRecord_no = -1 Then
                btnSave_new.Enabled = True
                btnUpdate.Enabled = False
                btnEdit.Enabled = True
                btnDelete.Enabled = True
            Else
                btnSave_new.Enabled = True
                btnUpdate.Enabled = True
                btnEdit.Enabled = True
                btnDelete.Enabled = True

            End If

        Catch ex As Exception
            modShared.logg("Exception in ucInternal_activity_schedule_admin - enable_buttons, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
    ''' <summary>
    ''' RunWorkerAsync returns at once, and the grid data arrives through the worker's own events.
    ''' If the worker is already running, the exception is caught and logged and no new load starts.
    ''' </summary>
    Private Sub load_activities()
        Try
            bgwload_activities.RunWorkerAsync()
        Catch ex As Exception
            modShared.logg("Exception in ucInternal_activity_admin.load_activities, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try

    End Sub

    ''' <summary>
    ''' Linear scan over VisibleColumns. For example, "tool_id" returns True and "zone" returns
    ''' False, since only exact matches count.
    ''' </summary>
    Private Function IsColumnVisible(column_name As String) As Boolean
        For Each s As String In VisibleColumns
            If s = column_name Then Return True
        Next
        Return False
    End Function

    ''' <summary>
    ''' Starts every combobox loader one after another without waiting for any of them. There is no
    ''' Try block here, so an exception from a busy worker propagates to reset's handler and stops
    ''' the remaining starts.
    ''' </summary>
    Private Sub fill_comboboxes()
        ' Each time_endN is taken immediately after a RunWorkerAsync call returns. The logged
        ' differences therefore measure how long it took to start each worker, not how long the
        ' loading itself took.
        Dim time_start1 As Date = Now
        Dim stopwatch1 As New Stopwatch
        stopwatch1.Start()
        bgwLoad_types.RunWorkerAsync()
        Dim time_end1 As Date = Now

        bgwload_schedules.RunWorkerAsync()
        Dim time_end2 As Date = Now

        bgwload_rules.RunWorkerAsync()
        Dim time_end3 As Date = Now

        bgwload_checklists.RunWorkerAsync()
        Dim time_end4 As Date = Now

        bgwload_machines.RunWorkerAsync()
        Dim time_end5 As Date = Now

        bgwload_parts.RunWorkerAsync()
        Dim time_end6 As Date = Now

        bgwload_part_type.RunWorkerAsync()
        Dim time_end7 As Date = Now

        bgwload_departments.RunWorkerAsync()
        Dim time_end8 As Date = Now

        bgwload_categories.RunWorkerAsync()
        Dim time_end9 As Date = Now

        bgwload_zones.RunWorkerAsync()
        Dim time_end10 As Date = Now

        bgwload_tools.RunWorkerAsync()
        Dim time_end11 As Date = Now

        bgwload_authentication_mode.RunWorkerAsync()
        Dim time_end12 As Date = Now

        bgwload_special_functions.RunWorkerAsync()
        Dim time_end13 As Date = Now

        bgwload_input_groups.RunWorkerAsync()
        Dim time_end14 As Date = Now

        bgwload_duration_type.RunWorkerAsync()
        Dim time_end15 As Date = Now

        bgwload_extra_info_types.RunWorkerAsync()
        Dim time_end16 As Date = Now

        bgwload_process_values.RunWorkerAsync()
        Dim time_end17 As Date = Now
        bgwload_function.RunWorkerAsync()
        Dim time_end18 As Date = Now
        bgwload_multiple_order_settings.RunWorkerAsync()
        Dim time_end19 As Date = Now

        ' Entries 1 to 19 follow the start order. For example, "3: 0.5" means starting
        ' bgwload_rules took 0.5 ms after bgwload_schedules had been started.
        logg("1: " & (time_end1 - time_start1).TotalMilliseconds, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        logg("2: " & (time_end2 - time_end1).TotalMilliseconds, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        logg("3: " & (time_end3 - time_end2).TotalMilliseconds, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        logg("4: " & (time_end4 - time_end3).TotalMilliseconds, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        logg("5: " & (time_end5 - time_end4).TotalMilliseconds, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        logg("6: " & (time_end6 - time_end5).TotalMilliseconds, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        logg("7: " & (time_end7 - time_end6).TotalMilliseconds, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        logg("8: " & (time_end8 - time_end7).TotalMilliseconds, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        logg("9: " & (time_end9 - time_end8).TotalMilliseconds, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        logg("10: " & (time_end10 - time_end9).TotalMilliseconds, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        logg("11: " & (time_end11 - time_end10).TotalMilliseconds, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        logg("12: " & (time_end12 - time_end11).TotalMilliseconds, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        logg("13: " & (time_end13 - time_end12).TotalMilliseconds, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        logg("14: " & (time_end14 - time_end13).TotalMilliseconds, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        logg("15: " & (time_end15 - time_end14).TotalMilliseconds, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        logg("16: " & (time_end16 - time_end15).TotalMilliseconds, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        logg("17: " & (time_end17 - time_end16).TotalMilliseconds, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        logg("18: " & (time_end18 - time_end17).TotalMilliseconds, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        logg("19: " & (time_end19 - time_end18).TotalMilliseconds, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        ' The stopwatch spans from before the first start to after the last logg call, so its
        ' total also includes the time spent writing the 19 log entries.
        stopwatch1.Stop()
        ' The summary records the total start-up span and the current bolOld_routine flag.
        logg("loading comboboxes in ucInternal_activity_admin fill comboboxes took [" & stopwatch1.Elapsed.ToString & "], bolOld_routine = [" & bolOld_routine.ToString & "]", Nothing, "yyyy-MM-dd HH:mm:ss", "")
    End Sub

End Class
