' Client-side proxy members that send SOAP requests to remote operations for report settings, a
' performance monitor, machine notes and stop-reason time reports, and hand back a DataSet, a
' String or nothing. Most operations appear in three shapes, all built on the
' SoapHttpClientProtocol base: a blocking call through Invoke, a Begin/End pair through
' BeginInvoke and EndInvoke, and an event-based Async call through InvokeAsync. For the
' event-based shape, a per-operation delegate field is created on first use and passed to
' InvokeAsync. When the call finishes, the base class calls a private On...Completed method, which
' wraps the outcome in event args and raises the matching Completed event only if a handler is
' attached. In every shape the arguments travel as an Object array matched by position, and the
' return value is read from the first element of the results array.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Global
    
    Partial Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_machine_bound_stop_reason_list_stop_groupAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal application As String, ByVal username As String, ByVal userState As Object)
            ' The completion delegate is created once per proxy instance and cached in this field,
            ' so later calls reuse the same callback instead of allocating a new one each time.
            If (Me.fensavo_get_machine_bound_stop_reason_list_stop_groupOperationCompleted Is Nothing) Then
                Me.fensavo_get_machine_bound_stop_reason_list_stop_groupOperationCompleted = AddressOf Me.Onfensavo_get_machine_bound_stop_reason_list_stop_groupOperationCompleted
            End If
            ' The base class finds the method of this name on the class and matches the array to
            ' that method's parameters by position, so the order here must follow that signature
            ' exactly. userState is returned unchanged in the completed event, which lets a caller
            ' tell overlapping calls apart.
            Me.InvokeAsync("fensavo_get_machine_bound_stop_reason_list_stop_group", New Object() {company_id, company_key, machine_id, application, username}, Me.fensavo_get_machine_bound_stop_reason_list_stop_groupOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_machine_bound_stop_reason_list_stop_groupOperationCompleted(ByVal arg As Object)
            ' Reading the event's backing field first means no event args are built when nobody
            ' has subscribed. In that case the outcome is dropped silently, including any error.
            If (Not (Me.fensavo_get_machine_bound_stop_reason_list_stop_groupCompletedEvent) Is Nothing) Then
                ' InvokeAsync delivers its outcome as a plain Object, so the cast is needed before
                ' Results, Error, Cancelled and UserState can be read.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The raw results array is handed to the typed event args, which read the return
                ' value from it. A failed call reaches the handler through Error instead of being
                ' thrown here.
                RaiseEvent fensavo_get_machine_bound_stop_reason_list_stop_groupCompleted(Me, New fensavo_get_machine_bound_stop_reason_list_stop_groupCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.vendor.example/ws/Service1/fensavo_update_report_settings_data_1" & _ 
            "6_1_122", RequestNamespace:="http://www.vendor.example/ws/Service1", ResponseNamespace:="http://www.vendor.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_update_report_settings_data_16_1_122(ByVal company_id As String, ByVal company_key As String, ByVal user_name As String, ByVal setting_name As String, ByVal report_name As String, ByVal xml_data As String, ByVal schedule_type As String, ByVal schedule_time As String, ByVal email_address As String, ByVal record_no As Integer, ByVal available_for_all As Boolean, ByVal quick_report As Boolean, ByVal folder As String, ByVal file_name As String, ByVal to_printer As Boolean, ByVal printer As String, ByVal print_pages As Integer, ByVal bolIn_etouch As Boolean, ByVal bolUse_custom_xml As Boolean, ByVal strMessage_group As String) As System.Data.DataSet
            ' Invoke blocks until the response arrives and throws on a SOAP fault or transport
            ' failure. Positions matter: record_no is at zero-based index 9, and printer comes
            ' before print_pages, which is the reverse of the save variant below. Reordering the
            ' array would put values into the wrong request elements.
            Dim results() As Object = Me.Invoke("fensavo_update_report_settings_data_16_1_122", New Object() {company_id, company_key, user_name, setting_name, report_name, xml_data, schedule_type, schedule_time, email_address, record_no, available_for_all, quick_report, folder, file_name, to_printer, printer, print_pages, bolIn_etouch, bolUse_custom_xml, strMessage_group})
            ' The return value is the first element of the results array. CType gives Nothing if
            ' that element is Nothing, and throws InvalidCastException if it holds anything other
            ' than a DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_update_report_settings_data_16_1_122(ByVal company_id As String, ByVal company_key As String, ByVal user_name As String, ByVal setting_name As String, ByVal report_name As String, ByVal xml_data As String, ByVal schedule_type As String, ByVal schedule_time As String, ByVal email_address As String, ByVal record_no As Integer, ByVal available_for_all As Boolean, ByVal quick_report As Boolean, ByVal folder As String, ByVal file_name As String, ByVal to_printer As Boolean, ByVal printer As String, ByVal print_pages As Integer, ByVal bolIn_etouch As Boolean, ByVal bolUse_custom_xml As Boolean, ByVal strMessage_group As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' BeginInvoke returns at once. callback runs when the call finishes, and asyncState
            ' comes back as AsyncState on the returned IAsyncResult. The argument array must keep
            ' the same order as the synchronous form.
            Return Me.BeginInvoke("fensavo_update_report_settings_data_16_1_122", New Object() {company_id, company_key, user_name, setting_name, report_name, xml_data, schedule_type, schedule_time, email_address, record_no, available_for_all, quick_report, folder, file_name, to_printer, printer, print_pages, bolIn_etouch, bolUse_custom_xml, strMessage_group}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_update_report_settings_data_16_1_122(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Pass only the IAsyncResult returned by the matching Begin method. EndInvoke waits if
            ' the call is still running and rethrows any failure from it.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_update_report_settings_data_16_1_122Async(ByVal company_id As String, ByVal company_key As String, ByVal user_name As String, ByVal setting_name As String, ByVal report_name As String, ByVal xml_data As String, ByVal schedule_type As String, ByVal schedule_time As String, ByVal email_address As String, ByVal record_no As Integer, ByVal available_for_all As Boolean, ByVal quick_report As Boolean, ByVal folder As String, ByVal file_name As String, ByVal to_printer As Boolean, ByVal printer As String, ByVal print_pages As Integer, ByVal bolIn_etouch As Boolean, ByVal bolUse_custom_xml As Boolean, ByVal strMessage_group As String)
            ' This overload forwards Nothing as userState, so handlers receive Nothing in
            ' UserState and cannot use state to tell overlapping calls of this form apart.
            Me.fensavo_update_report_settings_data_16_1_122Async(company_id, company_key, user_name, setting_name, report_name, xml_data, schedule_type, schedule_time, email_address, record_no, available_for_all, quick_report, folder, file_name, to_printer, printer, print_pages, bolIn_etouch, bolUse_custom_xml, strMessage_group, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_update_report_settings_data_16_1_122Async(ByVal company_id As String, ByVal company_key As String, ByVal user_name As String, ByVal setting_name As String, ByVal report_name As String, ByVal xml_data As String, ByVal schedule_type As String, ByVal schedule_time As String, ByVal email_address As String, ByVal record_no As Integer, ByVal available_for_all As Boolean, ByVal quick_report As Boolean, ByVal folder As String, ByVal file_name As String, ByVal to_printer As Boolean, ByVal printer As String, ByVal print_pages As Integer, ByVal bolIn_etouch As Boolean, ByVal bolUse_custom_xml As Boolean, ByVal strMessage_group As String, ByVal userState As Object)
            ' The delegate is lazily created on the first event-based call, as for every operation
            ' in this class.
            If (Me.fensavo_update_report_settings_data_16_1_122OperationCompleted Is Nothing) Then
                Me.fensavo_update_report_settings_data_16_1_122OperationCompleted = AddressOf Me.Onfensavo_update_report_settings_data_16_1_122OperationCompleted
            End If
            ' The arguments match the synchronous form and keep its order. The cached delegate
            ' routes completion to the private handler below, which raises the typed event.
            Me.InvokeAsync("fensavo_update_report_settings_data_16_1_122", New Object() {company_id, company_key, user_name, setting_name, report_name, xml_data, schedule_type, schedule_time, email_address, record_no, available_for_all, quick_report, folder, file_name, to_printer, printer, print_pages, bolIn_etouch, bolUse_custom_xml, strMessage_group}, Me.fensavo_update_report_settings_data_16_1_122OperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_update_report_settings_data_16_1_122OperationCompleted(ByVal arg As Object)
            ' The handler returns without doing anything unless a handler is attached to the
            ' Completed event, so with no subscriber the returned DataSet and any error are
            ' discarded.
            If (Not (Me.fensavo_update_report_settings_data_16_1_122CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed args receive the whole results array. Handlers should check Error and
                ' Cancelled before reading the result.
                RaiseEvent fensavo_update_report_settings_data_16_1_122Completed(Me, New fensavo_update_report_settings_data_16_1_122CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.vendor.example/ws/Service1/fensavo_save_report_settings_data_16_1_1" & _ 
            "22", RequestNamespace:="http://www.vendor.example/ws/Service1", ResponseNamespace:="http://www.vendor.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_save_report_settings_data_16_1_122(ByVal company_id As String, ByVal company_key As String, ByVal user_name As String, ByVal setting_name As String, ByVal report_name As String, ByVal xml_data As String, ByVal schedule_type As String, ByVal schedule_time As String, ByVal email_address As String, ByVal available_for_all As Boolean, ByVal quick_report As Boolean, ByVal folder As String, ByVal file_name As String, ByVal to_printer As Boolean, ByVal print_pages As Integer, ByVal printer As String, ByVal bolIn_eTouch As Boolean, ByVal bolUse_custom_xml As Boolean, ByVal message_group As String) As System.Data.DataSet
            ' Unlike the update variant, this call has no record_no, and print_pages precedes
            ' printer at zero-based positions 14 and 15. The two signatures look alike but are not
            ' interchangeable: reusing one array layout for the other would put the printer name
            ' and page count in the wrong elements.
            Dim results() As Object = Me.Invoke("fensavo_save_report_settings_data_16_1_122", New Object() {company_id, company_key, user_name, setting_name, report_name, xml_data, schedule_type, schedule_time, email_address, available_for_all, quick_report, folder, file_name, to_printer, print_pages, printer, bolIn_eTouch, bolUse_custom_xml, message_group})
            ' The first results element is cast to DataSet. A Nothing element comes back as
            ' Nothing, and an element of any other type raises InvalidCastException.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_save_report_settings_data_16_1_122(ByVal company_id As String, ByVal company_key As String, ByVal user_name As String, ByVal setting_name As String, ByVal report_name As String, ByVal xml_data As String, ByVal schedule_type As String, ByVal schedule_time As String, ByVal email_address As String, ByVal available_for_all As Boolean, ByVal quick_report As Boolean, ByVal folder As String, ByVal file_name As String, ByVal to_printer As Boolean, ByVal print_pages As Integer, ByVal printer As String, ByVal bolIn_eTouch As Boolean, ByVal bolUse_custom_xml As Boolean, ByVal message_group As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' This call starts asynchronously with the same nineteen arguments in the same order
            ' as the synchronous save. callback and asyncState are handled as in the other Begin
            ' methods.
            Return Me.BeginInvoke("fensavo_save_report_settings_data_16_1_122", New Object() {company_id, company_key, user_name, setting_name, report_name, xml_data, schedule_type, schedule_time, email_address, available_for_all, quick_report, folder, file_name, to_printer, print_pages, printer, bolIn_eTouch, bolUse_custom_xml, message_group}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_save_report_settings_data_16_1_122(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' EndInvoke waits for the save to finish and rethrows its failure. The DataSet is then
            ' taken from the first element.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_save_report_settings_data_16_1_122Async(ByVal company_id As String, ByVal company_key As String, ByVal user_name As String, ByVal setting_name As String, ByVal report_name As String, ByVal xml_data As String, ByVal schedule_type As String, ByVal schedule_time As String, ByVal email_address As String, ByVal available_for_all As Boolean, ByVal quick_report As Boolean, ByVal folder As String, ByVal file_name As String, ByVal to_printer As Boolean, ByVal print_pages As Integer, ByVal printer As String, ByVal bolIn_eTouch As Boolean, ByVal bolUse_custom_xml As Boolean, ByVal message_group As String)
            ' This overload forwards Nothing as userState, so completion handlers get Nothing in
            ' UserState.
            Me.fensavo_save_report_settings_data_16_1_122Async(company_id, company_key, user_name, setting_name, report_name, xml_data, schedule_type, schedule_time, email_address, available_for_all, quick_report, folder, file_name, to_printer, print_pages, printer, bolIn_eTouch, bolUse_custom_xml, message_group, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_save_report_settings_data_16_1_122Async(ByVal company_id As String, ByVal company_key As String, ByVal user_name As String, ByVal setting_name As String, ByVal report_name As String, ByVal xml_data As String, ByVal schedule_type As String, ByVal schedule_time As String, ByVal email_address As String, ByVal available_for_all As Boolean, ByVal quick_report As Boolean, ByVal folder As String, ByVal file_name As String, ByVal to_printer As Boolean, ByVal print_pages As Integer, ByVal printer As String, ByVal bolIn_eTouch As Boolean, ByVal bolUse_custom_xml As Boolean, ByVal message_group As String, ByVal userState As Object)
            If (Me.fensavo_save_report_settings_data_16_1_122OperationCompleted Is Nothing) Then
                Me.fensavo_save_report_settings_data_16_1_122OperationCompleted = AddressOf Me.Onfensavo_save_report_settings_data_16_1_122OperationCompleted
            End If
            ' The argument layout must match the synchronous save, which differs from the update
            ' call in both count and order.
            Me.InvokeAsync("fensavo_save_report_settings_data_16_1_122", New Object() {company_id, company_key, user_name, setting_name, report_name, xml_data, schedule_type, schedule_time, email_address, available_for_all, quick_report, folder, file_name, to_printer, print_pages, printer, bolIn_eTouch, bolUse_custom_xml, message_group}, Me.fensavo_save_report_settings_data_16_1_122OperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_save_report_settings_data_16_1_122OperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_save_report_settings_data_16_1_122CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The results array and the error, cancel and state fields are wrapped in the
                ' save-specific event args. The event is raised only when a subscriber exists.
                RaiseEvent fensavo_save_report_settings_data_16_1_122Completed(Me, New fensavo_save_report_settings_data_16_1_122CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.vendor.example/ws/Service1/fensavo_current_performance_monitor", RequestNamespace:="http://www.vendor.example/ws/Service1", ResponseNamespace:="http://www.vendor.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_current_performance_monitor() As String
            ' New Object(-1) {} has an upper bound of -1, which means an array with zero elements;
            ' this is how a call with no parameters is expressed to Invoke.
            Dim results() As Object = Me.Invoke("fensavo_current_performance_monitor", New Object(-1) {})
            ' The reply is read as a String from the first results element. A Nothing element
            ' gives Nothing.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_current_performance_monitor(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The call carries no arguments, so only the empty array, the callback and the state
            ' are passed.
            Return Me.BeginInvoke("fensavo_current_performance_monitor", New Object(-1) {}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_current_performance_monitor(ByVal asyncResult As System.IAsyncResult) As String
            ' A fault raised by the server surfaces here, not in
            ' Beginfensavo_current_performance_monitor.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The reply is read from the first element, the same way as in the synchronous form.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_current_performance_monitorAsync()
            ' This overload forwards Nothing as userState.
            Me.fensavo_current_performance_monitorAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_current_performance_monitorAsync(ByVal userState As Object)
            If (Me.fensavo_current_performance_monitorOperationCompleted Is Nothing) Then
                Me.fensavo_current_performance_monitorOperationCompleted = AddressOf Me.Onfensavo_current_performance_monitorOperationCompleted
            End If
            ' An empty argument array is passed along with the cached completion delegate. The
            ' String result reaches handlers through the typed event args.
            Me.InvokeAsync("fensavo_current_performance_monitor", New Object(-1) {}, Me.fensavo_current_performance_monitorOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_current_performance_monitorOperationCompleted(ByVal arg As Object)
            ' Nothing is raised without a subscriber, so the returned String is lost if no handler
            ' is attached.
            If (Not (Me.fensavo_current_performance_monitorCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_current_performance_monitorCompleted(Me, New fensavo_current_performance_monitorCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.vendor.example/ws/Service1/fensavo_clear_performance_monitor", RequestNamespace:="http://www.vendor.example/ws/Service1", ResponseNamespace:="http://www.vendor.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub fensavo_clear_performance_monitor()
            ' The operation returns nothing, so the results array from Invoke is ignored. Failure
            ' shows only as an exception thrown by Invoke.
            Me.Invoke("fensavo_clear_performance_monitor", New Object(-1) {})
        End Sub
        
        '''<remarks/>
        Public Function Beginfensavo_clear_performance_monitor(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' This call starts without arguments and returns immediately. End must still be called
            ' to observe failure.
            Return Me.BeginInvoke("fensavo_clear_performance_monitor", New Object(-1) {}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub Endfensavo_clear_performance_monitor(ByVal asyncResult As System.IAsyncResult)
            ' This Sub still has to be called even though nothing is returned: it completes the
            ' call and rethrows any failure.
            Me.EndInvoke(asyncResult)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_clear_performance_monitorAsync()
            ' This overload forwards Nothing as userState.
            Me.fensavo_clear_performance_monitorAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_clear_performance_monitorAsync(ByVal userState As Object)
            If (Me.fensavo_clear_performance_monitorOperationCompleted Is Nothing) Then
                Me.fensavo_clear_performance_monitorOperationCompleted = AddressOf Me.Onfensavo_clear_performance_monitorOperationCompleted
            End If
            ' The call starts with no arguments. Completion is routed to the handler below, which
            ' carries no result.
            Me.InvokeAsync("fensavo_clear_performance_monitor", New Object(-1) {}, Me.fensavo_clear_performance_monitorOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_clear_performance_monitorOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_clear_performance_monitorCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The plain AsyncCompletedEventArgs is used because the operation returns no
                ' value. Only Error, Cancelled and UserState reach handlers, and the results array
                ' is not passed on.
                RaiseEvent fensavo_clear_performance_monitorCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.vendor.example/ws/Service1/fensavo_get_performance_monitor", RequestNamespace:="http://www.vendor.example/ws/Service1", ResponseNamespace:="http://www.vendor.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_performance_monitor() As System.Data.DataSet
            ' This parameterless call blocks until the reply arrives and throws on failure.
            Dim results() As Object = Me.Invoke("fensavo_get_performance_monitor", New Object(-1) {})
            ' The DataSet is the first results element. CType gives Nothing for a Nothing element
            ' and throws if the element holds another type.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_performance_monitor(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' This Begin method starts with an empty argument array. The outcome is collected by
            ' the matching End method.
            Return Me.BeginInvoke("fensavo_get_performance_monitor", New Object(-1) {}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_performance_monitor(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' EndInvoke waits for the call to finish and rethrows any failure. The DataSet is then
            ' read from the first element.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_performance_monitorAsync()
            ' This overload forwards Nothing as userState.
            Me.fensavo_get_performance_monitorAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_performance_monitorAsync(ByVal userState As Object)
            If (Me.fensavo_get_performance_monitorOperationCompleted Is Nothing) Then
                Me.fensavo_get_performance_monitorOperationCompleted = AddressOf Me.Onfensavo_get_performance_monitorOperationCompleted
            End If
            ' No arguments are sent. Completion flows through the cached delegate to the typed
            ' Completed event.
            Me.InvokeAsync("fensavo_get_performance_monitor", New Object(-1) {}, Me.fensavo_get_performance_monitorOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_performance_monitorOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_performance_monitorCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The results array and status are wrapped in the performance-monitor event args.
                ' The event is raised only when a handler exists.
                RaiseEvent fensavo_get_performance_monitorCompleted(Me, New fensavo_get_performance_monitorCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.vendor.example/ws/Service1/fensavo_get_machine_notes", RequestNamespace:="http://www.vendor.example/ws/Service1", ResponseNamespace:="http://www.vendor.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_machine_notes(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal note As String) As System.Data.DataSet
            ' The four strings go out in the order company_id, company_key, machine_id, note.
            ' Nothing is checked here, so empty or Nothing values are sent as they are.
            Dim results() As Object = Me.Invoke("fensavo_get_machine_notes", New Object() {company_id, company_key, machine_id, note})
            ' The first results element is cast to DataSet. A Nothing element gives Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_machine_notes(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal note As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' This call uses the same four arguments and order as the synchronous form and returns
            ' at once.
            Return Me.BeginInvoke("fensavo_get_machine_notes", New Object() {company_id, company_key, machine_id, note}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_machine_notes(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' This waits for the call if needed, rethrows any failure, and then reads the DataSet
            ' from the first element.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_machine_notesAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal note As String)
            ' This overload forwards Nothing as userState.
            Me.fensavo_get_machine_notesAsync(company_id, company_key, machine_id, note, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_machine_notesAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal note As String, ByVal userState As Object)
            If (Me.fensavo_get_machine_notesOperationCompleted Is Nothing) Then
                Me.fensavo_get_machine_notesOperationCompleted = AddressOf Me.Onfensavo_get_machine_notesOperationCompleted
            End If
            ' The argument order matches the synchronous notes call. The typed event args carry
            ' the result back.
            Me.InvokeAsync("fensavo_get_machine_notes", New Object() {company_id, company_key, machine_id, note}, Me.fensavo_get_machine_notesOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_machine_notesOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_machine_notesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Without a subscriber, the notes DataSet and any error are dropped silently.
                RaiseEvent fensavo_get_machine_notesCompleted(Me, New fensavo_get_machine_notesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.vendor.example/ws/Service1/fensavo_update_machine_note_updated_16_1" & _ 
            "_105", RequestNamespace:="http://www.vendor.example/ws/Service1", ResponseNamespace:="http://www.vendor.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_update_machine_note_updated_16_1_105(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal note As String, ByVal value As Boolean) As System.Data.DataSet
            ' The Boolean value is boxed into the Object array as the fifth element, after note.
            ' The order must follow the synchronous signature.
            Dim results() As Object = Me.Invoke("fensavo_update_machine_note_updated_16_1_105", New Object() {company_id, company_key, machine_id, note, value})
            ' The reply is taken from the first results element and cast to DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_update_machine_note_updated_16_1_105(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal note As String, ByVal value As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' This call starts asynchronously with the same five arguments, including the boxed
            ' Boolean, in the same order.
            Return Me.BeginInvoke("fensavo_update_machine_note_updated_16_1_105", New Object() {company_id, company_key, machine_id, note, value}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_update_machine_note_updated_16_1_105(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' This waits for completion, rethrows any failure, and then reads the DataSet from the
            ' first element.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_update_machine_note_updated_16_1_105Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal note As String, ByVal value As Boolean)
            ' This overload forwards Nothing as userState, so handlers see Nothing in UserState.
            Me.fensavo_update_machine_note_updated_16_1_105Async(company_id, company_key, machine_id, note, value, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_update_machine_note_updated_16_1_105Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal note As String, ByVal value As Boolean, ByVal userState As Object)
            If (Me.fensavo_update_machine_note_updated_16_1_105OperationCompleted Is Nothing) Then
                Me.fensavo_update_machine_note_updated_16_1_105OperationCompleted = AddressOf Me.Onfensavo_update_machine_note_updated_16_1_105OperationCompleted
            End If
            ' The Boolean stays in fifth position, as in the synchronous and Begin forms.
            Me.InvokeAsync("fensavo_update_machine_note_updated_16_1_105", New Object() {company_id, company_key, machine_id, note, value}, Me.fensavo_update_machine_note_updated_16_1_105OperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_update_machine_note_updated_16_1_105OperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_update_machine_note_updated_16_1_105CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The results array and status are wrapped in the update-specific event args, but
                ' only when a subscriber is attached.
                RaiseEvent fensavo_update_machine_note_updated_16_1_105Completed(Me, New fensavo_update_machine_note_updated_16_1_105CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.vendor.example/ws/Service1/fensavo_report_time_per_stopreason_list_16" & _ 
            "_1_106", RequestNamespace:="http://www.vendor.example/ws/Service1", ResponseNamespace:="http://www.vendor.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_report_time_per_stopreason_list_16_1_106(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal start_date As String, ByVal stop_date As String, ByVal tool_id_from As String, ByVal tool_id_to As String, ByVal part_no_from As String, ByVal part_no_to As String, ByVal strFrom_card_no As String, ByVal strTo_card_no As String) As System.Data.DataSet
            ' Every filter is a from/to pair of strings, sent as nine consecutive pairs with
            ' start_date and stop_date between them. The dates are plain strings, so their format
            ' is whatever the server parses; nothing is validated or converted on this side.
            ' Swapping the two values of a pair reverses that range in the request.
            Dim results() As Object = Me.Invoke("fensavo_report_time_per_stopreason_list_16_1_106", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, shift_from, shift_to, start_date, stop_date, tool_id_from, tool_id_to, part_no_from, part_no_to, strFrom_card_no, strTo_card_no})
            ' The report DataSet is the first results element. A Nothing element gives Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_report_time_per_stopreason_list_16_1_106(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal start_date As String, ByVal stop_date As String, ByVal tool_id_from As String, ByVal tool_id_to As String, ByVal part_no_from As String, ByVal part_no_to As String, ByVal strFrom_card_no As String, ByVal strTo_card_no As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' This call uses the same twenty-string layout as the synchronous report and returns
            ' immediately with an IAsyncResult.
            Return Me.BeginInvoke("fensavo_report_time_per_stopreason_list_16_1_106", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, shift_from, shift_to, start_date, stop_date, tool_id_from, tool_id_to, part_no_from, part_no_to, strFrom_card_no, strTo_card_no}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_report_time_per_stopreason_list_16_1_106(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' This waits for the report call, rethrows any failure, and then reads the DataSet
            ' from the first element.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_report_time_per_stopreason_list_16_1_106Async(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal start_date As String, ByVal stop_date As String, ByVal tool_id_from As String, ByVal tool_id_to As String, ByVal part_no_from As String, ByVal part_no_to As String, ByVal strFrom_card_no As String, ByVal strTo_card_no As String)
            ' This overload forwards Nothing as userState.
            Me.fensavo_report_time_per_stopreason_list_16_1_106Async(company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, shift_from, shift_to, start_date, stop_date, tool_id_from, tool_id_to, part_no_from, part_no_to, strFrom_card_no, strTo_card_no, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_report_time_per_stopreason_list_16_1_106Async(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal start_date As String, ByVal stop_date As String, ByVal tool_id_from As String, ByVal tool_id_to As String, ByVal part_no_from As String, ByVal part_no_to As String, ByVal strFrom_card_no As String, ByVal strTo_card_no As String, ByVal userState As Object)
            If (Me.fensavo_report_time_per_stopreason_list_16_1_106OperationCompleted Is Nothing) Then
                Me.fensavo_report_time_per_stopreason_list_16_1_106OperationCompleted = AddressOf Me.Onfensavo_report_time_per_stopreason_list_16_1_106OperationCompleted
            End If
            ' The twenty arguments keep the synchronous order. Completion goes through the cached
            ' delegate to the typed report event.
            Me.InvokeAsync("fensavo_report_time_per_stopreason_list_16_1_106", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, shift_from, shift_to, start_date, stop_date, tool_id_from, tool_id_to, part_no_from, part_no_to, strFrom_card_no, strTo_card_no}, Me.fensavo_report_time_per_stopreason_list_16_1_106OperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_report_time_per_stopreason_list_16_1_106OperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_report_time_per_stopreason_list_16_1_106CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The report results and status are wrapped for handlers. If nobody is subscribed,
                ' the DataSet and any error are discarded.
                RaiseEvent fensavo_report_time_per_stopreason_list_16_1_106Completed(Me, New fensavo_report_time_per_stopreason_list_16_1_106CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.vendor.example/ws/Service1/fensavo_report_time_per_stopreason_list_24" & _ 
            "_7_0", RequestNamespace:="http://www.vendor.example/ws/Service1", ResponseNamespace:="http://www.vendor.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_report_time_per_stopreason_list_24_7_0(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal shift_from As String, ByVal shift_to As String, ByVal start_date As String, ByVal stop_date As String, ByVal tool_id_from As String, ByVal tool_id_to As String, ByVal part_no_from As String, ByVal part_no_to As String, ByVal strFrom_card_no As String, ByVal strTo_card_no As String, ByVal production_time As String) As System.Data.DataSet
            ' This sends the same twenty arguments in the same order as the 16_1_106 report, with
            ' production_time appended as the twenty-first element. Only that extra element and
            ' the operation name distinguish the two calls.
            Dim results() As Object = Me.Invoke("fensavo_report_time_per_stopreason_list_24_7_0", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, shift_from, shift_to, start_date, stop_date, tool_id_from, tool_id_to, part_no_from, part_no_to, strFrom_card_no, strTo_card_no, production_time})
            ' The DataSet is read from the first results element. CType gives Nothing for a
            ' Nothing element and throws InvalidCastException for any other type.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
    End Class
    
End Namespace
