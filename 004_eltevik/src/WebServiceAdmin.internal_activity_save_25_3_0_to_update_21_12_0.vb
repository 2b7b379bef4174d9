' Client-side SOAP proxy members that send one internal-activity record to a remote admin web
' service as a wrapped literal message. Three update operations take the same leading 54 values,
' and two of them append more: 55 for 20_0_14 and 68 for 21_12_0. The save sends 77. The blocking
' calls pass their values to Invoke and cast element 0 of the reply to a DataSet. Begin methods
' hand back an IAsyncResult that must be passed to the matching End method. The event-based forms
' share one cached callback field per operation; the base class calls that callback when the call
' finishes, and it raises that operation's Completed event.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Partial Public Class WebServiceAdmin
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    '''<remarks/>
    Public Overloads Sub fensavo_save_internal_activity_25_3_0Async( _
                ByVal company_id As String,  _
                ByVal company_key As String,  _
                ByVal record_no As Integer,  _
                ByVal machine_id As String,  _
                ByVal description As String,  _
                ByVal part_no As String,  _
                ByVal op_no As String,  _
                ByVal duration As Integer,  _
                ByVal active As Boolean,  _
                ByVal action_type_id As Integer,  _
                ByVal schema_id As Integer,  _
                ByVal checklist_id As Integer,  _
                ByVal rules As String,  _
                ByVal pre_create As Integer,  _
                ByVal start_manually As Boolean,  _
                ByVal department As String,  _
                ByVal zone As String,  _
                ByVal category As String,  _
                ByVal tool_id As String,  _
                ByVal authentication_mode As String,  _
                ByVal special_function_number As Integer,  _
                ByVal part_type_id As String,  _
                ByVal alarm_period As Integer,  _
                ByVal duration_type As Integer,  _
                ByVal output_on_ok_create_activity As Integer,  _
                ByVal output_on_ok_create_after As Double,  _
                ByVal output_on_ok_enter_time As Boolean,  _
                ByVal output_on_ok_mail_address As String,  _
                ByVal output_on_ok_mail_title As String,  _
                ByVal output_on_ok_mail_message As String,  _
                ByVal output_on_deviation_create_activity As Integer,  _
                ByVal output_on_deviation_create_after As Double,  _
                ByVal output_on_deviation_enter_time As Boolean,  _
                ByVal output_on_deviation_mail_address As String,  _
                ByVal output_on_deviation_mail_title As String,  _
                ByVal output_on_deviation_mail_message As String,  _
                ByVal output_on_cancelled_mail_address As String,  _
                ByVal output_on_cancelled_mail_title As String,  _
                ByVal output_on_cancelled_mail_message As String,  _
                ByVal input_group_record_link As Integer,  _
                ByVal extra_info_1_type As Integer,  _
                ByVal output_on_ok_action_list As Integer,  _
                ByVal output_on_deviation_action_list As Integer,  _
                ByVal output_on_cancel_action_list As Integer,  _
                ByVal process_values As Integer,  _
                ByVal set_if_value_is As String,  _
                ByVal set_to_value As String,  _
                ByVal delay_after_create As Integer,  _
                ByVal block_first_piece As Boolean,  _
                ByVal order_bound As Boolean,  _
                ByVal create_later As Integer,  _
                ByVal condition As Integer,  _
                ByVal qty_to_create_ok As Integer,  _
                ByVal qty_to_create_de As Integer,  _
                ByVal block_pallet_flag As Boolean,  _
                ByVal output_on_create_create_activity As Integer,  _
                ByVal output_on_create_quantity As Integer,  _
                ByVal output_on_create_create_after As Double,  _
                ByVal output_on_create_enter_time As Boolean,  _
                ByVal output_on_create_mail_address As String,  _
                ByVal output_on_create_mail_title As String,  _
                ByVal output_on_create_mail_message As String,  _
                ByVal output_on_create_action_list As Integer,  _
                ByVal output_on_ok_message_group As String,  _
                ByVal output_on_deviation_message_group As String,  _
                ByVal output_on_cancel_message_group As String,  _
                ByVal output_on_create_message_group As String,  _
                ByVal multiple_order_settings As Integer,  _
                ByVal suppress_warning_inactive_tool As Boolean,  _
                ByVal suppress_warning_inactive_part As Boolean,  _
                ByVal unique_activity As Boolean,  _
                ByVal maintenanceID As Integer,  _
                ByVal bolShowExtraDescriptionInsteadOfPDF As Boolean,  _
                ByVal bolIncludeQuestionsWithDeviations As Boolean,  _
                ByVal bolDelete_if_empty_checklist As Boolean,  _
                ByVal bolOnly_once_per_order As Boolean,  _
                ByVal bolUse_multiple_checklists As Boolean,  _
                ByVal userState As Object)
        ' Created on the first event-based save and reused for every later one. One delegate
        ' serves every pending save, so completions are told apart only by their userState. If two
        ' threads race here, either delegate does the same work because both point at the same
        ' method.
        If (Me.fensavo_save_internal_activity_25_3_0OperationCompleted Is Nothing) Then
            ' The handler takes a single Object, which matches the SendOrPostCallback shape that
            ' InvokeAsync expects. The base class posts it through the AsyncOperation it captured
            ' when the call started, so in a Windows Forms or WPF app it runs on the UI thread
            ' that issued the save. The field is only ever set, never cleared. After the first
            ' call, every later call passes the same delegate instance.
            Me.fensavo_save_internal_activity_25_3_0OperationCompleted = AddressOf Me.Onfensavo_save_internal_activity_25_3_0OperationCompleted
        End If
        ' The name string must equal the name of a method on this class that carries a
        ' SoapDocumentMethodAttribute, because the base class looks the operation up by that name.
        ' Renaming that method without updating this string breaks the call at run time, not at
        ' compile time. The array is matched by position to that method's parameters, so all 77
        ' values must stay in declared order. Same-typed neighbours such as qty_to_create_ok and
        ' qty_to_create_de would swap silently if reordered here. A value of the wrong type only
        ' fails when the message is serialized.
        Me.InvokeAsync("fensavo_save_internal_activity_25_3_0", New Object() {company_id, company_key, record_no, machine_id, description, part_no, op_no, duration, active, action_type_id, schema_id, checklist_id, rules, pre_create, start_manually, department, zone, category, tool_id, authentication_mode, special_function_number, part_type_id, alarm_period, duration_type, output_on_ok_create_activity, output_on_ok_create_after, output_on_ok_enter_time, output_on_ok_mail_address, output_on_ok_mail_title, output_on_ok_mail_message, output_on_deviation_create_activity, output_on_deviation_create_after, output_on_deviation_enter_time, output_on_deviation_mail_address, output_on_deviation_mail_title, output_on_deviation_mail_message, output_on_cancelled_mail_address, output_on_cancelled_mail_title, output_on_cancelled_mail_message, input_group_record_link, extra_info_1_type, output_on_ok_action_list, output_on_deviation_action_list, output_on_cancel_action_list, process_values, set_if_value_is, set_to_value, delay_after_create, block_first_piece, order_bound, create_later, condition, qty_to_create_ok, qty_to_create_de, block_pallet_flag, output_on_create_create_activity, output_on_create_quantity, output_on_create_create_after, output_on_create_enter_time, output_on_create_mail_address, output_on_create_mail_title, output_on_create_mail_message, output_on_create_action_list, output_on_ok_message_group, output_on_deviation_message_group, output_on_cancel_message_group, output_on_create_message_group, multiple_order_settings, suppress_warning_inactive_tool, suppress_warning_inactive_part, unique_activity, maintenanceID, bolShowExtraDescriptionInsteadOfPDF, bolIncludeQuestionsWithDeviations, bolDelete_if_empty_checklist, bolOnly_once_per_order, bolUse_multiple_checklists}, Me.fensavo_save_internal_activity_25_3_0OperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs once per completed save after the base class posts back to the captured context. arg is
    ''' always the InvokeCompletedEventArgs the base class built for that call.
    ''' </summary>
    Private Sub Onfensavo_save_internal_activity_25_3_0OperationCompleted(ByVal arg As Object)
        ' Is binds tighter than Not, so this reads as Not (field Is Nothing). The field is the
        ' backing delegate Visual Basic generates for the event, and it stays Nothing while no
        ' handler is attached. In that case the finished call, including any error it raised, is
        ' dropped without notice.
        If (Not (Me.fensavo_save_internal_activity_25_3_0CompletedEvent) Is Nothing) Then
            ' CType is a plain reference conversion here. It would throw InvalidCastException only
            ' if something other than the base class called this method with a different object.
            ' RaiseEvent calls each attached handler in turn on this same posted thread, so a slow
            ' handler holds up that context, for example the UI message loop, until it returns. A
            ' handler that throws is not caught here.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, error, cancellation flag and user state are handed on unchanged. Handlers
            ' should check Error and Cancelled before reading the result, because a failed or
            ' cancelled call still ends up here.
            RaiseEvent fensavo_save_internal_activity_25_3_0Completed(Me, New fensavo_save_internal_activity_25_3_0CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://serviceadmin.example/adminws/fensavo_update_internal_activity_20_0_8", RequestNamespace:="http://serviceadmin.example/adminws/", ResponseNamespace:="http://serviceadmin.example/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_update_internal_activity_20_0_8(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal machine_id As String, ByVal description As String, ByVal part_no As String, ByVal op_no As String, ByVal duration As Integer, ByVal active As Boolean, ByVal action_type_id As Integer, ByVal schema_id As Integer, ByVal checklist_id As Integer, ByVal rules As String, ByVal pre_create As Integer, ByVal start_manually As Boolean, ByVal department As String, ByVal zone As String, ByVal category As String, ByVal tool_id As String, ByVal authentication_mode As String, ByVal special_function_number As String, ByVal part_type_id As String, ByVal alarm_period As Integer, ByVal duration_type As Integer, ByVal output_on_ok_create_activity As Integer, ByVal output_on_ok_create_after As Double, ByVal output_on_ok_enter_time As Boolean, ByVal output_on_ok_mail_address As String, ByVal output_on_ok_mail_title As String, ByVal output_on_ok_mail_message As String, ByVal output_on_deviation_create_activity As Integer, ByVal output_on_deviation_create_after As Double, ByVal output_on_deviation_enter_time As Boolean, ByVal output_on_deviation_mail_address As String, ByVal output_on_deviation_mail_title As String, ByVal output_on_deviation_mail_message As String, ByVal output_on_cancelled_mail_address As String, ByVal output_on_cancelled_mail_title As String, ByVal output_on_cancelled_mail_message As String, ByVal input_group_record_link As Integer, ByVal extra_info_1_type As Integer, ByVal output_on_ok_action_list As Integer, ByVal output_on_deviation_action_list As Integer, ByVal output_on_cancel_action_list As Integer, ByVal process_values As Integer, ByVal set_if_value_is As String, ByVal set_to_value As String, ByVal delay_after_create As Integer, ByVal block_first_piece As Boolean, ByVal order_bound As Boolean, ByVal create_later As Integer, ByVal condition As Integer, ByVal qty_to_create_ok As Integer, ByVal qty_to_create_de As Integer) As System.Data.DataSet
        ' Blocks the calling thread until the reply arrives or the Timeout of this client elapses.
        ' A fault returned by the service surfaces as a SoapException and a transport failure as a
        ' WebException, so nothing is returned in those cases. This operation takes 54 values.
        ' 20_0_14 adds block_pallet_flag as the 55th. 21_12_0 adds the output_on_create group, the
        ' four message groups and multiple_order_settings, for 68. The 25_3_0 save sends 77.
        Dim results() As Object = Me.Invoke("fensavo_update_internal_activity_20_0_8", New Object() {company_id, company_key, record_no, machine_id, description, part_no, op_no, duration, active, action_type_id, schema_id, checklist_id, rules, pre_create, start_manually, department, zone, category, tool_id, authentication_mode, special_function_number, part_type_id, alarm_period, duration_type, output_on_ok_create_activity, output_on_ok_create_after, output_on_ok_enter_time, output_on_ok_mail_address, output_on_ok_mail_title, output_on_ok_mail_message, output_on_deviation_create_activity, output_on_deviation_create_after, output_on_deviation_enter_time, output_on_deviation_mail_address, output_on_deviation_mail_title, output_on_deviation_mail_message, output_on_cancelled_mail_address, output_on_cancelled_mail_title, output_on_cancelled_mail_message, input_group_record_link, extra_info_1_type, output_on_ok_action_list, output_on_deviation_action_list, output_on_cancel_action_list, process_values, set_if_value_is, set_to_value, delay_after_create, block_first_piece, order_bound, create_later, condition, qty_to_create_ok, qty_to_create_de})
        ' results(0) holds the single return element. The cast gives Nothing if the reply carries
        ' no data set, so callers test for that before reading tables.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_update_internal_activity_20_0_8(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal machine_id As String, ByVal description As String, ByVal part_no As String, ByVal op_no As String, ByVal duration As Integer, ByVal active As Boolean, ByVal action_type_id As Integer, ByVal schema_id As Integer, ByVal checklist_id As Integer, ByVal rules As String, ByVal pre_create As Integer, ByVal start_manually As Boolean, ByVal department As String, ByVal zone As String, ByVal category As String, ByVal tool_id As String, ByVal authentication_mode As String, ByVal special_function_number As String, ByVal part_type_id As String, ByVal alarm_period As Integer, ByVal duration_type As Integer, ByVal output_on_ok_create_activity As Integer, ByVal output_on_ok_create_after As Double, ByVal output_on_ok_enter_time As Boolean, ByVal output_on_ok_mail_address As String, ByVal output_on_ok_mail_title As String, ByVal output_on_ok_mail_message As String, ByVal output_on_deviation_create_activity As Integer, ByVal output_on_deviation_create_after As Double, ByVal output_on_deviation_enter_time As Boolean, ByVal output_on_deviation_mail_address As String, ByVal output_on_deviation_mail_title As String, ByVal output_on_deviation_mail_message As String, ByVal output_on_cancelled_mail_address As String, ByVal output_on_cancelled_mail_title As String, ByVal output_on_cancelled_mail_message As String, ByVal input_group_record_link As Integer, ByVal extra_info_1_type As Integer, ByVal output_on_ok_action_list As Integer, ByVal output_on_deviation_action_list As Integer, ByVal output_on_cancel_action_list As Integer, ByVal process_values As Integer, ByVal set_if_value_is As String, ByVal set_to_value As String, ByVal delay_after_create As Integer, ByVal block_first_piece As Boolean, ByVal order_bound As Boolean, ByVal create_later As Integer, ByVal condition As Integer, ByVal qty_to_create_ok As Integer, ByVal qty_to_create_de As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Each call must be matched by one call to Endfensavo_update_internal_activity_20_0_8 with
        ' the returned IAsyncResult, because the result and any failure only come out there. The
        ' callback runs on whichever thread completes the request, not on the caller's
        ' synchronization context, so UI work inside it has to be marshalled back.
        Return Me.BeginInvoke("fensavo_update_internal_activity_20_0_8", New Object() {company_id, company_key, record_no, machine_id, description, part_no, op_no, duration, active, action_type_id, schema_id, checklist_id, rules, pre_create, start_manually, department, zone, category, tool_id, authentication_mode, special_function_number, part_type_id, alarm_period, duration_type, output_on_ok_create_activity, output_on_ok_create_after, output_on_ok_enter_time, output_on_ok_mail_address, output_on_ok_mail_title, output_on_ok_mail_message, output_on_deviation_create_activity, output_on_deviation_create_after, output_on_deviation_enter_time, output_on_deviation_mail_address, output_on_deviation_mail_title, output_on_deviation_mail_message, output_on_cancelled_mail_address, output_on_cancelled_mail_title, output_on_cancelled_mail_message, input_group_record_link, extra_info_1_type, output_on_ok_action_list, output_on_deviation_action_list, output_on_cancel_action_list, process_values, set_if_value_is, set_to_value, delay_after_create, block_first_piece, order_bound, create_later, condition, qty_to_create_ok, qty_to_create_de}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_update_internal_activity_20_0_8(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Blocks if the request has not finished yet. A fault or transport error from the request
        ' is thrown here rather than from the Begin method.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Nothing when the reply holds no data set.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_update_internal_activity_20_0_8Async(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal machine_id As String, ByVal description As String, ByVal part_no As String, ByVal op_no As String, ByVal duration As Integer, ByVal active As Boolean, ByVal action_type_id As Integer, ByVal schema_id As Integer, ByVal checklist_id As Integer, ByVal rules As String, ByVal pre_create As Integer, ByVal start_manually As Boolean, ByVal department As String, ByVal zone As String, ByVal category As String, ByVal tool_id As String, ByVal authentication_mode As String, ByVal special_function_number As String, ByVal part_type_id As String, ByVal alarm_period As Integer, ByVal duration_type As Integer, ByVal output_on_ok_create_activity As Integer, ByVal output_on_ok_create_after As Double, ByVal output_on_ok_enter_time As Boolean, ByVal output_on_ok_mail_address As String, ByVal output_on_ok_mail_title As String, ByVal output_on_ok_mail_message As String, ByVal output_on_deviation_create_activity As Integer, ByVal output_on_deviation_create_after As Double, ByVal output_on_deviation_enter_time As Boolean, ByVal output_on_deviation_mail_address As String, ByVal output_on_deviation_mail_title As String, ByVal output_on_deviation_mail_message As String, ByVal output_on_cancelled_mail_address As String, ByVal output_on_cancelled_mail_title As String, ByVal output_on_cancelled_mail_message As String, ByVal input_group_record_link As Integer, ByVal extra_info_1_type As Integer, ByVal output_on_ok_action_list As Integer, ByVal output_on_deviation_action_list As Integer, ByVal output_on_cancel_action_list As Integer, ByVal process_values As Integer, ByVal set_if_value_is As String, ByVal set_to_value As String, ByVal delay_after_create As Integer, ByVal block_first_piece As Boolean, ByVal order_bound As Boolean, ByVal create_later As Integer, ByVal condition As Integer, ByVal qty_to_create_ok As Integer, ByVal qty_to_create_de As Integer)
        ' Passes Nothing as userState. With no state, a handler cannot tell which of several
        ' pending 20_0_8 updates finished, so use the overload that takes a state when more than
        ' one may run at once.
        Me.fensavo_update_internal_activity_20_0_8Async(company_id, company_key, record_no, machine_id, description, part_no, op_no, duration, active, action_type_id, schema_id, checklist_id, rules, pre_create, start_manually, department, zone, category, tool_id, authentication_mode, special_function_number, part_type_id, alarm_period, duration_type, output_on_ok_create_activity, output_on_ok_create_after, output_on_ok_enter_time, output_on_ok_mail_address, output_on_ok_mail_title, output_on_ok_mail_message, output_on_deviation_create_activity, output_on_deviation_create_after, output_on_deviation_enter_time, output_on_deviation_mail_address, output_on_deviation_mail_title, output_on_deviation_mail_message, output_on_cancelled_mail_address, output_on_cancelled_mail_title, output_on_cancelled_mail_message, input_group_record_link, extra_info_1_type, output_on_ok_action_list, output_on_deviation_action_list, output_on_cancel_action_list, process_values, set_if_value_is, set_to_value, delay_after_create, block_first_piece, order_bound, create_later, condition, qty_to_create_ok, qty_to_create_de, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_update_internal_activity_20_0_8Async(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal machine_id As String, ByVal description As String, ByVal part_no As String, ByVal op_no As String, ByVal duration As Integer, ByVal active As Boolean, ByVal action_type_id As Integer, ByVal schema_id As Integer, ByVal checklist_id As Integer, ByVal rules As String, ByVal pre_create As Integer, ByVal start_manually As Boolean, ByVal department As String, ByVal zone As String, ByVal category As String, ByVal tool_id As String, ByVal authentication_mode As String, ByVal special_function_number As String, ByVal part_type_id As String, ByVal alarm_period As Integer, ByVal duration_type As Integer, ByVal output_on_ok_create_activity As Integer, ByVal output_on_ok_create_after As Double, ByVal output_on_ok_enter_time As Boolean, ByVal output_on_ok_mail_address As String, ByVal output_on_ok_mail_title As String, ByVal output_on_ok_mail_message As String, ByVal output_on_deviation_create_activity As Integer, ByVal output_on_deviation_create_after As Double, ByVal output_on_deviation_enter_time As Boolean, ByVal output_on_deviation_mail_address As String, ByVal output_on_deviation_mail_title As String, ByVal output_on_deviation_mail_message As String, ByVal output_on_cancelled_mail_address As String, ByVal output_on_cancelled_mail_title As String, ByVal output_on_cancelled_mail_message As String, ByVal input_group_record_link As Integer, ByVal extra_info_1_type As Integer, ByVal output_on_ok_action_list As Integer, ByVal output_on_deviation_action_list As Integer, ByVal output_on_cancel_action_list As Integer, ByVal process_values As Integer, ByVal set_if_value_is As String, ByVal set_to_value As String, ByVal delay_after_create As Integer, ByVal block_first_piece As Boolean, ByVal order_bound As Boolean, ByVal create_later As Integer, ByVal condition As Integer, ByVal qty_to_create_ok As Integer, ByVal qty_to_create_de As Integer, ByVal userState As Object)
        ' Created on the first event-based 20_0_8 update and shared by all later ones. Each
        ' completion is told apart only by its userState.
        If (Me.fensavo_update_internal_activity_20_0_8OperationCompleted Is Nothing) Then
            ' Each operation has its own delegate field and its own handler method. A finished
            ' 20_0_8 update therefore raises only the 20_0_8 Completed event, never the save or
            ' 20_0_14 event, even when calls to several operations overlap on one client. As with
            ' the save, the delegate is bound to Me, so completions go to this client instance's
            ' event only.
            Me.fensavo_update_internal_activity_20_0_8OperationCompleted = AddressOf Me.Onfensavo_update_internal_activity_20_0_8OperationCompleted
        End If
        ' The name string and argument order follow the same rules as the save call: the name must
        ' match the attributed 20_0_8 method, and these 54 values must keep its parameter order.
        ' userState is the only thing that tells concurrent completions apart in the handler, and
        ' it is the key CancelAsync takes, so give each pending call its own object.
        Me.InvokeAsync("fensavo_update_internal_activity_20_0_8", New Object() {company_id, company_key, record_no, machine_id, description, part_no, op_no, duration, active, action_type_id, schema_id, checklist_id, rules, pre_create, start_manually, department, zone, category, tool_id, authentication_mode, special_function_number, part_type_id, alarm_period, duration_type, output_on_ok_create_activity, output_on_ok_create_after, output_on_ok_enter_time, output_on_ok_mail_address, output_on_ok_mail_title, output_on_ok_mail_message, output_on_deviation_create_activity, output_on_deviation_create_after, output_on_deviation_enter_time, output_on_deviation_mail_address, output_on_deviation_mail_title, output_on_deviation_mail_message, output_on_cancelled_mail_address, output_on_cancelled_mail_title, output_on_cancelled_mail_message, input_group_record_link, extra_info_1_type, output_on_ok_action_list, output_on_deviation_action_list, output_on_cancel_action_list, process_values, set_if_value_is, set_to_value, delay_after_create, block_first_piece, order_bound, create_later, condition, qty_to_create_ok, qty_to_create_de}, Me.fensavo_update_internal_activity_20_0_8OperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Posted back for each finished 20_0_8 update. arg carries that call's results, error,
    ''' cancellation flag and state.
    ''' </summary>
    Private Sub Onfensavo_update_internal_activity_20_0_8OperationCompleted(ByVal arg As Object)
        ' With no handler attached, the finished update and any error it carried are discarded.
        If (Not (Me.fensavo_update_internal_activity_20_0_8CompletedEvent) Is Nothing) Then
            ' invokeArgs.Results is the same object array that the blocking Invoke returns for
            ' this operation. Element 0 is therefore the DataSet the update produced, or Nothing
            ' when the reply carried none. It is valid only when Error is Nothing and Cancelled is
            ' False.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Handlers check Error and Cancelled before reading the result.
            RaiseEvent fensavo_update_internal_activity_20_0_8Completed(Me, New fensavo_update_internal_activity_20_0_8CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://serviceadmin.example/adminws/fensavo_update_internal_activity_20_0_14", RequestNamespace:="http://serviceadmin.example/adminws/", ResponseNamespace:="http://serviceadmin.example/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_update_internal_activity_20_0_14(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal machine_id As String, ByVal description As String, ByVal part_no As String, ByVal op_no As String, ByVal duration As Integer, ByVal active As Boolean, ByVal action_type_id As Integer, ByVal schema_id As Integer, ByVal checklist_id As Integer, ByVal rules As String, ByVal pre_create As Integer, ByVal start_manually As Boolean, ByVal department As String, ByVal zone As String, ByVal category As String, ByVal tool_id As String, ByVal authentication_mode As String, ByVal special_function_number As String, ByVal part_type_id As String, ByVal alarm_period As Integer, ByVal duration_type As Integer, ByVal output_on_ok_create_activity As Integer, ByVal output_on_ok_create_after As Double, ByVal output_on_ok_enter_time As Boolean, ByVal output_on_ok_mail_address As String, ByVal output_on_ok_mail_title As String, ByVal output_on_ok_mail_message As String, ByVal output_on_deviation_create_activity As Integer, ByVal output_on_deviation_create_after As Double, ByVal output_on_deviation_enter_time As Boolean, ByVal output_on_deviation_mail_address As String, ByVal output_on_deviation_mail_title As String, ByVal output_on_deviation_mail_message As String, ByVal output_on_cancelled_mail_address As String, ByVal output_on_cancelled_mail_title As String, ByVal output_on_cancelled_mail_message As String, ByVal input_group_record_link As Integer, ByVal extra_info_1_type As Integer, ByVal output_on_ok_action_list As Integer, ByVal output_on_deviation_action_list As Integer, ByVal output_on_cancel_action_list As Integer, ByVal process_values As Integer, ByVal set_if_value_is As String, ByVal set_to_value As String, ByVal delay_after_create As Integer, ByVal block_first_piece As Boolean, ByVal order_bound As Boolean, ByVal create_later As Integer, ByVal condition As Integer, ByVal qty_to_create_ok As Integer, ByVal qty_to_create_de As Integer, ByVal block_pallet_flag As Boolean) As System.Data.DataSet
        ' Same positional rule as the other calls: block_pallet_flag must remain last in this
        ' array, matching its place as the 55th parameter of the attributed method.
        Dim results() As Object = Me.Invoke("fensavo_update_internal_activity_20_0_14", New Object() {company_id, company_key, record_no, machine_id, description, part_no, op_no, duration, active, action_type_id, schema_id, checklist_id, rules, pre_create, start_manually, department, zone, category, tool_id, authentication_mode, special_function_number, part_type_id, alarm_period, duration_type, output_on_ok_create_activity, output_on_ok_create_after, output_on_ok_enter_time, output_on_ok_mail_address, output_on_ok_mail_title, output_on_ok_mail_message, output_on_deviation_create_activity, output_on_deviation_create_after, output_on_deviation_enter_time, output_on_deviation_mail_address, output_on_deviation_mail_title, output_on_deviation_mail_message, output_on_cancelled_mail_address, output_on_cancelled_mail_title, output_on_cancelled_mail_message, input_group_record_link, extra_info_1_type, output_on_ok_action_list, output_on_deviation_action_list, output_on_cancel_action_list, process_values, set_if_value_is, set_to_value, delay_after_create, block_first_piece, order_bound, create_later, condition, qty_to_create_ok, qty_to_create_de, block_pallet_flag})
        ' The reply is deserialized against the declared return type of the attributed method, so
        ' element 0 is either a DataSet or Nothing, and this cast does not fail for a normal
        ' reply. Changing the As clause of this function changes how the reply XML is read, not
        ' just the cast. A caller that receives Nothing must not read Tables from it.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_update_internal_activity_20_0_14(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal machine_id As String, ByVal description As String, ByVal part_no As String, ByVal op_no As String, ByVal duration As Integer, ByVal active As Boolean, ByVal action_type_id As Integer, ByVal schema_id As Integer, ByVal checklist_id As Integer, ByVal rules As String, ByVal pre_create As Integer, ByVal start_manually As Boolean, ByVal department As String, ByVal zone As String, ByVal category As String, ByVal tool_id As String, ByVal authentication_mode As String, ByVal special_function_number As String, ByVal part_type_id As String, ByVal alarm_period As Integer, ByVal duration_type As Integer, ByVal output_on_ok_create_activity As Integer, ByVal output_on_ok_create_after As Double, ByVal output_on_ok_enter_time As Boolean, ByVal output_on_ok_mail_address As String, ByVal output_on_ok_mail_title As String, ByVal output_on_ok_mail_message As String, ByVal output_on_deviation_create_activity As Integer, ByVal output_on_deviation_create_after As Double, ByVal output_on_deviation_enter_time As Boolean, ByVal output_on_deviation_mail_address As String, ByVal output_on_deviation_mail_title As String, ByVal output_on_deviation_mail_message As String, ByVal output_on_cancelled_mail_address As String, ByVal output_on_cancelled_mail_title As String, ByVal output_on_cancelled_mail_message As String, ByVal input_group_record_link As Integer, ByVal extra_info_1_type As Integer, ByVal output_on_ok_action_list As Integer, ByVal output_on_deviation_action_list As Integer, ByVal output_on_cancel_action_list As Integer, ByVal process_values As Integer, ByVal set_if_value_is As String, ByVal set_to_value As String, ByVal delay_after_create As Integer, ByVal block_first_piece As Boolean, ByVal order_bound As Boolean, ByVal create_later As Integer, ByVal condition As Integer, ByVal qty_to_create_ok As Integer, ByVal qty_to_create_de As Integer, ByVal block_pallet_flag As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Same pairing rule as the 20_0_8 Begin method: finish with
        ' Endfensavo_update_internal_activity_20_0_14, which is where errors appear.
        Return Me.BeginInvoke("fensavo_update_internal_activity_20_0_14", New Object() {company_id, company_key, record_no, machine_id, description, part_no, op_no, duration, active, action_type_id, schema_id, checklist_id, rules, pre_create, start_manually, department, zone, category, tool_id, authentication_mode, special_function_number, part_type_id, alarm_period, duration_type, output_on_ok_create_activity, output_on_ok_create_after, output_on_ok_enter_time, output_on_ok_mail_address, output_on_ok_mail_title, output_on_ok_mail_message, output_on_deviation_create_activity, output_on_deviation_create_after, output_on_deviation_enter_time, output_on_deviation_mail_address, output_on_deviation_mail_title, output_on_deviation_mail_message, output_on_cancelled_mail_address, output_on_cancelled_mail_title, output_on_cancelled_mail_message, input_group_record_link, extra_info_1_type, output_on_ok_action_list, output_on_deviation_action_list, output_on_cancel_action_list, process_values, set_if_value_is, set_to_value, delay_after_create, block_first_piece, order_bound, create_later, condition, qty_to_create_ok, qty_to_create_de, block_pallet_flag}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_update_internal_activity_20_0_14(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Waits for completion if needed, and rethrows any failure of the request.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' The reply is read for the call that produced asyncResult, so this cast to DataSet holds
        ' only when asyncResult came from Beginfensavo_update_internal_activity_20_0_14. As in the
        ' blocking form, Nothing comes back when the reply holds no data set.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_update_internal_activity_20_0_14Async(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal machine_id As String, ByVal description As String, ByVal part_no As String, ByVal op_no As String, ByVal duration As Integer, ByVal active As Boolean, ByVal action_type_id As Integer, ByVal schema_id As Integer, ByVal checklist_id As Integer, ByVal rules As String, ByVal pre_create As Integer, ByVal start_manually As Boolean, ByVal department As String, ByVal zone As String, ByVal category As String, ByVal tool_id As String, ByVal authentication_mode As String, ByVal special_function_number As String, ByVal part_type_id As String, ByVal alarm_period As Integer, ByVal duration_type As Integer, ByVal output_on_ok_create_activity As Integer, ByVal output_on_ok_create_after As Double, ByVal output_on_ok_enter_time As Boolean, ByVal output_on_ok_mail_address As String, ByVal output_on_ok_mail_title As String, ByVal output_on_ok_mail_message As String, ByVal output_on_deviation_create_activity As Integer, ByVal output_on_deviation_create_after As Double, ByVal output_on_deviation_enter_time As Boolean, ByVal output_on_deviation_mail_address As String, ByVal output_on_deviation_mail_title As String, ByVal output_on_deviation_mail_message As String, ByVal output_on_cancelled_mail_address As String, ByVal output_on_cancelled_mail_title As String, ByVal output_on_cancelled_mail_message As String, ByVal input_group_record_link As Integer, ByVal extra_info_1_type As Integer, ByVal output_on_ok_action_list As Integer, ByVal output_on_deviation_action_list As Integer, ByVal output_on_cancel_action_list As Integer, ByVal process_values As Integer, ByVal set_if_value_is As String, ByVal set_to_value As String, ByVal delay_after_create As Integer, ByVal block_first_piece As Boolean, ByVal order_bound As Boolean, ByVal create_later As Integer, ByVal condition As Integer, ByVal qty_to_create_ok As Integer, ByVal qty_to_create_de As Integer, ByVal block_pallet_flag As Boolean)
        ' Passes Nothing as userState. The same limit applies as for the 20_0_8 overload without a
        ' state.
        Me.fensavo_update_internal_activity_20_0_14Async(company_id, company_key, record_no, machine_id, description, part_no, op_no, duration, active, action_type_id, schema_id, checklist_id, rules, pre_create, start_manually, department, zone, category, tool_id, authentication_mode, special_function_number, part_type_id, alarm_period, duration_type, output_on_ok_create_activity, output_on_ok_create_after, output_on_ok_enter_time, output_on_ok_mail_address, output_on_ok_mail_title, output_on_ok_mail_message, output_on_deviation_create_activity, output_on_deviation_create_after, output_on_deviation_enter_time, output_on_deviation_mail_address, output_on_deviation_mail_title, output_on_deviation_mail_message, output_on_cancelled_mail_address, output_on_cancelled_mail_title, output_on_cancelled_mail_message, input_group_record_link, extra_info_1_type, output_on_ok_action_list, output_on_deviation_action_list, output_on_cancel_action_list, process_values, set_if_value_is, set_to_value, delay_after_create, block_first_piece, order_bound, create_later, condition, qty_to_create_ok, qty_to_create_de, block_pallet_flag, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_update_internal_activity_20_0_14Async(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal machine_id As String, ByVal description As String, ByVal part_no As String, ByVal op_no As String, ByVal duration As Integer, ByVal active As Boolean, ByVal action_type_id As Integer, ByVal schema_id As Integer, ByVal checklist_id As Integer, ByVal rules As String, ByVal pre_create As Integer, ByVal start_manually As Boolean, ByVal department As String, ByVal zone As String, ByVal category As String, ByVal tool_id As String, ByVal authentication_mode As String, ByVal special_function_number As String, ByVal part_type_id As String, ByVal alarm_period As Integer, ByVal duration_type As Integer, ByVal output_on_ok_create_activity As Integer, ByVal output_on_ok_create_after As Double, ByVal output_on_ok_enter_time As Boolean, ByVal output_on_ok_mail_address As String, ByVal output_on_ok_mail_title As String, ByVal output_on_ok_mail_message As String, ByVal output_on_deviation_create_activity As Integer, ByVal output_on_deviation_create_after As Double, ByVal output_on_deviation_enter_time As Boolean, ByVal output_on_deviation_mail_address As String, ByVal output_on_deviation_mail_title As String, ByVal output_on_deviation_mail_message As String, ByVal output_on_cancelled_mail_address As String, ByVal output_on_cancelled_mail_title As String, ByVal output_on_cancelled_mail_message As String, ByVal input_group_record_link As Integer, ByVal extra_info_1_type As Integer, ByVal output_on_ok_action_list As Integer, ByVal output_on_deviation_action_list As Integer, ByVal output_on_cancel_action_list As Integer, ByVal process_values As Integer, ByVal set_if_value_is As String, ByVal set_to_value As String, ByVal delay_after_create As Integer, ByVal block_first_piece As Boolean, ByVal order_bound As Boolean, ByVal create_later As Integer, ByVal condition As Integer, ByVal qty_to_create_ok As Integer, ByVal qty_to_create_de As Integer, ByVal block_pallet_flag As Boolean, ByVal userState As Object)
        ' Created once and shared by every 20_0_14 event-based call, as for the other operations.
        If (Me.fensavo_update_internal_activity_20_0_14OperationCompleted Is Nothing) Then
            ' The If test and the assignment are not one atomic step. Two threads that reach it
            ' together may each store a delegate, but both target the same handler on Me, so
            ' either one works. Because this field is separate from the 20_0_8 field, a 20_0_14
            ' call never raises the 20_0_8 event, even though the first 54 values are identical.
            Me.fensavo_update_internal_activity_20_0_14OperationCompleted = AddressOf Me.Onfensavo_update_internal_activity_20_0_14OperationCompleted
        End If
        ' Positional like the other arrays, with block_pallet_flag as the 55th and last value. The
        ' name string must match the attributed 20_0_14 method. Each pending call needs its own
        ' userState so its completion and any CancelAsync can be tied to it.
        Me.InvokeAsync("fensavo_update_internal_activity_20_0_14", New Object() {company_id, company_key, record_no, machine_id, description, part_no, op_no, duration, active, action_type_id, schema_id, checklist_id, rules, pre_create, start_manually, department, zone, category, tool_id, authentication_mode, special_function_number, part_type_id, alarm_period, duration_type, output_on_ok_create_activity, output_on_ok_create_after, output_on_ok_enter_time, output_on_ok_mail_address, output_on_ok_mail_title, output_on_ok_mail_message, output_on_deviation_create_activity, output_on_deviation_create_after, output_on_deviation_enter_time, output_on_deviation_mail_address, output_on_deviation_mail_title, output_on_deviation_mail_message, output_on_cancelled_mail_address, output_on_cancelled_mail_title, output_on_cancelled_mail_message, input_group_record_link, extra_info_1_type, output_on_ok_action_list, output_on_deviation_action_list, output_on_cancel_action_list, process_values, set_if_value_is, set_to_value, delay_after_create, block_first_piece, order_bound, create_later, condition, qty_to_create_ok, qty_to_create_de, block_pallet_flag}, Me.fensavo_update_internal_activity_20_0_14OperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Posted back for each finished 20_0_14 update. arg carries that call's results, error,
    ''' cancellation flag and state.
    ''' </summary>
    Private Sub Onfensavo_update_internal_activity_20_0_14OperationCompleted(ByVal arg As Object)
        ' With no handler attached, the finished update and any error it carried are discarded.
        If (Not (Me.fensavo_update_internal_activity_20_0_14CompletedEvent) Is Nothing) Then
            ' UserState is passed through unchanged. A handler can match it by reference against
            ' the object given to the 20_0_14 Async overload that takes a state. With the overload
            ' that takes no state, it is Nothing for every call.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Handlers check Error and Cancelled before reading the result.
            RaiseEvent fensavo_update_internal_activity_20_0_14Completed(Me, New fensavo_update_internal_activity_20_0_14CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://serviceadmin.example/adminws/fensavo_update_internal_activity_21_12_0", RequestNamespace:="http://serviceadmin.example/adminws/", ResponseNamespace:="http://serviceadmin.example/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_update_internal_activity_21_12_0(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal machine_id As String, ByVal description As String, ByVal part_no As String, ByVal op_no As String, ByVal duration As Integer, ByVal active As Boolean, ByVal action_type_id As Integer, ByVal schema_id As Integer, ByVal checklist_id As Integer, ByVal rules As String, ByVal pre_create As Integer, ByVal start_manually As Boolean, ByVal department As String, ByVal zone As String, ByVal category As String, ByVal tool_id As String, ByVal authentication_mode As String, ByVal special_function_number As String, ByVal part_type_id As String, ByVal alarm_period As Integer, ByVal duration_type As Integer, ByVal output_on_ok_create_activity As Integer, ByVal output_on_ok_create_after As Double, ByVal output_on_ok_enter_time As Boolean, ByVal output_on_ok_mail_address As String, ByVal output_on_ok_mail_title As String, ByVal output_on_ok_mail_message As String, ByVal output_on_deviation_create_activity As Integer, ByVal output_on_deviation_create_after As Double, ByVal output_on_deviation_enter_time As Boolean, ByVal output_on_deviation_mail_address As String, ByVal output_on_deviation_mail_title As String, ByVal output_on_deviation_mail_message As String, ByVal output_on_cancelled_mail_address As String, ByVal output_on_cancelled_mail_title As String, ByVal output_on_cancelled_mail_message As String, ByVal input_group_record_link As Integer, ByVal extra_info_1_type As Integer, ByVal output_on_ok_action_list As Integer, ByVal output_on_deviation_action_list As Integer, ByVal output_on_cancel_action_list As Integer, ByVal process_values As Integer, ByVal set_if_value_is As String, ByVal set_to_value As String, ByVal delay_after_create As Integer, ByVal block_first_piece As Boolean, ByVal order_bound As Boolean, ByVal create_later As Integer, ByVal condition As Integer, ByVal qty_to_create_ok As Integer, ByVal qty_to_create_de As Integer, ByVal block_pallet_flag As Boolean, ByVal output_on_create_create_activity As Integer, ByVal output_on_create_quantity As Integer, ByVal output_on_create_create_after As Double, ByVal output_on_create_enter_time As Boolean, ByVal output_on_create_mail_address As String, ByVal output_on_create_mail_title As String, ByVal output_on_create_mail_message As String, ByVal output_on_create_action_list As Integer, ByVal output_on_ok_message_group As String, ByVal output_on_deviation_message_group As String, ByVal output_on_cancel_message_group As String, ByVal output_on_create_message_group As String, ByVal multiple_order_settings As Integer) As System.Data.DataSet
        ' With the wrapped literal style, each parameter name of the attributed method becomes the
        ' XML element name the service reads. Renaming a parameter therefore changes the message
        ' even though this array is positional. special_function_number is a String in every
        ' update operation but an Integer in the save operation, so a value sent through both
        ' needs converting. The *_create_after Doubles are written in culture-invariant form, so
        ' 1.5 goes out as 1.5 even where the local decimal separator is a comma.
        Dim results() As Object = Me.Invoke("fensavo_update_internal_activity_21_12_0", New Object() {company_id, company_key, record_no, machine_id, description, part_no, op_no, duration, active, action_type_id, schema_id, checklist_id, rules, pre_create, start_manually, department, zone, category, tool_id, authentication_mode, special_function_number, part_type_id, alarm_period, duration_type, output_on_ok_create_activity, output_on_ok_create_after, output_on_ok_enter_time, output_on_ok_mail_address, output_on_ok_mail_title, output_on_ok_mail_message, output_on_deviation_create_activity, output_on_deviation_create_after, output_on_deviation_enter_time, output_on_deviation_mail_address, output_on_deviation_mail_title, output_on_deviation_mail_message, output_on_cancelled_mail_address, output_on_cancelled_mail_title, output_on_cancelled_mail_message, input_group_record_link, extra_info_1_type, output_on_ok_action_list, output_on_deviation_action_list, output_on_cancel_action_list, process_values, set_if_value_is, set_to_value, delay_after_create, block_first_piece, order_bound, create_later, condition, qty_to_create_ok, qty_to_create_de, block_pallet_flag, output_on_create_create_activity, output_on_create_quantity, output_on_create_create_after, output_on_create_enter_time, output_on_create_mail_address, output_on_create_mail_title, output_on_create_mail_message, output_on_create_action_list, output_on_ok_message_group, output_on_deviation_message_group, output_on_cancel_message_group, output_on_create_message_group, multiple_order_settings})
        ' Same as the other blocking calls: Nothing comes back when the reply holds no data set.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
End Class
