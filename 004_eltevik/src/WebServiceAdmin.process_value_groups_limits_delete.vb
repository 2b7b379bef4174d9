' Client-side SOAP proxy methods for an admin web service, covering process value limits, process
' value groups and a machine OPC action list, all riding on the SoapHttpClientProtocol base class.
' Each remote operation is exposed several ways: a blocking function built on Invoke, a Begin/End
' pair built on BeginInvoke and EndInvoke, and Async overloads built on InvokeAsync whose
' completion flows through a private handler that raises a per-operation Completed event. The
' Async path shares state on the instance: a cached OperationCompleted delegate field per
' operation, created on first use and reused afterwards. Every path reads the server's return
' value from element 0 of the result array and converts it with CType, which Option Strict Off
' allows without explicit narrowing checks.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Global
    
    Partial Public Class WebServiceAdmin
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Completion handler for the 16_1_77 create operation, reached from the base class after
        ''' its InvokeAsync call finishes; it turns the generic completion data into the operation's
        ''' typed event arguments.
        ''' </summary>
        Private Sub Onfensavo_create_process_value_limits_16_1_77OperationCompleted(ByVal arg As Object)
            ' The CompletedEvent name is the compiler-generated backing field of the Completed
            ' event, so Nothing here means no handler is attached and the event arguments are
            ' never built.
            If (Not (Me.fensavo_create_process_value_limits_16_1_77CompletedEvent) Is Nothing) Then
                ' The base class hands the completion data over as Object; it is always an
                ' InvokeCompletedEventArgs when it comes from InvokeAsync, so this cast only fails
                ' if the handler is called from somewhere else.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are forwarded unchanged, so subscribers
                ' must check Error and Cancelled themselves before reading the result, and can use
                ' UserState to tell overlapping calls apart.
                RaiseEvent fensavo_create_process_value_limits_16_1_77Completed(Me, New fensavo_create_process_value_limits_16_1_77CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The attribute fixes the SOAPAction header and the request and response namespaces;
        ''' Literal use with Wrapped style sends every parameter as a child element, named after the
        ''' parameter, inside one wrapper element named after the operation. Renaming or reordering
        ''' any parameter therefore changes the message the server receives.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://adminservice.example/adminws/fensavo_create_process_value_limits_22_5_0", RequestNamespace:="http://adminservice.example/adminws/", ResponseNamespace:="http://adminservice.example/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_create_process_value_limits_22_5_0(ByVal company_id As String, ByVal company_key As String, ByVal part_type_record_link As Integer, ByVal part_no As String, ByVal machine_id As String, ByVal tool_id As String, ByVal op_no As Integer, ByVal record_link_process_value As Integer, ByVal nominal_value As Double, ByVal upper_limit As Double, ByVal lower_limit As Double, ByVal upper_reasonable_limit As Double, ByVal lower_reasonable_limit As Double, ByVal upper_alarm_limit As Double, ByVal lower_alarm_limit As Double, ByVal cpk_limit As Double, ByVal recurring_outside_upper_limit_qty As Integer, ByVal recurring_outside_upper_limit_action As Integer, ByVal recurring_outside_upper_limit_alarm_code As String, ByVal recurring_outside_upper_limit_opc_record_link As Integer, ByVal recurring_outside_upper_limit_opc_set_value As String, ByVal recurring_outside_upper_limit_opc_record_link1 As Integer, ByVal recurring_outside_upper_limit_opc_set_value1 As String, ByVal recurring_outside_lower_limit_qty As Integer, ByVal recurring_outside_lower_limit_action As Integer, ByVal recurring_outside_lower_limit_alarm_code As String, ByVal recurring_outside_lower_limit_opc_record_link As Integer, ByVal recurring_outside_lower_limit_opc_set_value As String, ByVal recurring_outside_lower_limit_opc_record_link1 As Integer, ByVal recurring_outside_lower_limit_opc_set_value1 As String, ByVal recurring_outside_upper_alarm_qty As Integer, ByVal recurring_outside_upper_alarm_action As Integer, ByVal recurring_outside_upper_alarm_alarm_code As String, ByVal recurring_outside_upper_alarm_opc_record_link As Integer, ByVal recurring_outside_upper_alarm_opc_set_value As String, ByVal recurring_outside_upper_alarm_opc_record_link1 As Integer, ByVal recurring_outside_upper_alarm_opc_set_value1 As String, ByVal recurring_outside_lower_alarm_qty As Integer, ByVal recurring_outside_lower_alarm_action As Integer, ByVal recurring_outside_lower_alarm_alarm_code As String, ByVal recurring_outside_lower_alarm_opc_record_link As Integer, ByVal recurring_outside_lower_alarm_opc_set_value As String, ByVal recurring_outside_lower_alarm_opc_record_link1 As Integer, ByVal recurring_outside_lower_alarm_opc_set_value1 As String, ByVal description As String, ByVal cpk_alarm_code As String, ByVal cp_record_link As Integer, ByVal cp_limit As Double, ByVal cp_alarm_code As String, ByVal cpk_max_queue As Integer, ByVal cpk_min_queue As Integer, ByVal cpk_record_link As Integer, ByVal process_value_group As Integer, ByVal min_time_between_alarm As Integer, ByVal upper_reasonable_limit_color As String, ByVal upper_limit_color As String, ByVal lower_reasonable_limit_color As String, ByVal lower_limit_color As String, ByVal upper_std_limit As String, ByVal lower_std_limit As String) As Boolean
            ' Invoke finds the operation's serialization metadata by this method-name string, so
            ' it must match the method name exactly, and the object array must list the arguments
            ' in the same order as the parameter list. The four blocks of seven
            ' recurring_outside_* values (upper limit, lower limit, upper alarm, lower alarm) each
            ' carry a quantity, action, alarm code and two OPC record link and set value pairs;
            ' upper_std_limit and lower_std_limit travel as text while the other limits are
            ' Doubles.
            Dim results() As Object = Me.Invoke("fensavo_create_process_value_limits_22_5_0", New Object() {company_id, company_key, part_type_record_link, part_no, machine_id, tool_id, op_no, record_link_process_value, nominal_value, upper_limit, lower_limit, upper_reasonable_limit, lower_reasonable_limit, upper_alarm_limit, lower_alarm_limit, cpk_limit, recurring_outside_upper_limit_qty, recurring_outside_upper_limit_action, recurring_outside_upper_limit_alarm_code, recurring_outside_upper_limit_opc_record_link, recurring_outside_upper_limit_opc_set_value, recurring_outside_upper_limit_opc_record_link1, recurring_outside_upper_limit_opc_set_value1, recurring_outside_lower_limit_qty, recurring_outside_lower_limit_action, recurring_outside_lower_limit_alarm_code, recurring_outside_lower_limit_opc_record_link, recurring_outside_lower_limit_opc_set_value, recurring_outside_lower_limit_opc_record_link1, recurring_outside_lower_limit_opc_set_value1, recurring_outside_upper_alarm_qty, recurring_outside_upper_alarm_action, recurring_outside_upper_alarm_alarm_code, recurring_outside_upper_alarm_opc_record_link, recurring_outside_upper_alarm_opc_set_value, recurring_outside_upper_alarm_opc_record_link1, recurring_outside_upper_alarm_opc_set_value1, recurring_outside_lower_alarm_qty, recurring_outside_lower_alarm_action, recurring_outside_lower_alarm_alarm_code, recurring_outside_lower_alarm_opc_record_link, recurring_outside_lower_alarm_opc_set_value, recurring_outside_lower_alarm_opc_record_link1, recurring_outside_lower_alarm_opc_set_value1, description, cpk_alarm_code, cp_record_link, cp_limit, cp_alarm_code, cpk_max_queue, cpk_min_queue, cpk_record_link, process_value_group, min_time_between_alarm, upper_reasonable_limit_color, upper_limit_color, lower_reasonable_limit_color, lower_limit_color, upper_std_limit, lower_std_limit})
            ' A SOAP fault or transport error makes Invoke throw before this line, so reaching it
            ' means the server answered; element 0 holds the Boolean return value.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Starts the same create call without blocking; callback runs when the response arrives,
        ''' and asyncState comes back as the AsyncState of the returned IAsyncResult.
        ''' </summary>
        Public Function Beginfensavo_create_process_value_limits_22_5_0(ByVal company_id As String, ByVal company_key As String, ByVal part_type_record_link As Integer, ByVal part_no As String, ByVal machine_id As String, ByVal tool_id As String, ByVal op_no As Integer, ByVal record_link_process_value As Integer, ByVal nominal_value As Double, ByVal upper_limit As Double, ByVal lower_limit As Double, ByVal upper_reasonable_limit As Double, ByVal lower_reasonable_limit As Double, ByVal upper_alarm_limit As Double, ByVal lower_alarm_limit As Double, ByVal cpk_limit As Double, ByVal recurring_outside_upper_limit_qty As Integer, ByVal recurring_outside_upper_limit_action As Integer, ByVal recurring_outside_upper_limit_alarm_code As String, ByVal recurring_outside_upper_limit_opc_record_link As Integer, ByVal recurring_outside_upper_limit_opc_set_value As String, ByVal recurring_outside_upper_limit_opc_record_link1 As Integer, ByVal recurring_outside_upper_limit_opc_set_value1 As String, ByVal recurring_outside_lower_limit_qty As Integer, ByVal recurring_outside_lower_limit_action As Integer, ByVal recurring_outside_lower_limit_alarm_code As String, ByVal recurring_outside_lower_limit_opc_record_link As Integer, ByVal recurring_outside_lower_limit_opc_set_value As String, ByVal recurring_outside_lower_limit_opc_record_link1 As Integer, ByVal recurring_outside_lower_limit_opc_set_value1 As String, ByVal recurring_outside_upper_alarm_qty As Integer, ByVal recurring_outside_upper_alarm_action As Integer, ByVal recurring_outside_upper_alarm_alarm_code As String, ByVal recurring_outside_upper_alarm_opc_record_link As Integer, ByVal recurring_outside_upper_alarm_opc_set_value As String, ByVal recurring_outside_upper_alarm_opc_record_link1 As Integer, ByVal recurring_outside_upper_alarm_opc_set_value1 As String, ByVal recurring_outside_lower_alarm_qty As Integer, ByVal recurring_outside_lower_alarm_action As Integer, ByVal recurring_outside_lower_alarm_alarm_code As String, ByVal recurring_outside_lower_alarm_opc_record_link As Integer, ByVal recurring_outside_lower_alarm_opc_set_value As String, ByVal recurring_outside_lower_alarm_opc_record_link1 As Integer, ByVal recurring_outside_lower_alarm_opc_set_value1 As String, ByVal description As String, ByVal cpk_alarm_code As String, ByVal cp_record_link As Integer, ByVal cp_limit As Double, ByVal cp_alarm_code As String, ByVal cpk_max_queue As Integer, ByVal cpk_min_queue As Integer, ByVal cpk_record_link As Integer, ByVal process_value_group As Integer, ByVal min_time_between_alarm As Integer, ByVal upper_reasonable_limit_color As String, ByVal upper_limit_color As String, ByVal lower_reasonable_limit_color As String, ByVal lower_limit_color As String, ByVal upper_std_limit As String, ByVal lower_std_limit As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same argument order as the blocking version; a change to one list must be made to
            ' both, and to the InvokeAsync list further down.
            Return Me.BeginInvoke("fensavo_create_process_value_limits_22_5_0", New Object() {company_id, company_key, part_type_record_link, part_no, machine_id, tool_id, op_no, record_link_process_value, nominal_value, upper_limit, lower_limit, upper_reasonable_limit, lower_reasonable_limit, upper_alarm_limit, lower_alarm_limit, cpk_limit, recurring_outside_upper_limit_qty, recurring_outside_upper_limit_action, recurring_outside_upper_limit_alarm_code, recurring_outside_upper_limit_opc_record_link, recurring_outside_upper_limit_opc_set_value, recurring_outside_upper_limit_opc_record_link1, recurring_outside_upper_limit_opc_set_value1, recurring_outside_lower_limit_qty, recurring_outside_lower_limit_action, recurring_outside_lower_limit_alarm_code, recurring_outside_lower_limit_opc_record_link, recurring_outside_lower_limit_opc_set_value, recurring_outside_lower_limit_opc_record_link1, recurring_outside_lower_limit_opc_set_value1, recurring_outside_upper_alarm_qty, recurring_outside_upper_alarm_action, recurring_outside_upper_alarm_alarm_code, recurring_outside_upper_alarm_opc_record_link, recurring_outside_upper_alarm_opc_set_value, recurring_outside_upper_alarm_opc_record_link1, recurring_outside_upper_alarm_opc_set_value1, recurring_outside_lower_alarm_qty, recurring_outside_lower_alarm_action, recurring_outside_lower_alarm_alarm_code, recurring_outside_lower_alarm_opc_record_link, recurring_outside_lower_alarm_opc_set_value, recurring_outside_lower_alarm_opc_record_link1, recurring_outside_lower_alarm_opc_set_value1, description, cpk_alarm_code, cp_record_link, cp_limit, cp_alarm_code, cpk_max_queue, cpk_min_queue, cpk_record_link, process_value_group, min_time_between_alarm, upper_reasonable_limit_color, upper_limit_color, lower_reasonable_limit_color, lower_limit_color, upper_std_limit, lower_std_limit}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must be given the IAsyncResult from the matching Begin call; it waits if the call is
        ''' still running and surfaces any fault or transport error as an exception here rather than
        ''' in Begin.
        ''' </summary>
        Public Function Endfensavo_create_process_value_limits_22_5_0(ByVal asyncResult As System.IAsyncResult) As Boolean
            ' EndInvoke returns the deserialized response values, with the operation's return
            ' value first.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Convenience overload that passes Nothing as userState; the base class tracks pending
        ''' calls by user state, so starting a second call through this overload while one is still
        ''' outstanding is rejected, and overlapping calls need distinct userState values.
        ''' </summary>
        Public Overloads Sub fensavo_create_process_value_limits_22_5_0Async(ByVal company_id As String, ByVal company_key As String, ByVal part_type_record_link As Integer, ByVal part_no As String, ByVal machine_id As String, ByVal tool_id As String, ByVal op_no As Integer, ByVal record_link_process_value As Integer, ByVal nominal_value As Double, ByVal upper_limit As Double, ByVal lower_limit As Double, ByVal upper_reasonable_limit As Double, ByVal lower_reasonable_limit As Double, ByVal upper_alarm_limit As Double, ByVal lower_alarm_limit As Double, ByVal cpk_limit As Double, ByVal recurring_outside_upper_limit_qty As Integer, ByVal recurring_outside_upper_limit_action As Integer, ByVal recurring_outside_upper_limit_alarm_code As String, ByVal recurring_outside_upper_limit_opc_record_link As Integer, ByVal recurring_outside_upper_limit_opc_set_value As String, ByVal recurring_outside_upper_limit_opc_record_link1 As Integer, ByVal recurring_outside_upper_limit_opc_set_value1 As String, ByVal recurring_outside_lower_limit_qty As Integer, ByVal recurring_outside_lower_limit_action As Integer, ByVal recurring_outside_lower_limit_alarm_code As String, ByVal recurring_outside_lower_limit_opc_record_link As Integer, ByVal recurring_outside_lower_limit_opc_set_value As String, ByVal recurring_outside_lower_limit_opc_record_link1 As Integer, ByVal recurring_outside_lower_limit_opc_set_value1 As String, ByVal recurring_outside_upper_alarm_qty As Integer, ByVal recurring_outside_upper_alarm_action As Integer, ByVal recurring_outside_upper_alarm_alarm_code As String, ByVal recurring_outside_upper_alarm_opc_record_link As Integer, ByVal recurring_outside_upper_alarm_opc_set_value As String, ByVal recurring_outside_upper_alarm_opc_record_link1 As Integer, ByVal recurring_outside_upper_alarm_opc_set_value1 As String, ByVal recurring_outside_lower_alarm_qty As Integer, ByVal recurring_outside_lower_alarm_action As Integer, ByVal recurring_outside_lower_alarm_alarm_code As String, ByVal recurring_outside_lower_alarm_opc_record_link As Integer, ByVal recurring_outside_lower_alarm_opc_set_value As String, ByVal recurring_outside_lower_alarm_opc_record_link1 As Integer, ByVal recurring_outside_lower_alarm_opc_set_value1 As String, ByVal description As String, ByVal cpk_alarm_code As String, ByVal cp_record_link As Integer, ByVal cp_limit As Double, ByVal cp_alarm_code As String, ByVal cpk_max_queue As Integer, ByVal cpk_min_queue As Integer, ByVal cpk_record_link As Integer, ByVal process_value_group As Integer, ByVal min_time_between_alarm As Integer, ByVal upper_reasonable_limit_color As String, ByVal upper_limit_color As String, ByVal lower_reasonable_limit_color As String, ByVal lower_limit_color As String, ByVal upper_std_limit As String, ByVal lower_std_limit As String)
            Me.fensavo_create_process_value_limits_22_5_0Async(company_id, company_key, part_type_record_link, part_no, machine_id, tool_id, op_no, record_link_process_value, nominal_value, upper_limit, lower_limit, upper_reasonable_limit, lower_reasonable_limit, upper_alarm_limit, lower_alarm_limit, cpk_limit, recurring_outside_upper_limit_qty, recurring_outside_upper_limit_action, recurring_outside_upper_limit_alarm_code, recurring_outside_upper_limit_opc_record_link, recurring_outside_upper_limit_opc_set_value, recurring_outside_upper_limit_opc_record_link1, recurring_outside_upper_limit_opc_set_value1, recurring_outside_lower_limit_qty, recurring_outside_lower_limit_action, recurring_outside_lower_limit_alarm_code, recurring_outside_lower_limit_opc_record_link, recurring_outside_lower_limit_opc_set_value, recurring_outside_lower_limit_opc_record_link1, recurring_outside_lower_limit_opc_set_value1, recurring_outside_upper_alarm_qty, recurring_outside_upper_alarm_action, recurring_outside_upper_alarm_alarm_code, recurring_outside_upper_alarm_opc_record_link, recurring_outside_upper_alarm_opc_set_value, recurring_outside_upper_alarm_opc_record_link1, recurring_outside_upper_alarm_opc_set_value1, recurring_outside_lower_alarm_qty, recurring_outside_lower_alarm_action, recurring_outside_lower_alarm_alarm_code, recurring_outside_lower_alarm_opc_record_link, recurring_outside_lower_alarm_opc_set_value, recurring_outside_lower_alarm_opc_record_link1, recurring_outside_lower_alarm_opc_set_value1, description, cpk_alarm_code, cp_record_link, cp_limit, cp_alarm_code, cpk_max_queue, cpk_min_queue, cpk_record_link, process_value_group, min_time_between_alarm, upper_reasonable_limit_color, upper_limit_color, lower_reasonable_limit_color, lower_limit_color, upper_std_limit, lower_std_limit, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based asynchronous call: the result is delivered through the Completed event
        ''' instead of a return value or callback.
        ''' </summary>
        Public Overloads Sub fensavo_create_process_value_limits_22_5_0Async(ByVal company_id As String, ByVal company_key As String, ByVal part_type_record_link As Integer, ByVal part_no As String, ByVal machine_id As String, ByVal tool_id As String, ByVal op_no As Integer, ByVal record_link_process_value As Integer, ByVal nominal_value As Double, ByVal upper_limit As Double, ByVal lower_limit As Double, ByVal upper_reasonable_limit As Double, ByVal lower_reasonable_limit As Double, ByVal upper_alarm_limit As Double, ByVal lower_alarm_limit As Double, ByVal cpk_limit As Double, ByVal recurring_outside_upper_limit_qty As Integer, ByVal recurring_outside_upper_limit_action As Integer, ByVal recurring_outside_upper_limit_alarm_code As String, ByVal recurring_outside_upper_limit_opc_record_link As Integer, ByVal recurring_outside_upper_limit_opc_set_value As String, ByVal recurring_outside_upper_limit_opc_record_link1 As Integer, ByVal recurring_outside_upper_limit_opc_set_value1 As String, ByVal recurring_outside_lower_limit_qty As Integer, ByVal recurring_outside_lower_limit_action As Integer, ByVal recurring_outside_lower_limit_alarm_code As String, ByVal recurring_outside_lower_limit_opc_record_link As Integer, ByVal recurring_outside_lower_limit_opc_set_value As String, ByVal recurring_outside_lower_limit_opc_record_link1 As Integer, ByVal recurring_outside_lower_limit_opc_set_value1 As String, ByVal recurring_outside_upper_alarm_qty As Integer, ByVal recurring_outside_upper_alarm_action As Integer, ByVal recurring_outside_upper_alarm_alarm_code As String, ByVal recurring_outside_upper_alarm_opc_record_link As Integer, ByVal recurring_outside_upper_alarm_opc_set_value As String, ByVal recurring_outside_upper_alarm_opc_record_link1 As Integer, ByVal recurring_outside_upper_alarm_opc_set_value1 As String, ByVal recurring_outside_lower_alarm_qty As Integer, ByVal recurring_outside_lower_alarm_action As Integer, ByVal recurring_outside_lower_alarm_alarm_code As String, ByVal recurring_outside_lower_alarm_opc_record_link As Integer, ByVal recurring_outside_lower_alarm_opc_set_value As String, ByVal recurring_outside_lower_alarm_opc_record_link1 As Integer, ByVal recurring_outside_lower_alarm_opc_set_value1 As String, ByVal description As String, ByVal cpk_alarm_code As String, ByVal cp_record_link As Integer, ByVal cp_limit As Double, ByVal cp_alarm_code As String, ByVal cpk_max_queue As Integer, ByVal cpk_min_queue As Integer, ByVal cpk_record_link As Integer, ByVal process_value_group As Integer, ByVal min_time_between_alarm As Integer, ByVal upper_reasonable_limit_color As String, ByVal upper_limit_color As String, ByVal lower_reasonable_limit_color As String, ByVal lower_limit_color As String, ByVal upper_std_limit As String, ByVal lower_std_limit As String, ByVal userState As Object)
            ' The completion delegate is created lazily the first time any Async overload runs and
            ' then reused for every later call on this instance.
            If (Me.fensavo_create_process_value_limits_22_5_0OperationCompleted Is Nothing) Then
                Me.fensavo_create_process_value_limits_22_5_0OperationCompleted = AddressOf Me.Onfensavo_create_process_value_limits_22_5_0OperationCompleted
            End If
            ' InvokeAsync captures the current synchronization context, so the completion handler,
            ' and with it the Completed event, runs on the caller's context, such as a UI thread,
            ' when one exists.
            Me.InvokeAsync("fensavo_create_process_value_limits_22_5_0", New Object() {company_id, company_key, part_type_record_link, part_no, machine_id, tool_id, op_no, record_link_process_value, nominal_value, upper_limit, lower_limit, upper_reasonable_limit, lower_reasonable_limit, upper_alarm_limit, lower_alarm_limit, cpk_limit, recurring_outside_upper_limit_qty, recurring_outside_upper_limit_action, recurring_outside_upper_limit_alarm_code, recurring_outside_upper_limit_opc_record_link, recurring_outside_upper_limit_opc_set_value, recurring_outside_upper_limit_opc_record_link1, recurring_outside_upper_limit_opc_set_value1, recurring_outside_lower_limit_qty, recurring_outside_lower_limit_action, recurring_outside_lower_limit_alarm_code, recurring_outside_lower_limit_opc_record_link, recurring_outside_lower_limit_opc_set_value, recurring_outside_lower_limit_opc_record_link1, recurring_outside_lower_limit_opc_set_value1, recurring_outside_upper_alarm_qty, recurring_outside_upper_alarm_action, recurring_outside_upper_alarm_alarm_code, recurring_outside_upper_alarm_opc_record_link, recurring_outside_upper_alarm_opc_set_value, recurring_outside_upper_alarm_opc_record_link1, recurring_outside_upper_alarm_opc_set_value1, recurring_outside_lower_alarm_qty, recurring_outside_lower_alarm_action, recurring_outside_lower_alarm_alarm_code, recurring_outside_lower_alarm_opc_record_link, recurring_outside_lower_alarm_opc_set_value, recurring_outside_lower_alarm_opc_record_link1, recurring_outside_lower_alarm_opc_set_value1, description, cpk_alarm_code, cp_record_link, cp_limit, cp_alarm_code, cpk_max_queue, cpk_min_queue, cpk_record_link, process_value_group, min_time_between_alarm, upper_reasonable_limit_color, upper_limit_color, lower_reasonable_limit_color, lower_limit_color, upper_std_limit, lower_std_limit}, Me.fensavo_create_process_value_limits_22_5_0OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Same pattern as the 16_1_77 handler, but builds the 22_5_0 event arguments; each
        ''' operation has its own handler so its event receives a typed result.
        ''' </summary>
        Private Sub Onfensavo_create_process_value_limits_22_5_0OperationCompleted(ByVal arg As Object)
            ' Skipping the raise when nobody has subscribed also means a failed call with no
            ' handler attached goes unobserved.
            If (Not (Me.fensavo_create_process_value_limits_22_5_0CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The raw Results array is passed on, leaving the Boolean conversion to the event
                ' arguments' own result accessor.
                RaiseEvent fensavo_create_process_value_limits_22_5_0Completed(Me, New fensavo_create_process_value_limits_22_5_0CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Deletes one process value limits entry identified by an Integer record number; unlike
        ''' the group operations below, this record number is sent as a number, not as text.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://adminservice.example/adminws/fensavo_delete_process_value_limits", RequestNamespace:="http://adminservice.example/adminws/", ResponseNamespace:="http://adminservice.example/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_delete_process_value_limits(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer) As Boolean
            ' Only the credentials and the record number are sent, in that order, matching the
            ' parameter names used as element names on the wire.
            Dim results() As Object = Me.Invoke("fensavo_delete_process_value_limits", New Object() {company_id, company_key, record_no})
            ' The Boolean comes straight from the server's response; what True or False means is
            ' decided by the service, not by this proxy.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Non-blocking start of the delete; pair every call with exactly one
        ''' Endfensavo_delete_process_value_limits using the returned IAsyncResult.
        ''' </summary>
        Public Function Beginfensavo_delete_process_value_limits(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' callback and asyncState are not part of the SOAP message; they are kept by the base
            ' class for the completion notification.
            Return Me.BeginInvoke("fensavo_delete_process_value_limits", New Object() {company_id, company_key, record_no}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Blocks until the delete finishes if it has not yet, then rethrows any failure from the
        ''' call.
        ''' </summary>
        Public Function Endfensavo_delete_process_value_limits(ByVal asyncResult As System.IAsyncResult) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Element 0 is converted with CType under Option Strict Off, so a non-Boolean value
            ' would fail at run time rather than at compile time.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as the user state, so only one delete started this way can be pending at
        ''' a time on this instance.
        ''' </summary>
        Public Overloads Sub fensavo_delete_process_value_limitsAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer)
            ' Delegates to the full overload so the lazy delegate setup lives in one place.
            Me.fensavo_delete_process_value_limitsAsync(company_id, company_key, record_no, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based delete; userState is returned unchanged in the Completed event arguments and
        ''' is the key for cancelling or distinguishing this call.
        ''' </summary>
        Public Overloads Sub fensavo_delete_process_value_limitsAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal userState As Object)
            ' The check avoids allocating a new delegate on every call; the cached delegate always
            ' points at this instance's handler.
            If (Me.fensavo_delete_process_value_limitsOperationCompleted Is Nothing) Then
                Me.fensavo_delete_process_value_limitsOperationCompleted = AddressOf Me.Onfensavo_delete_process_value_limitsOperationCompleted
            End If
            ' The cached delegate is handed to the base class, which invokes it once the response
            ' or error is in.
            Me.InvokeAsync("fensavo_delete_process_value_limits", New Object() {company_id, company_key, record_no}, Me.fensavo_delete_process_value_limitsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs on the context captured when the delete was started and relays the outcome to the
        ''' delete Completed event.
        ''' </summary>
        Private Sub Onfensavo_delete_process_value_limitsOperationCompleted(ByVal arg As Object)
            ' No subscribers means nothing further happens, including for an error result.
            If (Not (Me.fensavo_delete_process_value_limitsCompletedEvent) Is Nothing) Then
                ' The cast relies on the argument coming from InvokeAsync, which always supplies
                ' InvokeCompletedEventArgs.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event arguments receive the whole Results array; reading the Boolean is left
                ' to their result accessor.
                RaiseEvent fensavo_delete_process_value_limitsCompleted(Me, New fensavo_delete_process_value_limitsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Fetches the machine OPC action list as a DataSet, needing only the credential pair; the
        ''' DataSet type lets the response carry its own schema and rows.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://adminservice.example/adminws/fensavo_get_machine_opc_action_list", RequestNamespace:="http://adminservice.example/adminws/", ResponseNamespace:="http://adminservice.example/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_machine_opc_action_list(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' The array holds only the two credential strings, in the same order as the
            ' parameters.
            Dim results() As Object = Me.Invoke("fensavo_get_machine_opc_action_list", New Object() {company_id, company_key})
            ' If the response carries no DataSet, element 0 is Nothing and CType passes Nothing
            ' through, so callers should check for Nothing before reading tables.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Asynchronous start of the list fetch; the caller receives the DataSet only by calling
        ''' the matching End method.
        ''' </summary>
        Public Function Beginfensavo_get_machine_opc_action_list(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The same operation name string is used across all variants so they share one set of
            ' serialization metadata.
            Return Me.BeginInvoke("fensavo_get_machine_opc_action_list", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Waits for the list if needed and returns the deserialized DataSet, or throws the call's
        ''' failure.
        ''' </summary>
        Public Function Endfensavo_get_machine_opc_action_list(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The same Nothing-passing conversion as the blocking version applies here.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Overload without state; starting another list fetch through it while one is still
        ''' pending is rejected by the base class.
        ''' </summary>
        Public Overloads Sub fensavo_get_machine_opc_action_listAsync(ByVal company_id As String, ByVal company_key As String)
            ' Forwards to the full overload with Nothing as the state object.
            Me.fensavo_get_machine_opc_action_listAsync(company_id, company_key, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based list fetch whose DataSet arrives via the list Completed event on the
        ''' caller's captured context.
        ''' </summary>
        Public Overloads Sub fensavo_get_machine_opc_action_listAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            ' Lazily creates and caches the list completion delegate on first use.
            If (Me.fensavo_get_machine_opc_action_listOperationCompleted Is Nothing) Then
                Me.fensavo_get_machine_opc_action_listOperationCompleted = AddressOf Me.Onfensavo_get_machine_opc_action_listOperationCompleted
            End If
            ' The base class calls the cached delegate when the fetch ends, whether it succeeded,
            ' failed or was cancelled.
            Me.InvokeAsync("fensavo_get_machine_opc_action_list", New Object() {company_id, company_key}, Me.fensavo_get_machine_opc_action_listOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Converts the base class completion data into the list operation's typed event arguments.
        ''' </summary>
        Private Sub Onfensavo_get_machine_opc_action_listOperationCompleted(ByVal arg As Object)
            ' Only raises when a handler exists; otherwise the fetched DataSet is discarded.
            If (Not (Me.fensavo_get_machine_opc_action_listCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Cancelled and Error travel with the results, so a handler must check them before
                ' touching the DataSet.
                RaiseEvent fensavo_get_machine_opc_action_listCompleted(Me, New fensavo_get_machine_opc_action_listCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Creates a process value group from a code and a description; the server's reply comes
        ''' back as a String whose content is defined by the service.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://adminservice.example/adminws/fensavo_create_process_value_group", RequestNamespace:="http://adminservice.example/adminws/", ResponseNamespace:="http://adminservice.example/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_create_process_value_group(ByVal company_id As String, ByVal company_key As String, ByVal code As String, ByVal description As String) As String
            ' Argument order must stay credentials, code, description to match the parameter list
            ' and the wire element names.
            Dim results() As Object = Me.Invoke("fensavo_create_process_value_group", New Object() {company_id, company_key, code, description})
            ' The String result is passed through as received; a missing value becomes Nothing.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Non-blocking start of group creation, finished by the matching End method with the same
        ''' IAsyncResult.
        ''' </summary>
        Public Function Beginfensavo_create_process_value_group(ByVal company_id As String, ByVal company_key As String, ByVal code As String, ByVal description As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same operation name and argument order as the blocking call.
            Return Me.BeginInvoke("fensavo_create_process_value_group", New Object() {company_id, company_key, code, description}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Waits if needed, then returns the String reply or rethrows the call's failure.
        ''' </summary>
        Public Function Endfensavo_create_process_value_group(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' CType to String accepts Nothing, so an empty response reaches the caller as Nothing
            ' rather than as an exception.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Starts group creation without user state; overlapping calls on this instance need the
        ''' overload that takes one.
        ''' </summary>
        Public Overloads Sub fensavo_create_process_value_groupAsync(ByVal company_id As String, ByVal company_key As String, ByVal code As String, ByVal description As String)
            ' Forwards with Nothing so the delegate setup stays in the full overload.
            Me.fensavo_create_process_value_groupAsync(company_id, company_key, code, description, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based group creation; the String reply arrives through the group create Completed
        ''' event.
        ''' </summary>
        Public Overloads Sub fensavo_create_process_value_groupAsync(ByVal company_id As String, ByVal company_key As String, ByVal code As String, ByVal description As String, ByVal userState As Object)
            ' Creates the completion delegate only once and caches it on the instance.
            If (Me.fensavo_create_process_value_groupOperationCompleted Is Nothing) Then
                Me.fensavo_create_process_value_groupOperationCompleted = AddressOf Me.Onfensavo_create_process_value_groupOperationCompleted
            End If
            ' The base class uses userState to track this call until completion.
            Me.InvokeAsync("fensavo_create_process_value_group", New Object() {company_id, company_key, code, description}, Me.fensavo_create_process_value_groupOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Relays group creation results to subscribers of the group create Completed event.
        ''' </summary>
        Private Sub Onfensavo_create_process_value_groupOperationCompleted(ByVal arg As Object)
            ' Without subscribers, the reply is dropped.
            If (Not (Me.fensavo_create_process_value_groupCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and Cancelled are forwarded, so handlers must check them before reading
                ' the String.
                RaiseEvent fensavo_create_process_value_groupCompleted(Me, New fensavo_create_process_value_groupCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Updates an existing process value group; record_no is passed as a String here, unlike
        ''' the Integer record number of the limits delete.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://adminservice.example/adminws/fensavo_update_process_value_group", RequestNamespace:="http://adminservice.example/adminws/", ResponseNamespace:="http://adminservice.example/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_update_process_value_group(ByVal company_id As String, ByVal company_key As String, ByVal record_no As String, ByVal code As String, ByVal description As String) As String
            ' Order is credentials, record number, code, description, matching the parameter list.
            Dim results() As Object = Me.Invoke("fensavo_update_process_value_group", New Object() {company_id, company_key, record_no, code, description})
            ' Returns the service's String reply unchanged.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Non-blocking start of the group update; End must receive the IAsyncResult returned here.
        ''' </summary>
        Public Function Beginfensavo_update_process_value_group(ByVal company_id As String, ByVal company_key As String, ByVal record_no As String, ByVal code As String, ByVal description As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The same argument list as the blocking update, followed by the callback and state
            ' used only on the client.
            Return Me.BeginInvoke("fensavo_update_process_value_group", New Object() {company_id, company_key, record_no, code, description}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Blocks until the update completes if it is still running, then returns its String reply
        ''' or throws its failure.
        ''' </summary>
        Public Function Endfensavo_update_process_value_group(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' A missing reply element arrives as Nothing.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Convenience overload without user state; a second pending update started this way is
        ''' rejected.
        ''' </summary>
        Public Overloads Sub fensavo_update_process_value_groupAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As String, ByVal code As String, ByVal description As String)
            ' Forwards with Nothing as userState.
            Me.fensavo_update_process_value_groupAsync(company_id, company_key, record_no, code, description, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based group update, completed through the update Completed event on the captured
        ''' context.
        ''' </summary>
        Public Overloads Sub fensavo_update_process_value_groupAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As String, ByVal code As String, ByVal description As String, ByVal userState As Object)
            ' Lazy one-time creation of the update completion delegate.
            If (Me.fensavo_update_process_value_groupOperationCompleted Is Nothing) Then
                Me.fensavo_update_process_value_groupOperationCompleted = AddressOf Me.Onfensavo_update_process_value_groupOperationCompleted
            End If
            ' The cached delegate and userState go to the base class, which calls the delegate
            ' when the update ends.
            Me.InvokeAsync("fensavo_update_process_value_group", New Object() {company_id, company_key, record_no, code, description}, Me.fensavo_update_process_value_groupOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Turns the update's completion data into the typed arguments for the update Completed
        ''' event.
        ''' </summary>
        Private Sub Onfensavo_update_process_value_groupOperationCompleted(ByVal arg As Object)
            ' No handler attached means the update result is not reported anywhere.
            If (Not (Me.fensavo_update_process_value_groupCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' All four completion values are forwarded unchanged to subscribers.
                RaiseEvent fensavo_update_process_value_groupCompleted(Me, New fensavo_update_process_value_groupCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Deletes a process value group by a String record number and returns the service's String
        ''' reply.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://adminservice.example/adminws/fensavo_delete_process_value_group", RequestNamespace:="http://adminservice.example/adminws/", ResponseNamespace:="http://adminservice.example/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_delete_process_value_group(ByVal company_id As String, ByVal company_key As String, ByVal record_no As String) As String
            ' Only credentials and the record number are sent, in parameter order.
            Dim results() As Object = Me.Invoke("fensavo_delete_process_value_group", New Object() {company_id, company_key, record_no})
            ' The reply is returned as received, with Nothing for an absent value.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Non-blocking start of the group delete, to be finished with
        ''' Endfensavo_delete_process_value_group.
        ''' </summary>
        Public Function Beginfensavo_delete_process_value_group(ByVal company_id As String, ByVal company_key As String, ByVal record_no As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' callback and asyncState stay on the client and are not serialized into the request.
            Return Me.BeginInvoke("fensavo_delete_process_value_group", New Object() {company_id, company_key, record_no}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Waits for the group delete if needed and rethrows any fault from it.
        ''' </summary>
        Public Function Endfensavo_delete_process_value_group(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Element 0 carries the String reply, converted with CType.
            Return CType(results(0),String)
        End Function
        
    End Class
    
End Namespace
