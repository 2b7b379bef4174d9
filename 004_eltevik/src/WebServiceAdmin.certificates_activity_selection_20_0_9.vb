' Sends SOAP requests to a remote web service and hands the replies back, as part of the client
' class WebServiceAdmin. Most operations come in several forms that share one path. The
' synchronous function blocks and returns. The Begin and End pair splits one call in two. The
' Async subroutine reports back through a Completed event. Each form packs its arguments into an
' Object array in parameter order and sends it under the operation's name string. Element 0 of the
' reply array is then cast to a DataSet or a Boolean. The only state shared between calls is one
' completion delegate per operation, created on the first Async call and reused after that.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Global
    
    Partial Public Class WebServiceAdmin
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        '''<remarks/>
        Public Overloads Sub fensavo_update_checklist_line_20_0_9Async(ByVal company_id As String, ByVal company_key As String, ByVal question As String, ByVal question_note As String, ByVal row_number As Integer, ByVal input_type As Integer, ByVal lower_limit As String, ByVal lower_reasonable_limit As String, ByVal nominal_value As String, ByVal upper_limit As String, ByVal upper_reasonable_limit As String, ByVal value_unit As String, ByVal checklist_id As Integer, ByVal record_no As Integer, ByVal document_record_no As Integer, ByVal deviation_text As String, ByVal show_pdf As Boolean, ByVal value_calculation As Integer, ByVal verify_with As Integer, ByVal standard_value_type As Integer, ByVal row_1_record_no As Integer, ByVal row_2_record_no As Integer, ByVal process_value_group_record_link As Integer, ByVal limits_process_value_group_record_link As Integer, ByVal use_conditions As Boolean, ByVal condition_machine_id As String, ByVal condition_tool_id As String, ByVal condition_part_no As String, ByVal condition_part_type_id As String, ByVal input_scan_directory As String, ByVal use_multi_conditions As Boolean, ByVal multi_condition_record_link As Integer, ByVal output_directory_correct As String, ByVal output_directory_wrong As String, ByVal file_pattern As String, ByVal lock_after_standard_value As Boolean, ByVal update_pdf As Boolean, ByVal output_on_yes_output_folder As String, ByVal output_on_yes_email_address As String, ByVal output_on_yes_email_header As String, ByVal output_on_yes_email_text As String, ByVal output_on_yes_operator_message As String, ByVal output_on_no_output_folder As String, ByVal output_on_no_email_address As String, ByVal output_on_no_email_header As String, ByVal output_on_no_email_text As String, ByVal output_on_no_operator_message As String, ByVal use_output_data_from_row As Boolean, ByVal output_on_yes_finish_activity As Boolean, ByVal output_on_no_finish_activity As Boolean, ByVal ignore_limit_color As Boolean, ByVal output_on_yes_action_list As Integer, ByVal output_on_no_action_list As Integer, ByVal strCondition_op_number As String, ByVal use_frequency As Boolean, ByVal frequency As Integer, ByVal userState As Object)
            ' The completion delegate is created only on the first Async call for this operation
            ' and then kept in a field, so every later call on this client reuses one callback
            ' instead of building a new delegate each time.
            If (Me.fensavo_update_checklist_line_20_0_9OperationCompleted Is Nothing) Then
                ' AddressOf binds the delegate to this instance, so completions for this operation
                ' return to Onfensavo_update_checklist_line_20_0_9OperationCompleted on the same
                ' client object that started the call.
                Me.fensavo_update_checklist_line_20_0_9OperationCompleted = AddressOf Me.Onfensavo_update_checklist_line_20_0_9OperationCompleted
            End If
            ' The 56 values travel by position, not by name: the framework matches them against
            ' the parameters of the method named by the first argument. Many neighbours share a
            ' type, such as lower_limit and upper_limit or the yes and no email fields, so
            ' swapping two of them still compiles but sends each value under the other's element.
            ' userState is kept out of the array; it stays on the client and only comes back in
            ' the Completed event. Limits and nominal_value go as text, exactly as given.
            Me.InvokeAsync("fensavo_update_checklist_line_20_0_9", New Object() {company_id, company_key, question, question_note, row_number, input_type, lower_limit, lower_reasonable_limit, nominal_value, upper_limit, upper_reasonable_limit, value_unit, checklist_id, record_no, document_record_no, deviation_text, show_pdf, value_calculation, verify_with, standard_value_type, row_1_record_no, row_2_record_no, process_value_group_record_link, limits_process_value_group_record_link, use_conditions, condition_machine_id, condition_tool_id, condition_part_no, condition_part_type_id, input_scan_directory, use_multi_conditions, multi_condition_record_link, output_directory_correct, output_directory_wrong, file_pattern, lock_after_standard_value, update_pdf, output_on_yes_output_folder, output_on_yes_email_address, output_on_yes_email_header, output_on_yes_email_text, output_on_yes_operator_message, output_on_no_output_folder, output_on_no_email_address, output_on_no_email_header, output_on_no_email_text, output_on_no_operator_message, use_output_data_from_row, output_on_yes_finish_activity, output_on_no_finish_activity, ignore_limit_color, output_on_yes_action_list, output_on_no_action_list, strCondition_op_number, use_frequency, frequency}, Me.fensavo_update_checklist_line_20_0_9OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs once for each finished fensavo_update_checklist_line_20_0_9Async call, whether the
        ''' call succeeded, failed or was cancelled; arg carries that outcome rather than the
        ''' caller's own arguments.
        ''' </summary>
        Private Sub Onfensavo_update_checklist_line_20_0_9OperationCompleted(ByVal arg As Object)
            ' The hidden event field stays Nothing while no handler is attached, so a call made
            ' with no subscriber ends here silently and its reply or error is never seen by
            ' anyone.
            If (Not (Me.fensavo_update_checklist_line_20_0_9CompletedEvent) Is Nothing) Then
                ' The cast depends on InvokeAsync always passing an InvokeCompletedEventArgs to
                ' this callback; any other object would raise InvalidCastException on this line.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are passed on unchanged, so a handler
                ' has to look at Error and Cancelled before it trusts anything in the reply.
                RaiseEvent fensavo_update_checklist_line_20_0_9Completed(Me, New fensavo_update_checklist_line_20_0_9CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://service.example/adminws/fensavo_get_certificate", RequestNamespace:="http://service.example/adminws/", ResponseNamespace:="http://service.example/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_certificate(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' Blocks the calling thread until the reply arrives or the request fails, and an error
            ' reply from the service is thrown here as an exception rather than returned. The name
            ' string must equal this method's own name, because that is how the SoapDocumentMethod
            ' settings above are found for the request.
            Dim results() As Object = Me.Invoke("fensavo_get_certificate", New Object() {company_id, company_key})
            ' Element 0 of the results array holds the single return value. If it is Nothing,
            ' CType also gives Nothing rather than an empty DataSet, so callers should test the
            ' result before reading its tables.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_certificate(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Returns at once without waiting for the reply. The IAsyncResult must later go to
            ' Endfensavo_get_certificate, and only there do the result or any fault appear.
            ' callback may be Nothing if the caller waits on the IAsyncResult instead.
            Return Me.BeginInvoke("fensavo_get_certificate", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_certificate(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Blocks until the call has finished, then rethrows any fault from the request. Pass
            ' only the IAsyncResult returned by Beginfensavo_get_certificate, and call this once
            ' per Begin.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The same cast as the synchronous form: slot 0 becomes the DataSet, or Nothing if the
            ' reply carried none.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_certificateAsync(ByVal company_id As String, ByVal company_key As String)
            ' Forwards a Nothing userState, so a Completed handler cannot tell this call apart
            ' from any other overlapping call started through this short overload.
            Me.fensavo_get_certificateAsync(company_id, company_key, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_certificateAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            ' The same lazy set-up as every other operation here: one delegate per operation,
            ' created at first use and shared by all later calls.
            If (Me.fensavo_get_certificateOperationCompleted Is Nothing) Then
                ' The callback named here is the step that turns the raw completion into the
                ' fensavo_get_certificateCompleted event.
                Me.fensavo_get_certificateOperationCompleted = AddressOf Me.Onfensavo_get_certificateOperationCompleted
            End If
            ' userState comes back in fensavo_get_certificateCompleted. Use a distinct object for
            ' each call that overlaps another.
            Me.InvokeAsync("fensavo_get_certificate", New Object() {company_id, company_key}, Me.fensavo_get_certificateOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Called with the reply, the error or the cancellation of one fensavo_get_certificateAsync
        ''' call, all packed in arg.
        ''' </summary>
        Private Sub Onfensavo_get_certificateOperationCompleted(ByVal arg As Object)
            ' Tested at completion time, not when the call starts, so a handler attached after
            ' starting the call still gets the result if it is in place by the time the reply
            ' arrives.
            If (Not (Me.fensavo_get_certificateCompletedEvent) Is Nothing) Then
                ' arg is typed Object to fit the callback signature, and the cast recovers the
                ' completion details from it.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The DataSet reaches handlers only through the event args built here; the client
                ' itself keeps no copy of the reply.
                RaiseEvent fensavo_get_certificateCompleted(Me, New fensavo_get_certificateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://service.example/adminws/fensavo_delete_certificate", RequestNamespace:="http://service.example/adminws/", ResponseNamespace:="http://service.example/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_delete_certificate(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer) As Boolean
            ' Three values go in this order: company_id, company_key, then record_no as an
            ' Integer. The order must match the parameters of fensavo_delete_certificate, since
            ' the values are matched by position.
            Dim results() As Object = Me.Invoke("fensavo_delete_certificate", New Object() {company_id, company_key, record_no})
            ' The Boolean from the service is returned as it is. In Visual Basic, CType of Nothing
            ' to Boolean gives False, so an absent value looks the same to callers as a False
            ' reply.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_delete_certificate(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Pair this with Endfensavo_delete_certificate; the Boolean reply is only available
            ' from there.
            Return Me.BeginInvoke("fensavo_delete_certificate", New Object() {company_id, company_key, record_no}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_delete_certificate(ByVal asyncResult As System.IAsyncResult) As Boolean
            ' Use only the IAsyncResult from Beginfensavo_delete_certificate. Any fault raised by
            ' the delete surfaces here.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' As in the synchronous delete, element 0 holds the Boolean reply, and the same
            ' False-on-Nothing conversion applies.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_delete_certificateAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer)
            ' Only forwards, with a Nothing userState; all the work is done in the overload below.
            Me.fensavo_delete_certificateAsync(company_id, company_key, record_no, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_delete_certificateAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal userState As Object)
            ' The delegate field belongs to this operation alone, so delete completions never run
            ' the get or save callbacks, even when several kinds of call are in flight on one
            ' client.
            If (Me.fensavo_delete_certificateOperationCompleted Is Nothing) Then
                ' Points the shared delegate at the delete-specific completion routine, which
                ' raises fensavo_delete_certificateCompleted.
                Me.fensavo_delete_certificateOperationCompleted = AddressOf Me.Onfensavo_delete_certificateOperationCompleted
            End If
            ' Returns at once without the reply. The Boolean arrives only through
            ' fensavo_delete_certificateCompleted, and only if a handler is attached when the call
            ' finishes.
            Me.InvokeAsync("fensavo_delete_certificate", New Object() {company_id, company_key, record_no}, Me.fensavo_delete_certificateOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs on completion of each fensavo_delete_certificateAsync call and turns the generic
        ''' completion data into the delete event.
        ''' </summary>
        Private Sub Onfensavo_delete_certificateOperationCompleted(ByVal arg As Object)
            ' With no subscriber, the delete's result, including any error, is dropped at this
            ' test.
            If (Not (Me.fensavo_delete_certificateCompletedEvent) Is Nothing) Then
                ' arg is cast back to the InvokeCompletedEventArgs that InvokeAsync supplied.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The handler reads the Boolean through the event args built from Results; Error
                ' is set instead when the request failed.
                RaiseEvent fensavo_delete_certificateCompleted(Me, New fensavo_delete_certificateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://service.example/adminws/fensavo_save_certificate", RequestNamespace:="http://service.example/adminws/", ResponseNamespace:="http://service.example/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_save_certificate(ByVal company_id As String, ByVal company_key As String, ByVal certificate_id As String, ByVal description As String, ByVal part_no As String, ByVal part_type As String, ByVal other_1 As String, ByVal other_2 As String, ByVal other_3 As String, ByVal other_4 As String) As Boolean
            ' Ten values in order: the two company values, certificate_id, description, part_no,
            ' part_type, then other_1 to other_4. No record_no is sent, unlike
            ' fensavo_update_certificate.
            Dim results() As Object = Me.Invoke("fensavo_save_certificate", New Object() {company_id, company_key, certificate_id, description, part_no, part_type, other_1, other_2, other_3, other_4})
            ' The service's Boolean answer comes from slot 0 of the reply.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_save_certificate(ByVal company_id As String, ByVal company_key As String, ByVal certificate_id As String, ByVal description As String, ByVal part_no As String, ByVal part_type As String, ByVal other_1 As String, ByVal other_2 As String, ByVal other_3 As String, ByVal other_4 As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same array and order as the synchronous save; the call completes only through
            ' Endfensavo_save_certificate.
            Return Me.BeginInvoke("fensavo_save_certificate", New Object() {company_id, company_key, certificate_id, description, part_no, part_type, other_1, other_2, other_3, other_4}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_save_certificate(ByVal asyncResult As System.IAsyncResult) As Boolean
            ' Any error from the save is thrown here, at the End call, and not at
            ' Beginfensavo_save_certificate.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Slot 0 is cast to Boolean in the same way as the synchronous save.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_save_certificateAsync(ByVal company_id As String, ByVal company_key As String, ByVal certificate_id As String, ByVal description As String, ByVal part_no As String, ByVal part_type As String, ByVal other_1 As String, ByVal other_2 As String, ByVal other_3 As String, ByVal other_4 As String)
            ' Forwards all ten values unchanged, adding Nothing as userState.
            Me.fensavo_save_certificateAsync(company_id, company_key, certificate_id, description, part_no, part_type, other_1, other_2, other_3, other_4, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_save_certificateAsync(ByVal company_id As String, ByVal company_key As String, ByVal certificate_id As String, ByVal description As String, ByVal part_no As String, ByVal part_type As String, ByVal other_1 As String, ByVal other_2 As String, ByVal other_3 As String, ByVal other_4 As String, ByVal userState As Object)
            ' The delegate is created once per client for this operation and reused after that.
            If (Me.fensavo_save_certificateOperationCompleted Is Nothing) Then
                ' Binds the save completion routine, so replies raise
                ' fensavo_save_certificateCompleted and no other event.
                Me.fensavo_save_certificateOperationCompleted = AddressOf Me.Onfensavo_save_certificateOperationCompleted
            End If
            ' Uses the same ten-value array as the synchronous and Begin forms; keeping all three
            ' in the same order is what lets them address the same operation.
            Me.InvokeAsync("fensavo_save_certificate", New Object() {company_id, company_key, certificate_id, description, part_no, part_type, other_1, other_2, other_3, other_4}, Me.fensavo_save_certificateOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Handles each finished save started with fensavo_save_certificateAsync.
        ''' </summary>
        Private Sub Onfensavo_save_certificateOperationCompleted(ByVal arg As Object)
            ' Skips the event entirely when no handler is attached at completion time.
            If (Not (Me.fensavo_save_certificateCompletedEvent) Is Nothing) Then
                ' Recovers the results, error, cancellation flag and userState from the Object
                ' that InvokeAsync passed in.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Boolean, or the error, reaches the caller only through these event args.
                RaiseEvent fensavo_save_certificateCompleted(Me, New fensavo_save_certificateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://service.example/adminws/fensavo_save_certificate_20_0_19", RequestNamespace:="http://service.example/adminws/", ResponseNamespace:="http://service.example/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_save_certificate_20_0_19(ByVal company_id As String, ByVal company_key As String, ByVal certificate_id As String, ByVal description As String, ByVal part_no As String, ByVal part_type As String, ByVal datafield1 As String, ByVal datafield2 As String, ByVal datafield3 As String, ByVal datafield4 As String, ByVal datafield5 As String) As Boolean
            ' This is a separate SOAP operation from fensavo_save_certificate. It sends five
            ' fields named datafield1 to datafield5 instead of other_1 to other_4, so the two
            ' cannot be swapped by changing only the name string.
            Dim results() As Object = Me.Invoke("fensavo_save_certificate_20_0_19", New Object() {company_id, company_key, certificate_id, description, part_no, part_type, datafield1, datafield2, datafield3, datafield4, datafield5})
            ' Returns the Boolean from slot 0 exactly as the service sent it.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_save_certificate_20_0_19(ByVal company_id As String, ByVal company_key As String, ByVal certificate_id As String, ByVal description As String, ByVal part_no As String, ByVal part_type As String, ByVal datafield1 As String, ByVal datafield2 As String, ByVal datafield3 As String, ByVal datafield4 As String, ByVal datafield5 As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Eleven values with datafield5 last, in the same order as the synchronous call,
            ' because both address fensavo_save_certificate_20_0_19.
            Return Me.BeginInvoke("fensavo_save_certificate_20_0_19", New Object() {company_id, company_key, certificate_id, description, part_no, part_type, datafield1, datafield2, datafield3, datafield4, datafield5}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_save_certificate_20_0_19(ByVal asyncResult As System.IAsyncResult) As Boolean
            ' Accepts only the IAsyncResult from Beginfensavo_save_certificate_20_0_19.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Slot 0 of the reply becomes the Boolean result.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_save_certificate_20_0_19Async(ByVal company_id As String, ByVal company_key As String, ByVal certificate_id As String, ByVal description As String, ByVal part_no As String, ByVal part_type As String, ByVal datafield1 As String, ByVal datafield2 As String, ByVal datafield3 As String, ByVal datafield4 As String, ByVal datafield5 As String)
            ' Forwards all eleven values and a Nothing userState to the full overload.
            Me.fensavo_save_certificate_20_0_19Async(company_id, company_key, certificate_id, description, part_no, part_type, datafield1, datafield2, datafield3, datafield4, datafield5, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_save_certificate_20_0_19Async(ByVal company_id As String, ByVal company_key As String, ByVal certificate_id As String, ByVal description As String, ByVal part_no As String, ByVal part_type As String, ByVal datafield1 As String, ByVal datafield2 As String, ByVal datafield3 As String, ByVal datafield4 As String, ByVal datafield5 As String, ByVal userState As Object)
            ' This operation has its own delegate field, separate from the one used by
            ' fensavo_save_certificateAsync.
            If (Me.fensavo_save_certificate_20_0_19OperationCompleted Is Nothing) Then
                ' Binds the completion for the datafield-based save, so its replies never raise
                ' the other save's event.
                Me.fensavo_save_certificate_20_0_19OperationCompleted = AddressOf Me.Onfensavo_save_certificate_20_0_19OperationCompleted
            End If
            ' Returns at once; the reply comes later through
            ' fensavo_save_certificate_20_0_19Completed, carrying the userState given here.
            Me.InvokeAsync("fensavo_save_certificate_20_0_19", New Object() {company_id, company_key, certificate_id, description, part_no, part_type, datafield1, datafield2, datafield3, datafield4, datafield5}, Me.fensavo_save_certificate_20_0_19OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs once for each completed fensavo_save_certificate_20_0_19Async call.
        ''' </summary>
        Private Sub Onfensavo_save_certificate_20_0_19OperationCompleted(ByVal arg As Object)
            ' A call made while no handler is attached ends silently at this check.
            If (Not (Me.fensavo_save_certificate_20_0_19CompletedEvent) Is Nothing) Then
                ' The cast takes for granted that arg is the InvokeCompletedEventArgs supplied by
                ' InvokeAsync.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' All four completion values are copied into the event args for the handler.
                RaiseEvent fensavo_save_certificate_20_0_19Completed(Me, New fensavo_save_certificate_20_0_19CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://service.example/adminws/fensavo_update_certificate", RequestNamespace:="http://service.example/adminws/", ResponseNamespace:="http://service.example/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_update_certificate(ByVal company_id As String, ByVal company_key As String, ByVal certificate_id As String, ByVal description As String, ByVal part_no As String, ByVal part_type As String, ByVal record_no As Integer, ByVal other_1 As String, ByVal other_2 As String, ByVal other_3 As String, ByVal other_4 As String) As Boolean
            ' Eleven values, with record_no seventh, placed between part_type and other_1. The
            ' save form has no record_no, so its array has one value fewer and a different layout
            ' from this one.
            Dim results() As Object = Me.Invoke("fensavo_update_certificate", New Object() {company_id, company_key, certificate_id, description, part_no, part_type, record_no, other_1, other_2, other_3, other_4})
            ' The Boolean reply is read from slot 0.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_update_certificate(ByVal company_id As String, ByVal company_key As String, ByVal certificate_id As String, ByVal description As String, ByVal part_no As String, ByVal part_type As String, ByVal record_no As Integer, ByVal other_1 As String, ByVal other_2 As String, ByVal other_3 As String, ByVal other_4 As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The same eleven values in the same order as the synchronous update; record_no must
            ' stay in seventh place.
            Return Me.BeginInvoke("fensavo_update_certificate", New Object() {company_id, company_key, certificate_id, description, part_no, part_type, record_no, other_1, other_2, other_3, other_4}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_update_certificate(ByVal asyncResult As System.IAsyncResult) As Boolean
            ' Any error from the update appears here, when the pending call is ended.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Slot 0 is cast to Boolean, as in the synchronous form.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_update_certificateAsync(ByVal company_id As String, ByVal company_key As String, ByVal certificate_id As String, ByVal description As String, ByVal part_no As String, ByVal part_type As String, ByVal record_no As Integer, ByVal other_1 As String, ByVal other_2 As String, ByVal other_3 As String, ByVal other_4 As String)
            ' Forwards to the full overload with userState set to Nothing.
            Me.fensavo_update_certificateAsync(company_id, company_key, certificate_id, description, part_no, part_type, record_no, other_1, other_2, other_3, other_4, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_update_certificateAsync(ByVal company_id As String, ByVal company_key As String, ByVal certificate_id As String, ByVal description As String, ByVal part_no As String, ByVal part_type As String, ByVal record_no As Integer, ByVal other_1 As String, ByVal other_2 As String, ByVal other_3 As String, ByVal other_4 As String, ByVal userState As Object)
            ' Lazily creates the update's own completion delegate on the first Async call.
            If (Me.fensavo_update_certificateOperationCompleted Is Nothing) Then
                ' Routes update completions to Onfensavo_update_certificateOperationCompleted.
                Me.fensavo_update_certificateOperationCompleted = AddressOf Me.Onfensavo_update_certificateOperationCompleted
            End If
            ' The update's result comes back only through fensavo_update_certificateCompleted, not
            ' from this call.
            Me.InvokeAsync("fensavo_update_certificate", New Object() {company_id, company_key, certificate_id, description, part_no, part_type, record_no, other_1, other_2, other_3, other_4}, Me.fensavo_update_certificateOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Handles the completion of each fensavo_update_certificateAsync call.
        ''' </summary>
        Private Sub Onfensavo_update_certificateOperationCompleted(ByVal arg As Object)
            ' Raises nothing while no handler is attached at that moment.
            If (Not (Me.fensavo_update_certificateCompletedEvent) Is Nothing) Then
                ' Casts the callback's Object back to its completion details.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The handler gets the Boolean or the error, plus the userState passed when the
                ' call started.
                RaiseEvent fensavo_update_certificateCompleted(Me, New fensavo_update_certificateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://service.example/adminws/fensavo_update_certificate_20_0_19", RequestNamespace:="http://service.example/adminws/", ResponseNamespace:="http://service.example/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_update_certificate_20_0_19(ByVal company_id As String, ByVal company_key As String, ByVal certificate_id As String, ByVal description As String, ByVal part_no As String, ByVal part_type As String, ByVal record_no As Integer, ByVal datafield1 As String, ByVal datafield2 As String, ByVal datafield3 As String, ByVal datafield4 As String, ByVal datafield5 As String) As Boolean
            ' Twelve values: this update adds record_no after part_type and uses datafield1 to
            ' datafield5 instead of other_1 to other_4. That is one value more than
            ' fensavo_update_certificate sends.
            Dim results() As Object = Me.Invoke("fensavo_update_certificate_20_0_19", New Object() {company_id, company_key, certificate_id, description, part_no, part_type, record_no, datafield1, datafield2, datafield3, datafield4, datafield5})
            ' Returns the service's Boolean from slot 0.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_update_certificate_20_0_19(ByVal company_id As String, ByVal company_key As String, ByVal certificate_id As String, ByVal description As String, ByVal part_no As String, ByVal part_type As String, ByVal record_no As Integer, ByVal datafield1 As String, ByVal datafield2 As String, ByVal datafield3 As String, ByVal datafield4 As String, ByVal datafield5 As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Must keep the same twelve-value order as fensavo_update_certificate_20_0_19, with
            ' record_no seventh and datafield5 last.
            Return Me.BeginInvoke("fensavo_update_certificate_20_0_19", New Object() {company_id, company_key, certificate_id, description, part_no, part_type, record_no, datafield1, datafield2, datafield3, datafield4, datafield5}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_update_certificate_20_0_19(ByVal asyncResult As System.IAsyncResult) As Boolean
            ' Accepts only the IAsyncResult from Beginfensavo_update_certificate_20_0_19.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Slot 0 becomes the Boolean result of the update.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_update_certificate_20_0_19Async(ByVal company_id As String, ByVal company_key As String, ByVal certificate_id As String, ByVal description As String, ByVal part_no As String, ByVal part_type As String, ByVal record_no As Integer, ByVal datafield1 As String, ByVal datafield2 As String, ByVal datafield3 As String, ByVal datafield4 As String, ByVal datafield5 As String)
            ' Forwards all twelve values with a Nothing userState.
            Me.fensavo_update_certificate_20_0_19Async(company_id, company_key, certificate_id, description, part_no, part_type, record_no, datafield1, datafield2, datafield3, datafield4, datafield5, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_update_certificate_20_0_19Async(ByVal company_id As String, ByVal company_key As String, ByVal certificate_id As String, ByVal description As String, ByVal part_no As String, ByVal part_type As String, ByVal record_no As Integer, ByVal datafield1 As String, ByVal datafield2 As String, ByVal datafield3 As String, ByVal datafield4 As String, ByVal datafield5 As String, ByVal userState As Object)
            ' A separate delegate field keeps this update's completions apart from those of
            ' fensavo_update_certificateAsync.
            If (Me.fensavo_update_certificate_20_0_19OperationCompleted Is Nothing) Then
                ' Binds the completion routine that raises
                ' fensavo_update_certificate_20_0_19Completed.
                Me.fensavo_update_certificate_20_0_19OperationCompleted = AddressOf Me.Onfensavo_update_certificate_20_0_19OperationCompleted
            End If
            ' Returns at once; the reply comes back later through the Completed event.
            Me.InvokeAsync("fensavo_update_certificate_20_0_19", New Object() {company_id, company_key, certificate_id, description, part_no, part_type, record_no, datafield1, datafield2, datafield3, datafield4, datafield5}, Me.fensavo_update_certificate_20_0_19OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs once for each finished fensavo_update_certificate_20_0_19Async call.
        ''' </summary>
        Private Sub Onfensavo_update_certificate_20_0_19OperationCompleted(ByVal arg As Object)
            ' The result is discarded here if nothing subscribes to the event.
            If (Not (Me.fensavo_update_certificate_20_0_19CompletedEvent) Is Nothing) Then
                ' Recovers the completion details that InvokeAsync packed into arg.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes results, error, cancellation and userState on to the handler unchanged.
                RaiseEvent fensavo_update_certificate_20_0_19Completed(Me, New fensavo_update_certificate_20_0_19CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://service.example/adminws/fensavo_create_internal_activity_selection_20_" & _ 
            "0_9", RequestNamespace:="http://service.example/adminws/", ResponseNamespace:="http://service.example/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_create_internal_activity_selection_20_0_9(ByVal company_id As String, ByVal company_key As String, ByVal owner As String, ByVal type As String, ByVal value As String, ByVal is_user As String, ByVal may_perform As Boolean) As Boolean
            ' is_user is a String in this create call, while the get and clear calls take it as a
            ' Boolean. Under Option Strict Off, passing True here compiles and arrives as the text
            ' "True" through the usual Visual Basic conversion.
            Dim results() As Object = Me.Invoke("fensavo_create_internal_activity_selection_20_0_9", New Object() {company_id, company_key, owner, type, value, is_user, may_perform})
            ' The Boolean reply is taken from slot 0.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_create_internal_activity_selection_20_0_9(ByVal company_id As String, ByVal company_key As String, ByVal owner As String, ByVal type As String, ByVal value As String, ByVal is_user As String, ByVal may_perform As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Seven values in the same order as the synchronous create, with is_user as a String
            ' and may_perform as a Boolean.
            Return Me.BeginInvoke("fensavo_create_internal_activity_selection_20_0_9", New Object() {company_id, company_key, owner, type, value, is_user, may_perform}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_create_internal_activity_selection_20_0_9(ByVal asyncResult As System.IAsyncResult) As Boolean
            ' Any error from the create is thrown here, when the pending call is ended.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Slot 0 is cast to Boolean, as in the synchronous create.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_create_internal_activity_selection_20_0_9Async(ByVal company_id As String, ByVal company_key As String, ByVal owner As String, ByVal type As String, ByVal value As String, ByVal is_user As String, ByVal may_perform As Boolean)
            ' Forwards the seven values with a Nothing userState.
            Me.fensavo_create_internal_activity_selection_20_0_9Async(company_id, company_key, owner, type, value, is_user, may_perform, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_create_internal_activity_selection_20_0_9Async(ByVal company_id As String, ByVal company_key As String, ByVal owner As String, ByVal type As String, ByVal value As String, ByVal is_user As String, ByVal may_perform As Boolean, ByVal userState As Object)
            ' Creates the create operation's delegate only once per client.
            If (Me.fensavo_create_internal_activity_selection_20_0_9OperationCompleted Is Nothing) Then
                ' Points it at the completion routine that raises
                ' fensavo_create_internal_activity_selection_20_0_9Completed.
                Me.fensavo_create_internal_activity_selection_20_0_9OperationCompleted = AddressOf Me.Onfensavo_create_internal_activity_selection_20_0_9OperationCompleted
            End If
            ' The result arrives only through the Completed event and never from this call.
            Me.InvokeAsync("fensavo_create_internal_activity_selection_20_0_9", New Object() {company_id, company_key, owner, type, value, is_user, may_perform}, Me.fensavo_create_internal_activity_selection_20_0_9OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Handles each finished fensavo_create_internal_activity_selection_20_0_9Async call.
        ''' </summary>
        Private Sub Onfensavo_create_internal_activity_selection_20_0_9OperationCompleted(ByVal arg As Object)
            ' Skips raising the event when no handler is attached.
            If (Not (Me.fensavo_create_internal_activity_selection_20_0_9CompletedEvent) Is Nothing) Then
                ' Casts arg back to the completion data that InvokeAsync supplied.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The handler receives the Boolean or the error together with the caller's
                ' userState.
                RaiseEvent fensavo_create_internal_activity_selection_20_0_9Completed(Me, New fensavo_create_internal_activity_selection_20_0_9CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://service.example/adminws/fensavo_get_internal_activity_selection_20_0_9", RequestNamespace:="http://service.example/adminws/", ResponseNamespace:="http://service.example/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_internal_activity_selection_20_0_9(ByVal company_id As String, ByVal company_key As String, ByVal owner As String, ByVal type As String, ByVal is_user As Boolean, ByVal may_perform As Boolean) As System.Data.DataSet
            ' Six values, with is_user and may_perform both Boolean. Unlike the create and clear
            ' calls, the reply is a DataSet, not a Boolean.
            Dim results() As Object = Me.Invoke("fensavo_get_internal_activity_selection_20_0_9", New Object() {company_id, company_key, owner, type, is_user, may_perform})
            ' Slot 0 becomes the DataSet, or Nothing if the reply carried none.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_internal_activity_selection_20_0_9(ByVal company_id As String, ByVal company_key As String, ByVal owner As String, ByVal type As String, ByVal is_user As Boolean, ByVal may_perform As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The same six values in the same order as the synchronous get.
            Return Me.BeginInvoke("fensavo_get_internal_activity_selection_20_0_9", New Object() {company_id, company_key, owner, type, is_user, may_perform}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_internal_activity_selection_20_0_9(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Accepts only the IAsyncResult from
            ' Beginfensavo_get_internal_activity_selection_20_0_9.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Casts slot 0 to DataSet in the same way as the synchronous form.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_internal_activity_selection_20_0_9Async(ByVal company_id As String, ByVal company_key As String, ByVal owner As String, ByVal type As String, ByVal is_user As Boolean, ByVal may_perform As Boolean)
            ' Forwards to the full overload with userState set to Nothing.
            Me.fensavo_get_internal_activity_selection_20_0_9Async(company_id, company_key, owner, type, is_user, may_perform, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_internal_activity_selection_20_0_9Async(ByVal company_id As String, ByVal company_key As String, ByVal owner As String, ByVal type As String, ByVal is_user As Boolean, ByVal may_perform As Boolean, ByVal userState As Object)
            ' The get operation's delegate is created on first use and then reused.
            If (Me.fensavo_get_internal_activity_selection_20_0_9OperationCompleted Is Nothing) Then
                ' Binds the completion routine that raises
                ' fensavo_get_internal_activity_selection_20_0_9Completed.
                Me.fensavo_get_internal_activity_selection_20_0_9OperationCompleted = AddressOf Me.Onfensavo_get_internal_activity_selection_20_0_9OperationCompleted
            End If
            ' Returns at once; the DataSet comes back later through the Completed event.
            Me.InvokeAsync("fensavo_get_internal_activity_selection_20_0_9", New Object() {company_id, company_key, owner, type, is_user, may_perform}, Me.fensavo_get_internal_activity_selection_20_0_9OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs once for each finished fensavo_get_internal_activity_selection_20_0_9Async call.
        ''' </summary>
        Private Sub Onfensavo_get_internal_activity_selection_20_0_9OperationCompleted(ByVal arg As Object)
            ' With no handler attached, the returned rows are dropped here.
            If (Not (Me.fensavo_get_internal_activity_selection_20_0_9CompletedEvent) Is Nothing) Then
                ' Recovers the results and status from the Object passed by InvokeAsync.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The DataSet reaches the handler only inside these event args.
                RaiseEvent fensavo_get_internal_activity_selection_20_0_9Completed(Me, New fensavo_get_internal_activity_selection_20_0_9CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://service.example/adminws/fensavo_clear_internal_activity_selection_20_0" & _ 
            "_9", RequestNamespace:="http://service.example/adminws/", ResponseNamespace:="http://service.example/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_clear_internal_activity_selection_20_0_9(ByVal company_id As String, ByVal company_key As String, ByVal owner As String, ByVal type As String, ByVal is_user As Boolean, ByVal may_perform As Boolean) As Boolean
            ' Sends the same six values in the same order as the get call, but returns only a
            ' Boolean instead of the selected rows.
            Dim results() As Object = Me.Invoke("fensavo_clear_internal_activity_selection_20_0_9", New Object() {company_id, company_key, owner, type, is_user, may_perform})
            ' The Boolean reply is read from slot 0.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_clear_internal_activity_selection_20_0_9(ByVal company_id As String, ByVal company_key As String, ByVal owner As String, ByVal type As String, ByVal is_user As Boolean, ByVal may_perform As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Pair this with Endfensavo_clear_internal_activity_selection_20_0_9 to get the reply
            ' or the fault.
            Return Me.BeginInvoke("fensavo_clear_internal_activity_selection_20_0_9", New Object() {company_id, company_key, owner, type, is_user, may_perform}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_clear_internal_activity_selection_20_0_9(ByVal asyncResult As System.IAsyncResult) As Boolean
            ' Any error from the clear is thrown here, when the pending call is ended.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Slot 0 is cast to Boolean; in Visual Basic a Nothing value would become False.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_clear_internal_activity_selection_20_0_9Async(ByVal company_id As String, ByVal company_key As String, ByVal owner As String, ByVal type As String, ByVal is_user As Boolean, ByVal may_perform As Boolean)
            ' Forwards the six values with a Nothing userState to the overload that takes
            ' userState.
            Me.fensavo_clear_internal_activity_selection_20_0_9Async(company_id, company_key, owner, type, is_user, may_perform, Nothing)
        End Sub
        
    End Class
    
End Namespace
