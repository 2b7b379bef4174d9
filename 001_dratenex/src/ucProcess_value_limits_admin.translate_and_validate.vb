' Gives this user control its translated captions, its reset to blank defaults, and the rule that
' turns the detail inputs of each alarm or limit group on or off to match the chosen action.
' translate_form sets only captions, while clear sets only values, selections and colours, so
' either can run without undoing the other. The four action combo handlers share one pattern: an
' action with Id 0 disables that group's alarm code, two OPC set values, two OPC record links and
' quantity. clear also resets the shared intRecord_no field to -1. ValidateForm returns True
' unless its body throws, in which case it logs and returns False.
Option Strict Off
Option Explicit On
Imports System.Data.SqlClient
Imports Newtonsoft.Json
Imports DevExpress.XtraEditors
Partial Public Class ucProcess_value_limits_admin
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Sets every visible caption from tlFensavo.Tl by numeric text id. Running it again after a
    ''' language change relabels the control without touching the entered values.
    ''' </summary>
    Private Sub translate_form()
        gbxCpk_values.Text = tlFensavo.Tl(7282)
        lblHeader.Text = tlFensavo.Tl(2971)
        tabpLimits.Text = tlFensavo.Tl(3508)
        tabpConditions.Text = tlFensavo.Tl(3509)

        ' Label captions get a colon appended after translation, so the colon stays in every
        ' language; the group box captions below use the same ids without one.
        lblCpk_limit.Text = tlFensavo.Tl(2964) & ":"
        lblPart_type_id.Text = tlFensavo.Tl(2965) & ":"
        lblValue_group.Text = tlFensavo.Tl(3497) & ":"
        lblPart_no.Text = tlFensavo.Tl(107) & ":"
        lblMachine_id.Text = tlFensavo.Tl(1) & ":"
        lblTool_id.Text = tlFensavo.Tl(496) & ":"
        lblOp_no.Text = tlFensavo.Tl(4897) & ":"
        lblRecord_link_process_value.Text = tlFensavo.Tl(1659) & ":"
        lblNominal_value.Text = tlFensavo.Tl(1859) & ":"
        lblLower_alarm_limit.Text = tlFensavo.Tl(2966) & ":"
        lblLower_limit.Text = tlFensavo.Tl(4890) & ":"
        lblUpper_alarm_limit.Text = tlFensavo.Tl(2967) & ":"
        lblUpper_limit.Text = tlFensavo.Tl(4893) & ":"
        lblUpper_reasonable_limit.Text = tlFensavo.Tl(4894) & ":"

        lblLower_reasonable_limit.Text = tlFensavo.Tl(4891) & ":"
        lblUpper_std_reasonable_limit.Text = tlFensavo.Tl(6915) & ":"
        lblLower_std_reasonable_limit.Text = tlFensavo.Tl(6916) & ":"

        ' Group box captions reuse their label's id, so gbxLower_alarm shows text 2966, the same
        ' as lblLower_alarm_limit but without the colon.
        gbxLower_alarm.Text = tlFensavo.Tl(2966)
        lblLower_alarm_action.Text = tlFensavo.Tl(899) & ":"
        lblLower_alarm_alarm_code.Text = tlFensavo.Tl(2956) & ":"
        ' Each group has two OPC record link and set value pairs; both rows share one text id and
        ' differ only by the " 1:" or " 2:" suffix.
        lblLower_alarm_opc_record_link.Text = tlFensavo.Tl(2375) & " 1:"
        lblLower_alarm_opc_record_link1.Text = tlFensavo.Tl(2375) & " 2:"
        lblLower_alarm_opc_set_value.Text = tlFensavo.Tl(2968) & " 1:"
        lblLower_alarm_opc_set_value1.Text = tlFensavo.Tl(2968) & " 2:"
        lblLower_alarm_qty.Text = tlFensavo.Tl(1244) & ":"

        gbxUpper_alarm.Text = tlFensavo.Tl(2967)
        ' The upper alarm, lower limit and upper limit groups repeat the lower alarm ids 899,
        ' 2956, 2375, 2968 and 1244, so changing one of those texts changes all four groups.
        lblUpper_alarm_action.Text = tlFensavo.Tl(899) & ":"
        lblUpper_alarm_alarm_code.Text = tlFensavo.Tl(2956) & ":"
        lblUpper_alarm_opc_record_link.Text = tlFensavo.Tl(2375) & " 1:"
        lblUpper_alarm_opc_record_link1.Text = tlFensavo.Tl(2375) & " 2:"
        lblUpper_alarm_opc_set_value.Text = tlFensavo.Tl(2968) & " 1:"
        lblUpper_alarm_opc_set_value1.Text = tlFensavo.Tl(2968) & " 2:"
        lblUpper_alarm_qty.Text = tlFensavo.Tl(1244) & ":"

        gbxLower_limit.Text = tlFensavo.Tl(4890)
        lblLower_limit_action.Text = tlFensavo.Tl(899) & ":"
        lblLower_limit_alarm_code.Text = tlFensavo.Tl(2956) & ":"
        lblLower_limit_opc_record_link.Text = tlFensavo.Tl(2375) & " 1:"
        lblLower_limit_opc_record_link1.Text = tlFensavo.Tl(2375) & " 2:"
        lblLower_limit_opc_set_value.Text = tlFensavo.Tl(2968) & " 1:"
        lblLower_limit_opc_set_value1.Text = tlFensavo.Tl(2968) & " 2:"
        lblLower_limit_qty.Text = tlFensavo.Tl(1244) & ":"

        gbxUpper_limit.Text = tlFensavo.Tl(4893)
        lblUpper_limit_action.Text = tlFensavo.Tl(899) & ":"
        lblUpper_limit_alarm_code.Text = tlFensavo.Tl(2956) & ":"
        lblUpper_limit_opc_record_link.Text = tlFensavo.Tl(2375) & " 1:"
        lblUpper_limit_opc_record_link1.Text = tlFensavo.Tl(2375) & " 2:"
        lblUpper_limit_opc_set_value.Text = tlFensavo.Tl(2968) & " 1:"
        lblUpper_limit_opc_set_value1.Text = tlFensavo.Tl(2968) & " 2:"
        lblUpper_limit_qty.Text = tlFensavo.Tl(1244) & ":"

        btnEdit.Text = tlFensavo.Tl(506)
        btnUpdate.Text = tlFensavo.Tl(169)
        btnDelete.Text = tlFensavo.Tl(281)
        btnSave_new.Text = tlFensavo.Tl(515)

        lblCp_limit.Text = tlFensavo.Tl(3015) & ":"
        lblCp_alarm_code.Text = tlFensavo.Tl(3016) & ":"
        lblCpk_alarm_code.Text = tlFensavo.Tl(3017) & ":"
        lblCp_record_link.Text = tlFensavo.Tl(3018) & ":"
        lblCpk_record_link.Text = tlFensavo.Tl(3019) & ":"
        lblCpk_max_queue.Text = tlFensavo.Tl(3020) & ":"
        lblCpk_min_queue.Text = tlFensavo.Tl(3021) & ":"
        lblDescription.Text = tlFensavo.Tl(19) & ":"
        ' The seconds unit " (s)" is appended outside the translated text, so it shows in every
        ' language.
        lblMin_time_between_alarm.Text = tlFensavo.Tl(3727) & " (s):"

    End Sub

    ''' <summary>
    ''' Resets the record number and every input to its default without touching captions. Most
    ''' fields go blank or zero, but the queue spinners and the colour pickers get non-zero
    ''' defaults.
    ''' </summary>
    Public Sub clear()

        ' intRecord_no is class-level state, not a control, and is set to -1 before any control is
        ' emptied.
        intRecord_no = -1

        tbxCpk_limit.Text = ""
        tbxLower_alarm_limit.Text = ""
        tbxLower_alarm_opc_set_value.Text = ""
        tbxLower_alarm_opc_set_value1.Text = ""
        tbxLower_limit.Text = ""
        tbxLower_limit_opc_set_value.Text = ""
        tbxLower_limit_opc_set_value1.Text = ""
        tbxLower_reasonable_limit.Text = ""
        tbxNominal_value.Text = ""
        tbxOp_no.Text = ""
        tbxUpper_alarm_limit.Text = ""
        tbxUpper_alarm_opc_set_value.Text = ""
        tbxUpper_alarm_opc_set_value1.Text = ""
        tbxUpper_limit_opc_set_value.Text = ""
        tbxUpper_limit_opc_set_value1.Text = ""
        tbxUpper_reasonable_limit.Text = ""
        tbxDescription.Text = ""

        cbxLower_alarm_alarm_code.SelectedItem = "<none>"
        cbxLower_limit_alarm_code.SelectedItem = "<none>"
        cbxUpper_limit_alarm_code.SelectedItem = "<none>"
        cbxUpper_alarm_alarm_code.SelectedItem = "<none>"
        cbxCp_alarm_code.SelectedItem = "<none>"
        cbxCpk_alarm_code.SelectedItem = "<none>"

        ' The action combos are set through SelectedItem, and each change of their selection runs
        ' the matching handler below, which enables or disables that group's detail controls.
        cbxLower_alarm_action.SelectedItem = 0
        cbxLower_alarm_opc_record_link.SelectedItem = -1
        cbxLower_alarm_opc_record_link1.SelectedItem = -1

        cbxLower_limit_action.SelectedItem = 0
        cbxLower_limit_opc_record_link.SelectedItem = -1
        cbxLower_limit_opc_record_link1.SelectedItem = -1
        tbxUpper_limit.Text = ""
        ' The machine combo is reset to the "<All>" entry, while part number and tool id are
        ' cleared through Text instead of a selection.
        cbxMachine_id.SelectedItem = "<All>"
        cbxPart_no.Text = ""
        cbxPart_type_id.SelectedItem = -1
        cbxProcess_value.SelectedItem = -1
        cbxTool_id.Text = ""
        cbxUpper_alarm_action.SelectedItem = 0
        cbxUpper_alarm_opc_record_link.SelectedItem = -1
        cbxUpper_alarm_opc_record_link1.SelectedItem = -1

        cbxUpper_limit_action.SelectedItem = 0
        cbxUpper_limit_opc_record_link.SelectedItem = -1
        cbxUpper_limit_opc_record_link1.SelectedItem = -1

        cbxCpk_record_link.SelectedItem = -1
        cbxCp_record_link.SelectedItem = -1

        cbxProcess_value_group.SelectedItem = -1

        tbxCp_limit.Text = ""

        nudLower_alarm_qty.Value = 0
        nudLower_limit_qty.Value = 0
        nudUpper_alarm_qty.Value = 0
        nudUpper_limit_qty.Value = 0
        ' The queue spinners reset to 1000 for max and 100 for min rather than zero. Both defaults
        ' must lie within each spinner's Minimum and Maximum, or setting Value throws.
        nudCpk_max_queue.Value = 1000
        nudCpk_min_queue.Value = 100
        nudMin_time_between_alarm.Value = 0

        ' The default colours are red for the two reasonable limits and yellow for the two
        ' ordinary limits.
        ceUpper_reasonable_limit.Color = Color.Red
        ceUpper_limit.Color = Color.Yellow
        ceLower_limit.Color = Color.Yellow
        ceLower_reasonable_limit.Color = Color.Red

        txtLower_std_reasonable_limit.Text = ""
        txtUpper_std_reasonable_limit.Text = ""

    End Sub

    ''' <summary>
    ''' Enables or disables the six upper limit detail controls from the chosen action. Id 0
    ''' disables them all. Any other Id, or no selection (tmpTTI is Nothing), enables them all. For
    ''' example, an action with Id 3 enables the alarm code combo, both OPC set values, both record
    ''' links and the quantity spinner.
    ''' </summary>
    Private Sub cbxUpper_limit_action_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbxUpper_limit_action.SelectedIndexChanged
        Try
            ' CType throws if the selected item is not a TextToId. The Catch then logs it, and the
            ' controls keep their previous Enabled state.
            Dim tmpTTI As TextToId = CType(cbxUpper_limit_action.SelectedItem, TextToId)
            If tmpTTI IsNot Nothing AndAlso tmpTTI.Id = 0 Then
                cbxUpper_limit_alarm_code.Enabled = False
                tbxUpper_limit_opc_set_value.Enabled = False
                tbxUpper_limit_opc_set_value1.Enabled = False
                cbxUpper_limit_opc_record_link.Enabled = False
                cbxUpper_limit_opc_record_link1.Enabled = False
                nudUpper_limit_qty.Enabled = False
            Else
                cbxUpper_limit_alarm_code.Enabled = True
                tbxUpper_limit_opc_set_value.Enabled = True
                tbxUpper_limit_opc_set_value1.Enabled = True
                cbxUpper_limit_opc_record_link.Enabled = True
                cbxUpper_limit_opc_record_link1.Enabled = True
                nudUpper_limit_qty.Enabled = True
            End If
        Catch ex As Exception
            ' The exception is logged and swallowed, so a failure here never escapes from the
            ' combo's event.
            logg("Exception in ucProcess_value_limits_admin - cbxUpper_limit_action_SelectedIndexChanged, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Applies the same Id 0 rule to the lower limit group: it disables the alarm code, both OPC
    ''' set values, both OPC record links and the quantity spinner, and enables them for any other
    ''' action or no selection.
    ''' </summary>
    Private Sub cbxLower_limit_action_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbxLower_limit_action.SelectedIndexChanged
        Try
            Dim tmpTTI As TextToId = CType(cbxLower_limit_action.SelectedItem, TextToId)
            If tmpTTI IsNot Nothing AndAlso tmpTTI.Id = 0 Then
                cbxLower_limit_alarm_code.Enabled = False
                tbxLower_limit_opc_set_value.Enabled = False
                tbxLower_limit_opc_set_value1.Enabled = False
                cbxLower_limit_opc_record_link.Enabled = False
                cbxLower_limit_opc_record_link1.Enabled = False
                nudLower_limit_qty.Enabled = False
            Else
                cbxLower_limit_alarm_code.Enabled = True
                tbxLower_limit_opc_set_value.Enabled = True
                tbxLower_limit_opc_set_value1.Enabled = True
                cbxLower_limit_opc_record_link.Enabled = True
                cbxLower_limit_opc_record_link1.Enabled = True
                nudLower_limit_qty.Enabled = True
            End If
        Catch ex As Exception
            ' The exception is logged and swallowed, leaving the lower limit controls as they
            ' were.
            logg("Exception in ucProcess_value_limits_admin - cbxLower_limit_action_SelectedIndexChanged, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Applies the same Id 0 rule to the upper alarm group's six detail controls. A Nothing
    ''' selection falls to the Else branch and enables them.
    ''' </summary>
    Private Sub cbxUpper_alarm_action_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbxUpper_alarm_action.SelectedIndexChanged
        Try
            Dim tmpTTI As TextToId = CType(cbxUpper_alarm_action.SelectedItem, TextToId)
            If tmpTTI IsNot Nothing AndAlso tmpTTI.Id = 0 Then
                cbxUpper_alarm_alarm_code.Enabled = False
                tbxUpper_alarm_opc_set_value.Enabled = False
                tbxUpper_alarm_opc_set_value1.Enabled = False
                cbxUpper_alarm_opc_record_link.Enabled = False
                cbxUpper_alarm_opc_record_link1.Enabled = False
                nudUpper_alarm_qty.Enabled = False
            Else
                cbxUpper_alarm_alarm_code.Enabled = True
                tbxUpper_alarm_opc_set_value.Enabled = True
                tbxUpper_alarm_opc_set_value1.Enabled = True
                cbxUpper_alarm_opc_record_link.Enabled = True
                cbxUpper_alarm_opc_record_link1.Enabled = True
                nudUpper_alarm_qty.Enabled = True
            End If
        Catch ex As Exception
            ' The exception is logged and swallowed, leaving the upper alarm controls as they
            ' were.
            logg("Exception in ucProcess_value_limits_admin - cbxUpper_alarm_action_SelectedIndexChanged, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Applies the same Id 0 rule to the lower alarm group. Each of the four handlers touches only
    ''' its own group, so changing one action never changes another group's controls.
    ''' </summary>
    Private Sub cbxLower_alarm_action_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbxLower_alarm_action.SelectedIndexChanged
        Try
            ' The AndAlso short-circuits, so tmpTTI.Id is read only when a TextToId is selected.
            Dim tmpTTI As TextToId = CType(cbxLower_alarm_action.SelectedItem, TextToId)
            If tmpTTI IsNot Nothing AndAlso tmpTTI.Id = 0 Then
                cbxLower_alarm_alarm_code.Enabled = False
                tbxLower_alarm_opc_set_value.Enabled = False
                tbxLower_alarm_opc_set_value1.Enabled = False
                cbxLower_alarm_opc_record_link.Enabled = False
                cbxLower_alarm_opc_record_link1.Enabled = False
                nudLower_alarm_qty.Enabled = False
            Else
                cbxLower_alarm_alarm_code.Enabled = True
                tbxLower_alarm_opc_set_value.Enabled = True
                tbxLower_alarm_opc_set_value1.Enabled = True
                cbxLower_alarm_opc_record_link.Enabled = True
                cbxLower_alarm_opc_record_link1.Enabled = True
                nudLower_alarm_qty.Enabled = True
            End If
        Catch ex As Exception
            logg("Exception in ucProcess_value_limits_admin - cbxLower_alarm_action_SelectedIndexChanged, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Returns True when the Try block finishes, and False only when it throws, after logging
    ''' through logg.
    ''' </summary>
    Private Function ValidateForm() As Boolean
        Try

            ' Assigning the function name sets the return value without leaving the function, so
            ' control goes on to Exit Function.
            ValidateForm = True

        Catch ex As Exception
            logg("Exception in ucProcess_value_limits_admin - Validate, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            ' GoTo from inside the Catch jumps out of the Try block to the label that sets the
            ' False result.
            GoTo errHandler
        End Try
        ' Exit Function keeps the success path from falling through into errHandler, which would
        ' overwrite True with False.
        Exit Function

errHandler:
        ' This line runs only on the failure path.
        ValidateForm = False
    End Function

End Class
