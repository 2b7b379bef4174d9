' A dialog that lists the manual internal activities a machine can run and starts the one the user
' selects. On Load it reads the machine's running orders to collect op numbers, parts and tools.
' It sends these, with the type filter, in a request and binds the returned table to the grid.
' Then it sets up the layout handler, the column layout and the captions. create_activity copies
' the selected row's template fields, may ask for a machine and for extra text, builds an
' Internal_activity and starts it either directly or through a chooser form picked by
' special_function_number. The two create buttons store the resulting record number and
' Take_ownership in public fields and close the form, so the caller reads them after the dialog
' returns.
Imports System.IO
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Columns
''' <summary>
''' After the dialog closes, Activity_record_no and Take_ownership are the only results;
''' Activity_record_no stays -1 if nothing was started.
''' </summary>
Public Class frmInternal_activities_start_new
    ''' <summary>
    ''' Machine given to the constructor; an empty value means no machine is preset. It is the
    ''' machine filter for the running-orders lookup and the activity request, and it replaces a
    ''' template machine that is empty or "All".
    ''' </summary>
    Private strMachine_name As String
    Private lhLayout_handler As Layout_Handler
    ''' <summary>
    ''' Handed to the layout handler as function_name in Load.
    ''' </summary>
    Private strLayout_name As String = "internal_activities_start_new"
    ''' <summary>
    ''' lstParts, lstTools and lstOp_number are cleared and refilled by load_machine_run_settings,
    ''' then joined into request parameters by load_activities, so they must be filled before
    ''' load_activities runs.
    ''' </summary>
    Private lstParts As New List(Of String)
    Private lstTools As New List(Of String)
    Private lstOp_number As New List(Of String)
    ''' <summary>
    ''' Loaded on Load and used only to turn grid field names into column captions.
    ''' </summary>
    Private ttTranslate As New Translate_Tables
    ''' <summary>
    ''' Default grid row font size of 10 points; load_activities applies it to the grid rows, and
    ''' create_activity passes it on to the machine chooser.
    ''' </summary>
    Private shFont_size As Single = 10
    ''' <summary>
    ''' Colon-separated type filter from the constructor; load_activities rewrites it with ";;"
    ''' separators for the request.
    ''' </summary>
    Private strType As String
    ''' <summary>
    ''' Set True only by the create-and-take button after a successful create; the plain create
    ''' button sets it False.
    ''' </summary>
    Public Take_ownership As Boolean = False
    ''' <summary>
    ''' Overwritten with create_activity's result on every create click, so it is -1 again after a
    ''' failed attempt.
    ''' </summary>
    Public Activity_record_no As Integer = -1
    ''' <summary>
    ''' The handler is created in Load, so before Load the getter returns Nothing through ?. and the
    ''' setter ignores the value.
    ''' </summary>
    Public Property Layout_Owner() As String
        Get
            Return lhLayout_handler?.Owner
        End Get
        Set(ByVal value As String)
            If lhLayout_handler IsNot Nothing Then
                lhLayout_handler.Owner = value
            End If
        End Set
    End Property
    ''' <summary>
    ''' Load reads this through load_activities, so a new value only changes the grid font if it is
    ''' set before the form loads; later it still reaches the machine chooser.
    ''' </summary>
    Public Property Font_size As Single
        Get
            Font_size = shFont_size
        End Get
        Set(ByVal value As Single)
            shFont_size = value
        End Set
    End Property
    ''' <summary>
    ''' bolOnly_create hides the create-and-take button, so the only remaining way to start is the
    ''' plain create, which leaves Take_ownership False. strType and strMachine_name are only stored
    ''' here and are used during Load and create.
    ''' </summary>
    Public Sub New(Optional ByVal strMachine_name As String = "", Optional ByVal bolOnly_create As Boolean = False, Optional strType As String = "")
        ' Detta anrop krävs av Windows Form Designer.
        InitializeComponent()
        Me.strType = strType
        Me.strMachine_name = strMachine_name
        ' Visibility is set before Load runs, so the form never shows the button in create-only
        ' mode.
        btnCreate_and_take.Visible = Not bolOnly_create
        ' Lägg till eventuell initierande kod efter anropet InitializeComponent().
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' On success the record number is already in Activity_record_no and the form closes. On -1 a
    ''' warning appears and the form stays open, so the user can pick another row; -1 also covers no
    ''' selection and a cancelled machine chooser or input form.
    ''' </summary>
    Private Sub btnCreate_Click(sender As Object, e As EventArgs) Handles btnCreate.Click
        Try
            Activity_record_no = create_activity()
            If Activity_record_no <> -1 Then
                Take_ownership = False
                Me.Close()
            Else
                ' Message and title come from tlFensavo.Tl with fixed numeric keys, as in the
                ' other captions of this form.
                MsgBox(tlFensavo.Tl(5971) + ".", vbExclamation, tlFensavo.Tl(4670))
            End If
        Catch ex As Exception
            logg("Exception in frmInternal_activities_start_new - btnCreate_Click, message: " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Returns the started record number, or -1 when no row is selected, the machine chooser
    ''' returns nothing, the extra-input form is cancelled, or an exception occurs. The whole row is
    ''' copied into locals first so the template's settings travel unchanged into the new
    ''' Internal_activity.
    ''' </summary>
    Private Function create_activity() As Integer
        Try
            ' With nothing selected the method skips straight to the final Return -1 without a
            ' message of its own; the create button then shows the warning.
            If gvActivities.SelectedRowsCount > 0 Then 'need to have something selected
                Dim Original_activity As Internal_activity
                ' Only the first selected row is used, even when several rows are selected.
                Dim intOld_row_handle As Integer = gvActivities.GetSelectedRows(0)

                'Save data about activity in vars if those fields are unable to change

                Dim intOn_ok_schema_id As Integer = IIf(IsDBNull(gvActivities.GetRowCellValue(intOld_row_handle, "output_on_ok_create_activity")), -1, gvActivities.GetRowCellValue(intOld_row_handle, "output_on_ok_create_activity"))
                Dim dblOn_ok_after As Double = IIf(IsDBNull(gvActivities.GetRowCellValue(intOld_row_handle, "output_on_ok_create_after")), -1, gvActivities.GetRowCellValue(intOld_row_handle, "output_on_ok_create_after"))
                Dim bolEnter_time_on_ok As Boolean = IIf(IsDBNull(gvActivities.GetRowCellValue(intOld_row_handle, "output_on_ok_enter_time")), False, gvActivities.GetRowCellValue(intOld_row_handle, "output_on_ok_enter_time"))
                Dim strOn_ok_mail_address As String = IIf(IsDBNull(gvActivities.GetRowCellValue(intOld_row_handle, "output_on_ok_mail_address")), "", gvActivities.GetRowCellValue(intOld_row_handle, "output_on_ok_mail_address"))
                Dim strOn_ok_mail_title As String = IIf(IsDBNull(gvActivities.GetRowCellValue(intOld_row_handle, "output_on_ok_mail_title")), "", gvActivities.GetRowCellValue(intOld_row_handle, "output_on_ok_mail_title"))
                Dim strOn_ok_mail_message As String = IIf(IsDBNull(gvActivities.GetRowCellValue(intOld_row_handle, "output_on_ok_mail_message")), "", gvActivities.GetRowCellValue(intOld_row_handle, "output_on_ok_mail_message"))
                Dim int_on_ok_activity_list_id As Integer = IIf(IsDBNull(gvActivities.GetRowCellValue(intOld_row_handle, "output_on_ok_action_list")), -1, gvActivities.GetRowCellValue(intOld_row_handle, "output_on_ok_action_list"))

                ' The deviation outputs use the same defaults as the ok outputs: -1 for ids and
                ' delays, False for enter-time, empty strings for mail fields.
                Dim intOn_deviation_schema_id As Integer = IIf(IsDBNull(gvActivities.GetRowCellValue(intOld_row_handle, "output_on_deviation_create_activity")), -1, gvActivities.GetRowCellValue(intOld_row_handle, "output_on_deviation_create_activity"))
                Dim dblOn_deviation_after As Double = IIf(IsDBNull(gvActivities.GetRowCellValue(intOld_row_handle, "output_on_deviation_create_after")), -1, gvActivities.GetRowCellValue(intOld_row_handle, "output_on_deviation_create_after"))
                Dim bolEnter_time_on_deviation As Boolean = IIf(IsDBNull(gvActivities.GetRowCellValue(intOld_row_handle, "output_on_deviation_enter_time")), False, gvActivities.GetRowCellValue(intOld_row_handle, "output_on_deviation_enter_time"))
                Dim strOn_deviation_mail_address As String = IIf(IsDBNull(gvActivities.GetRowCellValue(intOld_row_handle, "output_on_deviation_mail_address")), "", gvActivities.GetRowCellValue(intOld_row_handle, "output_on_deviation_mail_address"))
                Dim strOn_deviation_mail_title As String = IIf(IsDBNull(gvActivities.GetRowCellValue(intOld_row_handle, "output_on_deviation_mail_title")), "", gvActivities.GetRowCellValue(intOld_row_handle, "output_on_deviation_mail_title"))
                Dim strOn_deviation_mail_message As String = IIf(IsDBNull(gvActivities.GetRowCellValue(intOld_row_handle, "output_on_deviation_mail_message")), "", gvActivities.GetRowCellValue(intOld_row_handle, "output_on_deviation_mail_message"))
                Dim int_on_deviation_activity_list_id As Integer = IIf(IsDBNull(gvActivities.GetRowCellValue(intOld_row_handle, "output_on_deviation_action_list")), -1, gvActivities.GetRowCellValue(intOld_row_handle, "output_on_deviation_action_list"))

                ' Both quantities default to 1 when empty. The ok quantity is held as a String
                ' here and turned into an Integer with CInt when the activity is constructed.
                Dim intOn_ok_quantity As String = IIf(IsDBNull(gvActivities.GetRowCellValue(intOld_row_handle, "output_quantity_to_create_on_ok")), 1, gvActivities.GetRowCellValue(intOld_row_handle, "output_quantity_to_create_on_ok"))
                Dim intOn_deviation_quantity As Integer = IIf(IsDBNull(gvActivities.GetRowCellValue(intOld_row_handle, "output_quantity_to_create_on_deviation")), 1, gvActivities.GetRowCellValue(intOld_row_handle, "output_quantity_to_create_on_deviation"))

                ' The cancelled outputs only carry mail fields and an action list; no schema,
                ' delay or quantity is read for them.
                Dim strOn_cancelled_mail_address As String = IIf(IsDBNull(gvActivities.GetRowCellValue(intOld_row_handle, "output_on_cancelled_mail_address")), "", gvActivities.GetRowCellValue(intOld_row_handle, "output_on_cancelled_mail_address"))
                Dim strOn_cancelled_mail_title As String = IIf(IsDBNull(gvActivities.GetRowCellValue(intOld_row_handle, "output_on_cancelled_mail_title")), "", gvActivities.GetRowCellValue(intOld_row_handle, "output_on_cancelled_mail_title"))
                Dim strOn_cancelled_mail_message As String = IIf(IsDBNull(gvActivities.GetRowCellValue(intOld_row_handle, "output_on_cancelled_mail_message")), "", gvActivities.GetRowCellValue(intOld_row_handle, "output_on_cancelled_mail_message"))
                Dim intOn_cancelled_activity_list_id As Integer = IIf(IsDBNull(gvActivities.GetRowCellValue(intOld_row_handle, "output_on_cancelled_action_list")), -1, gvActivities.GetRowCellValue(intOld_row_handle, "output_on_cancelled_action_list"))

                ' create_later and condition default to 0 when the cell is empty.
                Dim intCreate_later As Integer = IIf(IsDBNull(gvActivities.GetRowCellValue(intOld_row_handle, "create_later")), 0, gvActivities.GetRowCellValue(intOld_row_handle, "create_later"))

                Dim intCondition As Integer = IIf(IsDBNull(gvActivities.GetRowCellValue(intOld_row_handle, "condition")), 0, gvActivities.GetRowCellValue(intOld_row_handle, "condition"))

                ' From here the defaults differ by field: record_no and the ids default to -1,
                ' machine_id, department, zone and category to "All", active to True,
                ' authentication_mode to "NO_SIGNATURE", and counters such as pre_create, duration
                ' and value_calculation to 0.
                Dim intRecord_no As Integer = IIf(Not IsDBNull(gvActivities.GetRowCellValue(intOld_row_handle, "record_no")), gvActivities.GetRowCellValue(intOld_row_handle, "record_no"), -1)
                Dim strCompany_id As String = IIf(Not IsDBNull(gvActivities.GetRowCellValue(intOld_row_handle, "company_id")), gvActivities.GetRowCellValue(intOld_row_handle, "company_id"), "")
                Dim strMachine_id As String = IIf(Not IsDBNull(gvActivities.GetRowCellValue(intOld_row_handle, "machine_id")), gvActivities.GetRowCellValue(intOld_row_handle, "machine_id"), "All")
                Dim strDescription As String = IIf(Not IsDBNull(gvActivities.GetRowCellValue(intOld_row_handle, "description")), gvActivities.GetRowCellValue(intOld_row_handle, "description"), "")
                Dim strPart_no As String = IIf(Not IsDBNull(gvActivities.GetRowCellValue(intOld_row_handle, "part_no")), gvActivities.GetRowCellValue(intOld_row_handle, "part_no"), "")
                Dim intOp_no As Integer
                ' op_no has its own Try, so a value that cannot become an Integer gives -1 instead
                ' of aborting the whole create.
                Try
                    intOp_no = IIf(Not IsDBNull(gvActivities.GetRowCellValue(intOld_row_handle, "op_no")), gvActivities.GetRowCellValue(intOld_row_handle, "op_no"), -1)
                Catch argexc As Exception
                    intOp_no = -1
                End Try
                Dim bolActive As Boolean = IIf(Not IsDBNull(gvActivities.GetRowCellValue(intOld_row_handle, "active")), gvActivities.GetRowCellValue(intOld_row_handle, "active"), True)
                Dim intAction_type_id As Integer = IIf(Not IsDBNull(gvActivities.GetRowCellValue(intOld_row_handle, "action_type_id")), gvActivities.GetRowCellValue(intOld_row_handle, "action_type_id"), -1)
                Dim intSchema_id As Integer = IIf(Not IsDBNull(gvActivities.GetRowCellValue(intOld_row_handle, "schema_id")), gvActivities.GetRowCellValue(intOld_row_handle, "schema_id"), -1)
                Dim intChecklist_id As Integer = IIf(Not IsDBNull(gvActivities.GetRowCellValue(intOld_row_handle, "checklist_id")), gvActivities.GetRowCellValue(intOld_row_handle, "checklist_id"), -1)
                Dim intPre_create As Integer = IIf(Not IsDBNull(gvActivities.GetRowCellValue(intOld_row_handle, "pre_create")), gvActivities.GetRowCellValue(intOld_row_handle, "pre_create"), 0)
                Dim intDuration As Integer = IIf(Not IsDBNull(gvActivities.GetRowCellValue(intOld_row_handle, "duration")), gvActivities.GetRowCellValue(intOld_row_handle, "duration"), 0)
                ' No schema object is looked up; Nothing is passed in this constructor slot.
                Dim strSchema_name As Internal_activity_schema = Nothing
                Dim strDepartment As String = IIf(Not IsDBNull(gvActivities.GetRowCellValue(intOld_row_handle, "department")), gvActivities.GetRowCellValue(intOld_row_handle, "department"), "All")
                Dim strZone As String = IIf(Not IsDBNull(gvActivities.GetRowCellValue(intOld_row_handle, "zone")), gvActivities.GetRowCellValue(intOld_row_handle, "zone"), "All")
                Dim strCategory As String = IIf(Not IsDBNull(gvActivities.GetRowCellValue(intOld_row_handle, "category")), gvActivities.GetRowCellValue(intOld_row_handle, "category"), "All")
                Dim strTool_id As String = IIf(Not IsDBNull(gvActivities.GetRowCellValue(intOld_row_handle, "tool_id")), gvActivities.GetRowCellValue(intOld_row_handle, "tool_id"), "")
                Dim strAuthentication_mode As String = IIf(Not IsDBNull(gvActivities.GetRowCellValue(intOld_row_handle, "authentication_mode")), gvActivities.GetRowCellValue(intOld_row_handle, "authentication_mode"), "NO_SIGNATURE")
                Dim intValue_calculation As Integer = IIf(Not IsDBNull(gvActivities.GetRowCellValue(intOld_row_handle, "value_calculation")), gvActivities.GetRowCellValue(intOld_row_handle, "value_calculation"), 0)
                Dim intSpecial_function_number As Integer = IIf(Not IsDBNull(gvActivities.GetRowCellValue(intOld_row_handle, "special_function_number")), gvActivities.GetRowCellValue(intOld_row_handle, "special_function_number"), -1)
                Dim strPart_type_id As String = IIf(Not IsDBNull(gvActivities.GetRowCellValue(intOld_row_handle, "part_type_id")), gvActivities.GetRowCellValue(intOld_row_handle, "part_type_id"), "")
                Dim intDuration_type As Integer = IIf(Not IsDBNull(gvActivities.GetRowCellValue(intOld_row_handle, "duration_type")), gvActivities.GetRowCellValue(intOld_row_handle, "duration_type"), 0)
                Dim intInput_group_record_link As Integer = IIf(Not IsDBNull(gvActivities.GetRowCellValue(intOld_row_handle, "input_group_record_link")), gvActivities.GetRowCellValue(intOld_row_handle, "input_group_record_link"), -1)
                'Let user select machine
                If (String.IsNullOrEmpty(strMachine_id) Or strMachine_id.ToLower = "all") Then
                    ' This runs only when the template row has no specific machine (empty or
                    ' "All", in any case). The constructor's machine wins; without one, the
                    ' chooser is shown, filtered by the template's department, zone and category.
                    If String.IsNullOrEmpty(strMachine_name) Then
                        Dim mcMachine_chooser As New frmMachine_chooser(strDepartment, strZone, strCategory)
                        ' Passes this form's font size on, so the chooser matches this dialog.
                        mcMachine_chooser.Font_size = Font_size
                        mcMachine_chooser.StartPosition = FormStartPosition.CenterParent
                        mcMachine_chooser.ShowDialog(Me)
                        strMachine_id = mcMachine_chooser.Selected_Machine
                        ' An empty selection means the user left the chooser without choosing, and
                        ' the create stops with -1.
                        If Not String.IsNullOrEmpty(strMachine_id) Then
                        Else
                            Return -1
                        End If
                    Else
                        strMachine_id = strMachine_name
                    End If

                End If
                ' Owner text is "Manually", or "Manually;" followed by the current username when a
                ' user object exists; an error while reading the user is ignored and leaves plain
                ' "Manually".
                Dim strOwner As String = "Manually"
                Try
                    If usFensavo IsNot Nothing Then
                        strOwner += ";" + usFensavo.Username
                    End If
                Catch e As Exception

                End Try

                ' The extra_info_1_type cell decides whether extra text is requested: 0 and 1 show
                ' the same long-text input and differ only in one boolean argument. Any other
                ' value, including the -1 default for an empty cell, skips the input.
                Dim intExtra_info_1_type As Integer = IIf(IsDBNull(gvActivities.GetRowCellValue(intOld_row_handle, "extra_info_1_type")), -1, gvActivities.GetRowCellValue(intOld_row_handle, "extra_info_1_type"))
                Dim strExtra_info_1 As String = ""
                'First - get input
                Dim frmInput As New frmKeyboard, bolInput_cancelled As Boolean = False
                Select Case intExtra_info_1_type
                    Case 0
                        ' strExtra_info_1 is handed to the input form, and whatever it holds
                        ' afterwards becomes the activity's Extra_info_1.
                        frmInput.show_input_form(strExtra_info_1, "tabpInput_long_text", tlFensavo, Nothing, Nothing, 50, "Fensavo - " + tlFensavo.Tl(898), tlFensavo.Tl(5109), 0, 0, Nothing, "", Nothing, Nothing, "", False, False, Nothing, Nothing, False, False, True, 0, "", False)
                        If Not frmInput.Cancelled Then
                            bolInput_cancelled = True
                        End If
                    Case 1
                        frmInput.show_input_form(strExtra_info_1, "tabpInput_long_text", tlFensavo, Nothing, Nothing, 50, "Fensavo - " + tlFensavo.Tl(898), tlFensavo.Tl(5109), 0, 0, Nothing, "", Nothing, Nothing, "", False, False, Nothing, Nothing, False, False, False, 0, "", False)
                        If Not frmInput.Cancelled Then
                            bolInput_cancelled = True
                        End If
                    Case Else
                        ' No input is requested for other types, so Extra_info_1 stays empty.
                        strExtra_info_1 = ""
                        bolInput_cancelled = True
                End Select


                '------ FROM HERE, MOST SETTINGS ARE NOT REQUIRED IF THIS IS A CREATE ONLY -------
                'same settings for create attributes etc. should be used
                Dim intOn_create_schema_id As Integer, dblOn_create_after As Double, bolEnter_time_on_create As Boolean, strOn_create_mail_address As String, strOn_create_mail_title As String, strOn_create_mail_message As String, int_on_create_activity_list_id As Integer, intOn_create_quantity As Integer
                ' On-create settings sit in their own Try. If a read fails, that variable and the
                ' ones after it keep VB defaults (0, False, Nothing), not the -1 or 1 defaults
                ' used on success, and the create goes on.
                Try
                    intOn_create_schema_id = IIf(IsDBNull(gvActivities.GetRowCellValue(intOld_row_handle, "output_on_create_create_activity")), -1, gvActivities.GetRowCellValue(intOld_row_handle, "output_on_create_create_activity"))
                    dblOn_create_after = IIf(IsDBNull(gvActivities.GetRowCellValue(intOld_row_handle, "output_on_create_create_after")), -1, gvActivities.GetRowCellValue(intOld_row_handle, "output_on_create_create_after"))
                    bolEnter_time_on_create = IIf(IsDBNull(gvActivities.GetRowCellValue(intOld_row_handle, "output_on_create_enter_time")), False, gvActivities.GetRowCellValue(intOld_row_handle, "output_on_create_enter_time"))
                    strOn_create_mail_address = IIf(IsDBNull(gvActivities.GetRowCellValue(intOld_row_handle, "output_on_create_mail_address")), "", gvActivities.GetRowCellValue(intOld_row_handle, "output_on_create_mail_address"))
                    strOn_create_mail_title = IIf(IsDBNull(gvActivities.GetRowCellValue(intOld_row_handle, "output_on_create_mail_title")), "", gvActivities.GetRowCellValue(intOld_row_handle, "output_on_create_mail_title"))
                    strOn_create_mail_message = IIf(IsDBNull(gvActivities.GetRowCellValue(intOld_row_handle, "output_on_create_mail_message")), "", gvActivities.GetRowCellValue(intOld_row_handle, "output_on_create_mail_message"))
                    int_on_create_activity_list_id = IIf(IsDBNull(gvActivities.GetRowCellValue(intOld_row_handle, "output_on_create_action_list")), -1, gvActivities.GetRowCellValue(intOld_row_handle, "output_on_create_action_list"))
                    ' Quantity defaults to 1 here, matching the ok and deviation quantities.
                    intOn_create_quantity = IIf(IsDBNull(gvActivities.GetRowCellValue(intOld_row_handle, "output_quantity_to_create_on_create")), 1, gvActivities.GetRowCellValue(intOld_row_handle, "output_quantity_to_create_on_create"))
                Catch ex As Exception

                End Try

                Dim intMultiple_order_setting As Integer = 0
                Try
                    ' Any failure, not only an empty cell, gives 0, so this setting never stops
                    ' the create.
                    intMultiple_order_setting = IIf(IsDBNull(gvActivities.GetRowCellValue(intOld_row_handle, "multiple_order_setting")), 0, gvActivities.GetRowCellValue(intOld_row_handle, "multiple_order_setting"))
                Catch ex As Exception
                    intMultiple_order_setting = 0
                End Try

                'Get messageGroups
                Dim strOutput_message_group_ok As String, strOutput_message_group_deviation As String, strOutput_message_group_cancel As String, strOutput_message_group_create As String
                ' A failed read leaves that message group and the ones after it as Nothing instead
                ' of "".
                Try
                    strOutput_message_group_ok = IIf(IsDBNull(gvActivities.GetRowCellValue(intOld_row_handle, "output_on_ok_message_group")), "", gvActivities.GetRowCellValue(intOld_row_handle, "output_on_ok_message_group"))
                    strOutput_message_group_deviation = IIf(IsDBNull(gvActivities.GetRowCellValue(intOld_row_handle, "output_on_deviation_message_group")), "", gvActivities.GetRowCellValue(intOld_row_handle, "output_on_deviation_message_group"))
                    strOutput_message_group_cancel = IIf(IsDBNull(gvActivities.GetRowCellValue(intOld_row_handle, "output_on_cancel_message_group")), "", gvActivities.GetRowCellValue(intOld_row_handle, "output_on_cancel_message_group"))
                    strOutput_message_group_create = IIf(IsDBNull(gvActivities.GetRowCellValue(intOld_row_handle, "output_on_create_message_group")), "", gvActivities.GetRowCellValue(intOld_row_handle, "output_on_create_message_group"))
                Catch ex As Exception

                End Try

                ' Reached with False only when the user cancelled the extra-input form; the method
                ' then falls through to Return -1.
                If bolInput_cancelled Then


                    ' Arguments are positional and must match Internal_activity's constructor
                    ' order exactly. A column added to the template must be inserted at the same
                    ' position, or values shift into the wrong parameters without any error when
                    ' the types are compatible.
                    Original_activity = New Internal_activity(intRecord_no, strCompany_id, strMachine_id, strDescription,
                                                          strPart_no, intOp_no, bolActive, intAction_type_id,
                                                          intSchema_id, intChecklist_id, intPre_create, intDuration,
                                                          strSchema_name, strDepartment, strZone, strCategory,
                                                          strTool_id, strAuthentication_mode, intValue_calculation,
                                                          intSpecial_function_number, strPart_type_id, intDuration_type,
                                                          intOn_ok_schema_id, dblOn_ok_after, bolEnter_time_on_ok,
                                                          strOn_ok_mail_address, strOn_ok_mail_title, strOn_ok_mail_message,
                                                          intOn_deviation_schema_id, dblOn_deviation_after, bolEnter_time_on_deviation,
                                                          strOn_deviation_mail_address, strOn_deviation_mail_title, strOn_deviation_mail_message,
                                                          strOn_cancelled_mail_address, strOn_cancelled_mail_title, strOn_cancelled_mail_message,
                                                          intInput_group_record_link, int_on_ok_activity_list_id, int_on_deviation_activity_list_id,
                                                          intOn_cancelled_activity_list_id, Nothing, CInt(intOn_ok_quantity), intOn_deviation_quantity,
                                                          intCreate_later, intCondition, intMultiple_order_setting, intOn_create_schema_id,
                                                          dblOn_create_after, bolEnter_time_on_create, strOn_create_mail_address, strOn_create_mail_title,
                                                          strOn_create_mail_message, int_on_create_activity_list_id, intOn_create_quantity,
                                                          strOutput_message_group_ok, strOutput_message_group_deviation, strOutput_message_group_cancel,
                                                          strOutput_message_group_create)

                    'Add extra info/input from user
                    Original_activity.Extra_info_1 = strExtra_info_1

                    'Second - launch schema functions (depending on the product)
                    Dim intActivity_record_no As Integer
                    ' Chooses how the activity is started by special_function_number. -1 starts it
                    ' directly. 0 and 4 both open the sf0 chooser, and 1, 2 and 3 open their own
                    ' forms. For any other number no branch runs and the Integer's default of 0 is
                    ' returned.
                    Select Case intSpecial_function_number
                        Case -1
                            ' The owner built above is passed in along with fixed arguments; the
                            ' returned number becomes this form's result.
                            intActivity_record_no = Original_activity.start_activity(strOwner, True, DateTime.MinValue, 1) 'Add user into function
                        Case 0
                            Dim fcFunction_chooser As New frmInternal_activity_chooser_sf0(Original_activity)
                            ' Owner is set and ShowDialog is called, so the chooser stays modal
                            ' over this dialog. The started record number is read from
                            ' StartedRecordNo after it closes.
                            fcFunction_chooser.Owner = Me
                            fcFunction_chooser.ShowDialog()
                            intActivity_record_no = fcFunction_chooser.StartedRecordNo
                        Case 1
                            Dim fcFunction_chooser As New frmInternal_activity_chooser_sf1(Original_activity)
                            fcFunction_chooser.Owner = Me
                            fcFunction_chooser.ShowDialog()
                            intActivity_record_no = fcFunction_chooser.StartedRecordNo

                        Case 2
                            Dim fcFunction_chooser As New frmInternal_activity_chooser_sf2(Original_activity)
                            fcFunction_chooser.Owner = Me
                            fcFunction_chooser.ShowDialog()

                            intActivity_record_no = fcFunction_chooser.StartedRecordNo
                        Case 3
                            Dim fcFunction_chooser As New frmInternal_activity_chooser_sf3(Original_activity)
                            fcFunction_chooser.Owner = Me
                            fcFunction_chooser.ShowDialog()
                            intActivity_record_no = fcFunction_chooser.StartedRecordNo
                        Case 4
                            ' Number 4 reuses the sf0 chooser form, the same as case 0.
                            Dim fcFunction_chooser As New frmInternal_activity_chooser_sf0(Original_activity)
                            fcFunction_chooser.Owner = Me
                            fcFunction_chooser.ShowDialog()
                            intActivity_record_no = fcFunction_chooser.StartedRecordNo
                    End Select
                    ' Passes back whatever the chosen start path produced; the caller only tests
                    ' it against -1.
                    Return intActivity_record_no
                End If
            End If
        Catch ex As Exception
            ' After this message, create_activity returns -1, so the create button also shows its
            ' own warning.
            logg("Exception in frmInternal_activities_start_new - create_activity, message: " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            MsgBox("Unable to create activity. See log for more information.")
        End Try
        ' Reached when no row is selected, the extra input was cancelled, or an exception was
        ' caught.
        Return -1
    End Function

    ''' <summary>
    ''' Rebuilds the three filter lists from the orders now running on strMachine_name. Lists are
    ''' cleared first, so a repeated call does not pile up values. Values repeated across order rows
    ''' are kept as duplicates.
    ''' </summary>
    Private Sub load_machine_run_settings()
        Try
            lstOp_number.Clear()
            lstParts.Clear()
            lstTools.Clear()
            Dim dsOrder_live As DataSet
            ' Company id and key here are the module-level values, not anything read from the
            ' grid.
            dsOrder_live = objws.fensavo_get_machine_running_orders(StrCompany_id, StrCompany_key, strMachine_name)
            If ds_is_valid(dsOrder_live) Then
                For Each tabRow As DataRow In dsOrder_live.Tables(0).Rows
                    ' AndAlso guards the IsNullOrEmpty call from a DBNull cell; empty op numbers,
                    ' parts and tools are skipped, so they never add empty entries to the request
                    ' strings.
                    If Not IsDBNull(tabRow("op_number")) AndAlso Not String.IsNullOrEmpty(tabRow("op_number")) Then
                        lstOp_number.Add(tabRow("op_number"))
                    End If
                    If Not IsDBNull(tabRow("part_no")) AndAlso Not String.IsNullOrEmpty(tabRow("part_no")) Then
                        lstParts.Add(tabRow("part_no"))
                    End If
                    If Not IsDBNull(tabRow("tool_id")) AndAlso Not String.IsNullOrEmpty(tabRow("tool_id")) Then
                        lstTools.Add(tabRow("tool_id"))
                    End If
                Next
            End If

        Catch ex As Exception
            logg("Exception in frmInternal_activities_start_new - load_machine_run_settings, message: " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
    ''' <summary>
    ''' Order matters: the lists must be filled before load_activities builds its request, and the
    ''' grid must be bound before the layout handler and columns are set up.
    ''' </summary>
    Private Sub frmInternal_activities_start_new_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ttTranslate.load_translation()
        load_machine_run_settings()
        load_activities()
        ' Layout_Owner starts to work only from here, because the handler did not exist before.
        lhLayout_handler = New Layout_Handler(gcActivities)
        lhLayout_handler.custom_overview_menu_name = "own_overview"
        lhLayout_handler.custom_user_view = True
        lhLayout_handler.function_name = strLayout_name
        translate_form()
        ' init_columns needs lhLayout_handler, so it must follow the handler setup.
        init_columns()
        ' Runs after init_columns, so these captions are the ones shown, even when a saved layout
        ' has been restored.
        translate_columns()

    End Sub

    ''' <summary>
    ''' Button and window captions come from tlFensavo.Tl with fixed numeric keys; a failure is only
    ''' logged and leaves the designer texts.
    ''' </summary>
    Private Sub translate_form()
        Try
            Me.btnCancel.Text = tlFensavo.Tl(484)
            Me.btnCreate.Text = tlFensavo.Tl(693)
            Me.btnCreate_and_take.Text = tlFensavo.Tl(4806)
            Me.Text = tlFensavo.Tl(898)
        Catch ex As Exception
            logg("Exception in frmInternal_activities_start_new - translate_form, message: " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    Private Sub translate_columns()
        Try
            For Each i As DevExpress.XtraGrid.Columns.GridColumn In gvActivities.Columns

                ' Every column gets a caption from its field name, hidden ones included, so a
                ' column made visible later already shows translated text.
                i.Caption = ttTranslate.translate(i.FieldName)
            Next
        Catch ex As Exception
            logg("Exception in frmInternal_activities_start_new - translate_columns, message: " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Deletes the layout file, lets the handler load its settings, then restores from the file if
    ''' one exists afterwards. Otherwise it shows only description and machine_id as read-only
    ''' columns. If anything throws, the same default is applied in the Catch, and a second failure
    ''' is logged together with the first.
    ''' </summary>
    Private Sub init_columns()
        Try

            ' File.Delete does not throw for a missing file, and it clears any old file, so the
            ' Exists check below only sees a file written during load_settings.
            File.Delete(usFensavo.Overview_xml_filename)
            lhLayout_handler.load_settings()

            If System.IO.File.Exists(usFensavo.Overview_xml_filename) Then
                ' Every column is hidden before the layout is restored from that file.
                For Each i As DevExpress.XtraGrid.Columns.GridColumn In gvActivities.Columns
                    i.Visible = False
                Next
                gcActivities.MainView.RestoreLayoutFromXml(usFensavo.Overview_xml_filename)

            Else
                'Load other parameters and such
                For Each column As DevExpress.XtraGrid.Columns.GridColumn In gvActivities.Columns
                    ' Default layout: only description and machine_id stay visible, both
                    ' read-only; every other field stays bound but hidden, so create_activity can
                    ' still read it.
                    If column.FieldName = "description" Then
                        column.OptionsColumn.AllowEdit = False
                    ElseIf column.FieldName = "machine_id" Then
                        column.OptionsColumn.AllowEdit = False
                    Else
                        column.Visible = False
                    End If
                Next
                gvActivities.BestFitColumns()
            End If
            ' The find panel is shown only when the normal path completes, not in the fallback.
            gvActivities.ShowFindPanel()
        Catch ex As Exception
            ' Fallback applies the same default columns as the branch above.
            Try
                'Use default layout
                ' Setup columns in gvActivities
                For Each column As DevExpress.XtraGrid.Columns.GridColumn In gvActivities.Columns
                    If column.FieldName = "description" Then
                        column.OptionsColumn.AllowEdit = False
                    ElseIf column.FieldName = "machine_id" Then
                        column.OptionsColumn.AllowEdit = False
                    Else
                        column.Visible = False
                    End If
                Next
                gvActivities.BestFitColumns()
            Catch ex1 As Exception
                logg("Exception in frmInternal_activities_chooser - init_columns, First exception message: " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
                logg("Exception in frmInternal_activities_chooser - init_columns, Second exception message: " + ex1.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            End Try
        End Try
    End Sub
    ''' <summary>
    ''' Joins each list with ";;" and sends the results, with the machine name, as a
    ''' get_manual_internal_activities request. For example op numbers {"10","20"} give "10;;20",
    ''' and strType "A:B" gives "A;;B". An empty list or strType sends "". A valid result binds its
    ''' first table; otherwise the grid is cleared.
    ''' </summary>
    Private Sub load_activities()
        Try
            Dim strTools As String = "", strOp_numbers As String = "", strparts As String = "", strTypes As String = "", strDelimiter As String = ""
            For Each strOp_number As String In lstOp_number
                strOp_numbers += strDelimiter + strOp_number
                ' The delimiter is set only after the first value, so the joined string has no
                ' leading separator.
                strDelimiter = ";;"
            Next
            ' Reset before each list, so every joined string starts without a separator.
            strDelimiter = ""
            For Each strTool As String In lstTools
                strTools += strDelimiter + strTool
                strDelimiter = ";;"
            Next
            strDelimiter = ""
            For Each strPart As String In lstParts
                strparts += strDelimiter + strPart
                strDelimiter = ";;"
            Next

            If Not String.IsNullOrEmpty(strType) Then
                strDelimiter = ""
                ' Splits on ':' and rejoins with ";;", so the request uses one separator for all
                ' its list parameters.
                Dim newTypes() As String = strType.Split(CChar(":"))
                For Each i As String In newTypes
                    strTypes += strDelimiter + i
                    strDelimiter = ";;"
                Next
            End If

            Dim FensavoRequest As New FensavoJsonSendData(FensavoJsonFunctions.Functions.get_manual_internal_activities)
            Dim fensavoResponse As New FensavoReturnData
            FensavoRequest.AddValue("machine_id", strMachine_name)
            FensavoRequest.AddValue("op_number", strOp_numbers)
            FensavoRequest.AddValue("part_no", strparts)
            FensavoRequest.AddValue("tool_id", strTools)
            FensavoRequest.AddValue("type", strTypes)

            fensavoResponse = FensavoRequest.Execute()

            Dim dsActivities As DataSet = fensavoResponse.GetReturnValue()
            ' An invalid or empty result clears the grid instead of leaving an earlier table in
            ' place.
            If ds_is_valid(dsActivities) Then
                gcActivities.DataSource = dsActivities.Tables(0)
            Else
                gcActivities.DataSource = Nothing
            End If
            ' Row font is applied whether or not data arrived, using the size set before Load.
            gvActivities.Appearance.Row.Font = New Font("Microsoft Sans Serif", shFont_size)
        Catch ex As Exception
            logg("Exception in frmInternal_activities_start_new - load_activities, message: " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' The grid gets focus first, because SendKeys sends to the focused control; the arrow key then
    ''' moves the grid's row by one.
    ''' </summary>
    Private Sub btnUp_Click(sender As Object, e As EventArgs) Handles btnUp.Click
        Try
            gvActivities.Focus()
            SendKeys.Send("{UP}")
        Catch ex As Exception
            logg("Exception in frmInternal_activities_start_new - btnUp_Click, message: " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Same as btnUp_Click, but moves one row down.
    ''' </summary>
    Private Sub btnDown_Click(sender As Object, e As EventArgs) Handles btnDown.Click
        Try
            gvActivities.Focus()
            SendKeys.Send("{DOWN}")
        Catch ex As Exception
            logg("Exception in frmInternal_activities_start_new - btnDown_Click, message: " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Same create path as btnCreate_Click, but success sets Take_ownership True. On -1 no warning
    ''' of its own is shown and the form stays open; create_activity still shows its message if it
    ''' caught an exception.
    ''' </summary>
    Private Sub btnCreate_and_take_Click(sender As Object, e As EventArgs) Handles btnCreate_and_take.Click
        Try
            Activity_record_no = create_activity()
            If Activity_record_no <> -1 Then
                Take_ownership = True
                Me.Close()
            End If
        Catch ex As Exception
            logg("Exception in frmInternal_activities_start_new - btnCreate_and_take, message: " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")

        End Try
    End Sub
End Class
