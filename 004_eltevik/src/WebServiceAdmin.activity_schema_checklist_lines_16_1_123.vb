' Client-side proxy methods that send SOAP document/literal requests to a remote admin service and
' return its replies as DataSets or Booleans. Each remote operation is reached through up to three
' paths, all ending in the SoapHttpClientProtocol base: a blocking call through Invoke, a
' Begin/End pair through BeginInvoke and EndInvoke, and event-based Async overloads that pass a
' cached completion delegate to InvokeAsync. The cached delegate fields and the event backing
' fields are per-instance state, shared by every call of the same operation on one proxy. Every
' synchronous and End method reads its reply from the first slot of the result array. Option
' Strict Off allows implicit narrowing and late binding anywhere in this file.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Global
    
    Partial Public Class WebServiceAdmin
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        
        
        
        
        
        
        
        
        
        
        
        
        
        
        '''<remarks/>
        Public Overloads Sub fensavo_update_internal_activity_schema_in_admin_15_2_85Async(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal description As String, ByVal type As String, ByVal time_type As String, ByVal time_frequency_unit As String, ByVal time_frequency_amount As Double, ByVal amount_type As String, ByVal amount_amount As Double, ByVal time_start() As String, ByVal userState As Object)
            ' The completion delegate is built on the first asynchronous call and kept in a field.
            ' Later calls reuse it, so repeated calls allocate no new delegate and all calls of
            ' this operation report through the same handler.
            If (Me.fensavo_update_internal_activity_schema_in_admin_15_2_85OperationCompleted Is Nothing) Then
                ' AddressOf binds the handler to this instance, so the Completed event is raised
                ' on the proxy that started the call.
                Me.fensavo_update_internal_activity_schema_in_admin_15_2_85OperationCompleted = AddressOf Me.Onfensavo_update_internal_activity_schema_in_admin_15_2_85OperationCompleted
            End If
            ' The name string selects the method of this class that carries the SOAP attribute.
            ' The base class reflects on that method to build the request, so the 11 array
            ' elements must follow its parameter order. InvokeAsync returns at once and posts the
            ' callback through the synchronization context that was current here. In a Windows
            ' Forms or WPF caller, the handler therefore runs on the UI thread.
            Me.InvokeAsync("fensavo_update_internal_activity_schema_in_admin_15_2_85", New Object() {company_id, company_key, record_no, description, type, time_type, time_frequency_unit, time_frequency_amount, amount_type, amount_amount, time_start}, Me.fensavo_update_internal_activity_schema_in_admin_15_2_85OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Receives each finished asynchronous call as an Object, because the SendOrPostCallback
        ''' signature takes a single Object argument. It is reached only through the cached
        ''' delegate.
        ''' </summary>
        Private Sub Onfensavo_update_internal_activity_schema_in_admin_15_2_85OperationCompleted(ByVal arg As Object)
            ' Not binds looser than Is, so this reads as Not (field Is Nothing), where the field
            ' is the backing field Visual Basic generates for the event. With no subscriber
            ' attached, the result and any error are dropped without notice.
            If (Not (Me.fensavo_update_internal_activity_schema_in_admin_15_2_85CompletedEvent) Is Nothing) Then
                ' InvokeAsync passes an InvokeCompletedEventArgs to this callback. The cast
                ' recovers its Results, Error, Cancelled and UserState.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and Cancelled are forwarded as they are, so a subscriber must check them
                ' before relying on Results. UserState is the object the caller gave to the Async
                ' overload, which lets a subscriber tell overlapping calls apart.
                RaiseEvent fensavo_update_internal_activity_schema_in_admin_15_2_85Completed(Me, New fensavo_update_internal_activity_schema_in_admin_15_2_85CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://servicehost.example/adminws/fensavo_delete_internal_activity_schema", RequestNamespace:="http://servicehost.example/adminws/", ResponseNamespace:="http://servicehost.example/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_delete_internal_activity_schema(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer) As System.Data.DataSet
            ' Blocks the calling thread until the reply arrives or the Timeout elapses. A SOAP
            ' fault is thrown from here as a SoapException, and a transport failure as a
            ' WebException; neither is returned as a value.
            Dim results() As Object = Me.Invoke("fensavo_delete_internal_activity_schema", New Object() {company_id, company_key, record_no})
            ' The operation has no ByRef parameters, so the result array holds only the return
            ' value. Index 0 is the DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_delete_internal_activity_schema(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The returned IAsyncResult must go to Endfensavo_delete_internal_activity_schema.
            ' Passing it to another End method would cast this call's result to the wrong type.
            Return Me.BeginInvoke("fensavo_delete_internal_activity_schema", New Object() {company_id, company_key, record_no}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_delete_internal_activity_schema(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' EndInvoke waits if the call has not finished yet. It rethrows here any exception the
            ' request raised, so failures of a call started with Begin surface only at this point.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The reply has the same single-slot layout as the synchronous call.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_delete_internal_activity_schemaAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer)
            ' Delegates to the four-argument overload with Nothing as userState. The Completed
            ' event then sees UserState = Nothing and cannot tell overlapping calls of this
            ' overload apart.
            Me.fensavo_delete_internal_activity_schemaAsync(company_id, company_key, record_no, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_delete_internal_activity_schemaAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal userState As Object)
            ' This delegate field belongs to this operation alone, so caching it has no effect on
            ' the handlers of the other operations.
            If (Me.fensavo_delete_internal_activity_schemaOperationCompleted Is Nothing) Then
                Me.fensavo_delete_internal_activity_schemaOperationCompleted = AddressOf Me.Onfensavo_delete_internal_activity_schemaOperationCompleted
            End If
            ' The order company_id, company_key, record_no must match the parameters of
            ' fensavo_delete_internal_activity_schema, because the base class pairs array slots
            ' with that method's parameters by position.
            Me.InvokeAsync("fensavo_delete_internal_activity_schema", New Object() {company_id, company_key, record_no}, Me.fensavo_delete_internal_activity_schemaOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Turns the framework callback into this operation's own Completed event, carrying a
        ''' result type specific to the operation.
        ''' </summary>
        Private Sub Onfensavo_delete_internal_activity_schemaOperationCompleted(ByVal arg As Object)
            ' Checking for subscribers first avoids building event arguments that nothing would
            ' read.
            If (Not (Me.fensavo_delete_internal_activity_schemaCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_delete_internal_activity_schemaCompleted(Me, New fensavo_delete_internal_activity_schemaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://servicehost.example/adminws/fensavo_get_process_value_group", RequestNamespace:="http://servicehost.example/adminws/", ResponseNamespace:="http://servicehost.example/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_process_value_group(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' Only company_id and company_key are sent. The wrapped literal style places them as
            ' child elements of a request element named after the operation, in the request
            ' namespace given by the attribute.
            Dim results() As Object = Me.Invoke("fensavo_get_process_value_group", New Object() {company_id, company_key})
            ' CType raises InvalidCastException if the first result is not a DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_process_value_group(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Hand the IAsyncResult only to Endfensavo_get_process_value_group, which casts the
            ' first result to a DataSet.
            Return Me.BeginInvoke("fensavo_get_process_value_group", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_process_value_group(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' When the Begin call was given a callback, calling this method from inside that
            ' callback returns without blocking, because the call has already completed.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_process_value_groupAsync(ByVal company_id As String, ByVal company_key As String)
            ' Both overloads share one completion path, so subscribers receive the same event
            ' whichever overload started the call.
            Me.fensavo_get_process_value_groupAsync(company_id, company_key, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_process_value_groupAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            ' Without this assignment, the first call would give InvokeAsync a Nothing callback
            ' and the handler below would never be reached.
            If (Me.fensavo_get_process_value_groupOperationCompleted Is Nothing) Then
                Me.fensavo_get_process_value_groupOperationCompleted = AddressOf Me.Onfensavo_get_process_value_groupOperationCompleted
            End If
            ' userState is forwarded unchanged. It is also the value CancelAsync uses to find an
            ' outstanding call, so calls that may need cancelling need distinct state objects.
            Me.InvokeAsync("fensavo_get_process_value_group", New Object() {company_id, company_key}, Me.fensavo_get_process_value_groupOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_process_value_groupOperationCompleted(ByVal arg As Object)
            ' The event arguments are built only when at least one handler is attached.
            If (Not (Me.fensavo_get_process_value_groupCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' A non-Nothing Error means the request failed. Results should not be used in that
                ' case, and the subscriber has to check for it.
                RaiseEvent fensavo_get_process_value_groupCompleted(Me, New fensavo_get_process_value_groupCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://servicehost.example/adminws/fensavo_get_checklist_lines_checklist_id_3_0_S", RequestNamespace:="http://servicehost.example/adminws/", ResponseNamespace:="http://servicehost.example/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_checklist_lines_checklist_id_3_0_S(ByVal company_id As String, ByVal company_key As String, ByVal checklist_id As String) As System.Data.DataSet
            ' Here checklist_id is a String, while the create and update operations below take it
            ' as an Integer. The value goes into the request as the text given.
            Dim results() As Object = Me.Invoke("fensavo_get_checklist_lines_checklist_id_3_0_S", New Object() {company_id, company_key, checklist_id})
            ' The DataSet comes from the first result slot; there are no out values after it.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_checklist_lines_checklist_id_3_0_S(ByVal company_id As String, ByVal company_key As String, ByVal checklist_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The returned IAsyncResult belongs with
            ' Endfensavo_get_checklist_lines_checklist_id_3_0_S, whose cast expects a DataSet.
            ' Unlike the Async path, the callback is not marshalled to the caller's
            ' synchronization context.
            Return Me.BeginInvoke("fensavo_get_checklist_lines_checklist_id_3_0_S", New Object() {company_id, company_key, checklist_id}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_checklist_lines_checklist_id_3_0_S(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Blocks until the call finishes when called before completion, for example straight
            ' after the Begin call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_checklist_lines_checklist_id_3_0_SAsync(ByVal company_id As String, ByVal company_key As String, ByVal checklist_id As String)
            ' Supplies Nothing as userState, so the event reports Nothing as UserState.
            Me.fensavo_get_checklist_lines_checklist_id_3_0_SAsync(company_id, company_key, checklist_id, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_checklist_lines_checklist_id_3_0_SAsync(ByVal company_id As String, ByVal company_key As String, ByVal checklist_id As String, ByVal userState As Object)
            ' The delegate is cached per instance. A second proxy instance builds its own delegate
            ' on its own first call.
            If (Me.fensavo_get_checklist_lines_checklist_id_3_0_SOperationCompleted Is Nothing) Then
                Me.fensavo_get_checklist_lines_checklist_id_3_0_SOperationCompleted = AddressOf Me.Onfensavo_get_checklist_lines_checklist_id_3_0_SOperationCompleted
            End If
            ' checklist_id travels as text in the third slot, in the same order as the synchronous
            ' method's parameters.
            Me.InvokeAsync("fensavo_get_checklist_lines_checklist_id_3_0_S", New Object() {company_id, company_key, checklist_id}, Me.fensavo_get_checklist_lines_checklist_id_3_0_SOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_checklist_lines_checklist_id_3_0_SOperationCompleted(ByVal arg As Object)
            ' With no handler attached, the completed call is ignored, including a failure.
            If (Not (Me.fensavo_get_checklist_lines_checklist_id_3_0_SCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed event-argument class wraps the untyped Results array for this
                ' operation's subscribers.
                RaiseEvent fensavo_get_checklist_lines_checklist_id_3_0_SCompleted(Me, New fensavo_get_checklist_lines_checklist_id_3_0_SCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://servicehost.example/adminws/fensavo_delete_checklist_line", RequestNamespace:="http://servicehost.example/adminws/", ResponseNamespace:="http://servicehost.example/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_delete_checklist_line(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer) As System.Data.DataSet
            ' record_no is the only key sent with company_id and company_key. It is serialized
            ' from the Integer as given, with no range check in this proxy.
            Dim results() As Object = Me.Invoke("fensavo_delete_checklist_line", New Object() {company_id, company_key, record_no})
            ' The reply is read as a DataSet rather than as a Boolean success flag.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_delete_checklist_line(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Hand the IAsyncResult only to Endfensavo_delete_checklist_line.
            Return Me.BeginInvoke("fensavo_delete_checklist_line", New Object() {company_id, company_key, record_no}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_delete_checklist_line(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Rethrows any failure of the request started by the matching Begin call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_delete_checklist_lineAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer)
            ' Delegates with Nothing as userState.
            Me.fensavo_delete_checklist_lineAsync(company_id, company_key, record_no, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_delete_checklist_lineAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal userState As Object)
            ' Caches the completion delegate on first use, as in the other operations.
            If (Me.fensavo_delete_checklist_lineOperationCompleted Is Nothing) Then
                Me.fensavo_delete_checklist_lineOperationCompleted = AddressOf Me.Onfensavo_delete_checklist_lineOperationCompleted
            End If
            ' The slot order is company_id, company_key, record_no, matching
            ' fensavo_delete_checklist_line.
            Me.InvokeAsync("fensavo_delete_checklist_line", New Object() {company_id, company_key, record_no}, Me.fensavo_delete_checklist_lineOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_delete_checklist_lineOperationCompleted(ByVal arg As Object)
            ' Skips building event arguments when nothing subscribes.
            If (Not (Me.fensavo_delete_checklist_lineCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards Results, Error, Cancelled and UserState unchanged to the subscribers.
                RaiseEvent fensavo_delete_checklist_lineCompleted(Me, New fensavo_delete_checklist_lineCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://servicehost.example/adminws/fensavo_delete_conditions", RequestNamespace:="http://servicehost.example/adminws/", ResponseNamespace:="http://servicehost.example/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_delete_conditions(ByVal company_id As String, ByVal company_key As String, ByVal record_link As Integer) As Boolean
            ' The third argument is record_link, not record_no. It travels as an Integer in the
            ' slot where the other delete operations send record_no.
            Dim results() As Object = Me.Invoke("fensavo_delete_conditions", New Object() {company_id, company_key, record_link})
            ' The reply is a Boolean rather than a DataSet. With Option Strict Off, CType goes
            ' through the Visual Basic runtime conversion, which also accepts strings and numbers,
            ' so the value is converted and not only unboxed.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_delete_conditions(ByVal company_id As String, ByVal company_key As String, ByVal record_link As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The returned IAsyncResult must go to Endfensavo_delete_conditions, which reads the
            ' first result as a Boolean.
            Return Me.BeginInvoke("fensavo_delete_conditions", New Object() {company_id, company_key, record_link}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_delete_conditions(ByVal asyncResult As System.IAsyncResult) As Boolean
            ' Throws here any exception raised by the request started in
            ' Beginfensavo_delete_conditions.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The Boolean is read from the first and only result slot.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_delete_conditionsAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_link As Integer)
            ' Forwards with Nothing as userState, so subscribers cannot tell concurrent calls of
            ' this overload apart.
            Me.fensavo_delete_conditionsAsync(company_id, company_key, record_link, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_delete_conditionsAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_link As Integer, ByVal userState As Object)
            ' Builds the completion delegate only on the first call of this operation on this
            ' instance.
            If (Me.fensavo_delete_conditionsOperationCompleted Is Nothing) Then
                Me.fensavo_delete_conditionsOperationCompleted = AddressOf Me.Onfensavo_delete_conditionsOperationCompleted
            End If
            ' record_link fills the third slot, matching the synchronous method's parameter order.
            Me.InvokeAsync("fensavo_delete_conditions", New Object() {company_id, company_key, record_link}, Me.fensavo_delete_conditionsOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_delete_conditionsOperationCompleted(ByVal arg As Object)
            ' Raises the event only when at least one subscriber is attached.
            If (Not (Me.fensavo_delete_conditionsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_delete_conditionsCompleted(Me, New fensavo_delete_conditionsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://servicehost.example/adminws/fensavo_create_checklist_line_16_1_123", RequestNamespace:="http://servicehost.example/adminws/", ResponseNamespace:="http://servicehost.example/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_create_checklist_line_16_1_123(ByVal company_id As String, ByVal company_key As String, ByVal question As String, ByVal question_note As String, ByVal row_number As Integer, ByVal input_type As Integer, ByVal lower_limit As String, ByVal lower_reasonable_limit As String, ByVal nominal_value As String, ByVal upper_limit As String, ByVal upper_reasonable_limit As String, ByVal value_unit As String, ByVal checklist_id As Integer, ByVal document_record_no As Integer, ByVal deviation_text As String, ByVal show_pdf As Boolean, ByVal value_calculation As Integer, ByVal verify_with As Integer, ByVal standard_value_type As Integer, ByVal row_1_record_no As Integer, ByVal row_2_record_no As Integer, ByVal process_value_group_record_link As Integer, ByVal limits_process_value_group_record_link As Integer, ByVal use_conditions As Boolean, ByVal condition_machine_id As String, ByVal condition_tool_id As String, ByVal condition_part_no As String, ByVal condition_part_type_id As String, ByVal input_scan_directory As String, ByVal use_multi_conditions As Boolean, ByVal multi_condition_record_link As Integer, ByVal output_directory_correct As String, ByVal output_directory_wrong As String, ByVal file_pattern As String, ByVal lock_after_standard_value As Boolean, ByVal update_pdf As Boolean, ByVal output_on_yes_output_folder As String, ByVal output_on_yes_email_address As String, ByVal output_on_yes_email_header As String, ByVal output_on_yes_email_text As String, ByVal output_on_yes_operator_message As String, ByVal output_on_no_output_folder As String, ByVal output_on_no_email_address As String, ByVal output_on_no_email_header As String, ByVal output_on_no_email_text As String, ByVal output_on_no_operator_message As String, ByVal use_output_data_from_row As Boolean, ByVal output_on_yes_finish_activity As Boolean, ByVal output_on_no_finish_activity As Boolean, ByVal ignore_limit_color As Boolean, ByVal output_on_yes_action_list As Integer, ByVal output_on_no_action_list As Integer, ByVal strCondition_op_number As String) As Boolean
            ' 53 values, in the exact order of the method's parameters. The base class matches
            ' slots by position, so adding or reordering a parameter needs the same change here
            ' and in the Begin and Async copies. Otherwise values land in the wrong request
            ' elements. Adjacent parameters of the same type, such as the runs of Integers or
            ' Strings, would be swapped without any error.
            Dim results() As Object = Me.Invoke("fensavo_create_checklist_line_16_1_123", New Object() {company_id, company_key, question, question_note, row_number, input_type, lower_limit, lower_reasonable_limit, nominal_value, upper_limit, upper_reasonable_limit, value_unit, checklist_id, document_record_no, deviation_text, show_pdf, value_calculation, verify_with, standard_value_type, row_1_record_no, row_2_record_no, process_value_group_record_link, limits_process_value_group_record_link, use_conditions, condition_machine_id, condition_tool_id, condition_part_no, condition_part_type_id, input_scan_directory, use_multi_conditions, multi_condition_record_link, output_directory_correct, output_directory_wrong, file_pattern, lock_after_standard_value, update_pdf, output_on_yes_output_folder, output_on_yes_email_address, output_on_yes_email_header, output_on_yes_email_text, output_on_yes_operator_message, output_on_no_output_folder, output_on_no_email_address, output_on_no_email_header, output_on_no_email_text, output_on_no_operator_message, use_output_data_from_row, output_on_yes_finish_activity, output_on_no_finish_activity, ignore_limit_color, output_on_yes_action_list, output_on_no_action_list, strCondition_op_number})
            ' True or False comes straight from the deserialized reply. This proxy does not
            ' inspect it further.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_create_checklist_line_16_1_123(ByVal company_id As String, ByVal company_key As String, ByVal question As String, ByVal question_note As String, ByVal row_number As Integer, ByVal input_type As Integer, ByVal lower_limit As String, ByVal lower_reasonable_limit As String, ByVal nominal_value As String, ByVal upper_limit As String, ByVal upper_reasonable_limit As String, ByVal value_unit As String, ByVal checklist_id As Integer, ByVal document_record_no As Integer, ByVal deviation_text As String, ByVal show_pdf As Boolean, ByVal value_calculation As Integer, ByVal verify_with As Integer, ByVal standard_value_type As Integer, ByVal row_1_record_no As Integer, ByVal row_2_record_no As Integer, ByVal process_value_group_record_link As Integer, ByVal limits_process_value_group_record_link As Integer, ByVal use_conditions As Boolean, ByVal condition_machine_id As String, ByVal condition_tool_id As String, ByVal condition_part_no As String, ByVal condition_part_type_id As String, ByVal input_scan_directory As String, ByVal use_multi_conditions As Boolean, ByVal multi_condition_record_link As Integer, ByVal output_directory_correct As String, ByVal output_directory_wrong As String, ByVal file_pattern As String, ByVal lock_after_standard_value As Boolean, ByVal update_pdf As Boolean, ByVal output_on_yes_output_folder As String, ByVal output_on_yes_email_address As String, ByVal output_on_yes_email_header As String, ByVal output_on_yes_email_text As String, ByVal output_on_yes_operator_message As String, ByVal output_on_no_output_folder As String, ByVal output_on_no_email_address As String, ByVal output_on_no_email_header As String, ByVal output_on_no_email_text As String, ByVal output_on_no_operator_message As String, ByVal use_output_data_from_row As Boolean, ByVal output_on_yes_finish_activity As Boolean, ByVal output_on_no_finish_activity As Boolean, ByVal ignore_limit_color As Boolean, ByVal output_on_yes_action_list As Integer, ByVal output_on_no_action_list As Integer, ByVal strCondition_op_number As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The same 53-element array as the synchronous call, duplicated here. Both copies must
            ' keep the same order, because both are matched against the parameters of
            ' fensavo_create_checklist_line_16_1_123.
            Return Me.BeginInvoke("fensavo_create_checklist_line_16_1_123", New Object() {company_id, company_key, question, question_note, row_number, input_type, lower_limit, lower_reasonable_limit, nominal_value, upper_limit, upper_reasonable_limit, value_unit, checklist_id, document_record_no, deviation_text, show_pdf, value_calculation, verify_with, standard_value_type, row_1_record_no, row_2_record_no, process_value_group_record_link, limits_process_value_group_record_link, use_conditions, condition_machine_id, condition_tool_id, condition_part_no, condition_part_type_id, input_scan_directory, use_multi_conditions, multi_condition_record_link, output_directory_correct, output_directory_wrong, file_pattern, lock_after_standard_value, update_pdf, output_on_yes_output_folder, output_on_yes_email_address, output_on_yes_email_header, output_on_yes_email_text, output_on_yes_operator_message, output_on_no_output_folder, output_on_no_email_address, output_on_no_email_header, output_on_no_email_text, output_on_no_operator_message, use_output_data_from_row, output_on_yes_finish_activity, output_on_no_finish_activity, ignore_limit_color, output_on_yes_action_list, output_on_no_action_list, strCondition_op_number}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_create_checklist_line_16_1_123(ByVal asyncResult As System.IAsyncResult) As Boolean
            ' Must receive the IAsyncResult from Beginfensavo_create_checklist_line_16_1_123. Any
            ' failure of that request is thrown here.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The Boolean is read from the first slot, as in the synchronous call.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_create_checklist_line_16_1_123Async(ByVal company_id As String, ByVal company_key As String, ByVal question As String, ByVal question_note As String, ByVal row_number As Integer, ByVal input_type As Integer, ByVal lower_limit As String, ByVal lower_reasonable_limit As String, ByVal nominal_value As String, ByVal upper_limit As String, ByVal upper_reasonable_limit As String, ByVal value_unit As String, ByVal checklist_id As Integer, ByVal document_record_no As Integer, ByVal deviation_text As String, ByVal show_pdf As Boolean, ByVal value_calculation As Integer, ByVal verify_with As Integer, ByVal standard_value_type As Integer, ByVal row_1_record_no As Integer, ByVal row_2_record_no As Integer, ByVal process_value_group_record_link As Integer, ByVal limits_process_value_group_record_link As Integer, ByVal use_conditions As Boolean, ByVal condition_machine_id As String, ByVal condition_tool_id As String, ByVal condition_part_no As String, ByVal condition_part_type_id As String, ByVal input_scan_directory As String, ByVal use_multi_conditions As Boolean, ByVal multi_condition_record_link As Integer, ByVal output_directory_correct As String, ByVal output_directory_wrong As String, ByVal file_pattern As String, ByVal lock_after_standard_value As Boolean, ByVal update_pdf As Boolean, ByVal output_on_yes_output_folder As String, ByVal output_on_yes_email_address As String, ByVal output_on_yes_email_header As String, ByVal output_on_yes_email_text As String, ByVal output_on_yes_operator_message As String, ByVal output_on_no_output_folder As String, ByVal output_on_no_email_address As String, ByVal output_on_no_email_header As String, ByVal output_on_no_email_text As String, ByVal output_on_no_operator_message As String, ByVal use_output_data_from_row As Boolean, ByVal output_on_yes_finish_activity As Boolean, ByVal output_on_no_finish_activity As Boolean, ByVal ignore_limit_color As Boolean, ByVal output_on_yes_action_list As Integer, ByVal output_on_no_action_list As Integer, ByVal strCondition_op_number As String)
            ' Forwards all 53 arguments plus Nothing for userState. With this many parameters, a
            ' slip in order still compiles whenever the swapped arguments share a type.
            Me.fensavo_create_checklist_line_16_1_123Async(company_id, company_key, question, question_note, row_number, input_type, lower_limit, lower_reasonable_limit, nominal_value, upper_limit, upper_reasonable_limit, value_unit, checklist_id, document_record_no, deviation_text, show_pdf, value_calculation, verify_with, standard_value_type, row_1_record_no, row_2_record_no, process_value_group_record_link, limits_process_value_group_record_link, use_conditions, condition_machine_id, condition_tool_id, condition_part_no, condition_part_type_id, input_scan_directory, use_multi_conditions, multi_condition_record_link, output_directory_correct, output_directory_wrong, file_pattern, lock_after_standard_value, update_pdf, output_on_yes_output_folder, output_on_yes_email_address, output_on_yes_email_header, output_on_yes_email_text, output_on_yes_operator_message, output_on_no_output_folder, output_on_no_email_address, output_on_no_email_header, output_on_no_email_text, output_on_no_operator_message, use_output_data_from_row, output_on_yes_finish_activity, output_on_no_finish_activity, ignore_limit_color, output_on_yes_action_list, output_on_no_action_list, strCondition_op_number, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_create_checklist_line_16_1_123Async(ByVal company_id As String, ByVal company_key As String, ByVal question As String, ByVal question_note As String, ByVal row_number As Integer, ByVal input_type As Integer, ByVal lower_limit As String, ByVal lower_reasonable_limit As String, ByVal nominal_value As String, ByVal upper_limit As String, ByVal upper_reasonable_limit As String, ByVal value_unit As String, ByVal checklist_id As Integer, ByVal document_record_no As Integer, ByVal deviation_text As String, ByVal show_pdf As Boolean, ByVal value_calculation As Integer, ByVal verify_with As Integer, ByVal standard_value_type As Integer, ByVal row_1_record_no As Integer, ByVal row_2_record_no As Integer, ByVal process_value_group_record_link As Integer, ByVal limits_process_value_group_record_link As Integer, ByVal use_conditions As Boolean, ByVal condition_machine_id As String, ByVal condition_tool_id As String, ByVal condition_part_no As String, ByVal condition_part_type_id As String, ByVal input_scan_directory As String, ByVal use_multi_conditions As Boolean, ByVal multi_condition_record_link As Integer, ByVal output_directory_correct As String, ByVal output_directory_wrong As String, ByVal file_pattern As String, ByVal lock_after_standard_value As Boolean, ByVal update_pdf As Boolean, ByVal output_on_yes_output_folder As String, ByVal output_on_yes_email_address As String, ByVal output_on_yes_email_header As String, ByVal output_on_yes_email_text As String, ByVal output_on_yes_operator_message As String, ByVal output_on_no_output_folder As String, ByVal output_on_no_email_address As String, ByVal output_on_no_email_header As String, ByVal output_on_no_email_text As String, ByVal output_on_no_operator_message As String, ByVal use_output_data_from_row As Boolean, ByVal output_on_yes_finish_activity As Boolean, ByVal output_on_no_finish_activity As Boolean, ByVal ignore_limit_color As Boolean, ByVal output_on_yes_action_list As Integer, ByVal output_on_no_action_list As Integer, ByVal strCondition_op_number As String, ByVal userState As Object)
            ' Caches the completion delegate once per instance before the first asynchronous call.
            If (Me.fensavo_create_checklist_line_16_1_123OperationCompleted Is Nothing) Then
                Me.fensavo_create_checklist_line_16_1_123OperationCompleted = AddressOf Me.Onfensavo_create_checklist_line_16_1_123OperationCompleted
            End If
            ' This third copy of the 53-value array must match the synchronous method's parameter
            ' order slot for slot.
            Me.InvokeAsync("fensavo_create_checklist_line_16_1_123", New Object() {company_id, company_key, question, question_note, row_number, input_type, lower_limit, lower_reasonable_limit, nominal_value, upper_limit, upper_reasonable_limit, value_unit, checklist_id, document_record_no, deviation_text, show_pdf, value_calculation, verify_with, standard_value_type, row_1_record_no, row_2_record_no, process_value_group_record_link, limits_process_value_group_record_link, use_conditions, condition_machine_id, condition_tool_id, condition_part_no, condition_part_type_id, input_scan_directory, use_multi_conditions, multi_condition_record_link, output_directory_correct, output_directory_wrong, file_pattern, lock_after_standard_value, update_pdf, output_on_yes_output_folder, output_on_yes_email_address, output_on_yes_email_header, output_on_yes_email_text, output_on_yes_operator_message, output_on_no_output_folder, output_on_no_email_address, output_on_no_email_header, output_on_no_email_text, output_on_no_operator_message, use_output_data_from_row, output_on_yes_finish_activity, output_on_no_finish_activity, ignore_limit_color, output_on_yes_action_list, output_on_no_action_list, strCondition_op_number}, Me.fensavo_create_checklist_line_16_1_123OperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_create_checklist_line_16_1_123OperationCompleted(ByVal arg As Object)
            ' The event arguments are built only when a handler is attached; otherwise the outcome
            ' is dropped.
            If (Not (Me.fensavo_create_checklist_line_16_1_123CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed event arguments wrap the untyped Results, and subscribers must check
                ' Error before using them.
                RaiseEvent fensavo_create_checklist_line_16_1_123Completed(Me, New fensavo_create_checklist_line_16_1_123CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://servicehost.example/adminws/fensavo_update_checklist_line_16_1_123", RequestNamespace:="http://servicehost.example/adminws/", ResponseNamespace:="http://servicehost.example/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_update_checklist_line_16_1_123(ByVal company_id As String, ByVal company_key As String, ByVal question As String, ByVal question_note As String, ByVal row_number As Integer, ByVal input_type As Integer, ByVal lower_limit As String, ByVal lower_reasonable_limit As String, ByVal nominal_value As String, ByVal upper_limit As String, ByVal upper_reasonable_limit As String, ByVal value_unit As String, ByVal checklist_id As Integer, ByVal record_no As Integer, ByVal document_record_no As Integer, ByVal deviation_text As String, ByVal show_pdf As Boolean, ByVal value_calculation As Integer, ByVal verify_with As Integer, ByVal standard_value_type As Integer, ByVal row_1_record_no As Integer, ByVal row_2_record_no As Integer, ByVal process_value_group_record_link As Integer, ByVal limits_process_value_group_record_link As Integer, ByVal use_conditions As Boolean, ByVal condition_machine_id As String, ByVal condition_tool_id As String, ByVal condition_part_no As String, ByVal condition_part_type_id As String, ByVal input_scan_directory As String, ByVal use_multi_conditions As Boolean, ByVal multi_condition_record_link As Integer, ByVal output_directory_correct As String, ByVal output_directory_wrong As String, ByVal file_pattern As String, ByVal lock_after_standard_value As Boolean, ByVal update_pdf As Boolean, ByVal output_on_yes_output_folder As String, ByVal output_on_yes_email_address As String, ByVal output_on_yes_email_header As String, ByVal output_on_yes_email_text As String, ByVal output_on_yes_operator_message As String, ByVal output_on_no_output_folder As String, ByVal output_on_no_email_address As String, ByVal output_on_no_email_header As String, ByVal output_on_no_email_text As String, ByVal output_on_no_operator_message As String, ByVal use_output_data_from_row As Boolean, ByVal output_on_yes_finish_activity As Boolean, ByVal output_on_no_finish_activity As Boolean, ByVal ignore_limit_color As Boolean, ByVal output_on_yes_action_list As Integer, ByVal output_on_no_action_list As Integer, ByVal strCondition_op_number As String) As Boolean
            ' 54 values, where record_no sits between checklist_id and document_record_no. That is
            ' the only position where this array differs from the create array. A copy of the
            ' create array pasted here without record_no would leave every later slot out of step
            ' with the parameters.
            Dim results() As Object = Me.Invoke("fensavo_update_checklist_line_16_1_123", New Object() {company_id, company_key, question, question_note, row_number, input_type, lower_limit, lower_reasonable_limit, nominal_value, upper_limit, upper_reasonable_limit, value_unit, checklist_id, record_no, document_record_no, deviation_text, show_pdf, value_calculation, verify_with, standard_value_type, row_1_record_no, row_2_record_no, process_value_group_record_link, limits_process_value_group_record_link, use_conditions, condition_machine_id, condition_tool_id, condition_part_no, condition_part_type_id, input_scan_directory, use_multi_conditions, multi_condition_record_link, output_directory_correct, output_directory_wrong, file_pattern, lock_after_standard_value, update_pdf, output_on_yes_output_folder, output_on_yes_email_address, output_on_yes_email_header, output_on_yes_email_text, output_on_yes_operator_message, output_on_no_output_folder, output_on_no_email_address, output_on_no_email_header, output_on_no_email_text, output_on_no_operator_message, use_output_data_from_row, output_on_yes_finish_activity, output_on_no_finish_activity, ignore_limit_color, output_on_yes_action_list, output_on_no_action_list, strCondition_op_number})
            ' The success flag is taken from the first result slot as a Boolean.
            Return CType(results(0),Boolean)
        End Function
        
    End Class
    
End Namespace
