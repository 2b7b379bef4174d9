' Client-side calls to a remote SOAP web service covering part settings, a machine view of part
' settings, company translations, a setup-time deviation report, process-value limits and shift
' intervals, plus two operations that return no value. Most operations come as a set: a blocking
' method that sends the request through Invoke and casts the first result element, a Begin/End
' pair built on IAsyncResult, and an event-based Async overload pair whose completion handler
' raises a Completed event. On the event path, a completion delegate field is created on first use
' and reused by every later call of that operation. A handler must be attached to the Completed
' event before the call finishes, or the outcome is dropped. Arguments travel by position in an
' Object array, so their order must match the declared parameters.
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
        
        ''' <summary>
        ''' Event-based entry point that returns at once. The outcome arrives later through the
        ''' Completed event, posted to the synchronization context that was current when this was
        ''' called; for a Windows Forms or WPF caller, that is the UI thread.
        ''' </summary>
        Public Overloads Sub fensavo_get_machine_list_for_process_data_live_displayAsync(ByVal company_id As String, ByVal company_key As String, ByVal strUser As String, ByVal userState As Object)
            ' The completion delegate is built only on the first call and then kept, so every
            ' later call of this operation shares one callback instead of allocating a new one.
            If (Me.fensavo_get_machine_list_for_process_data_live_displayOperationCompleted Is Nothing) Then
                Me.fensavo_get_machine_list_for_process_data_live_displayOperationCompleted = AddressOf Me.Onfensavo_get_machine_list_for_process_data_live_displayOperationCompleted
            End If
            ' The base class looks up the SOAP-attributed method of this exact name to learn the
            ' message layout. The three values must sit in that method's parameter order, and
            ' renaming the method without this string breaks the call.
            Me.InvokeAsync("fensavo_get_machine_list_for_process_data_live_display", New Object() {company_id, company_key, strUser}, Me.fensavo_get_machine_list_for_process_data_live_displayOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when the request finishes. arg is the framework's InvokeCompletedEventArgs,
        ''' carrying the results array, any error, the cancelled flag and the caller's userState.
        ''' </summary>
        Private Sub Onfensavo_get_machine_list_for_process_data_live_displayOperationCompleted(ByVal arg As Object)
            ' With no subscriber attached, the response and any fault are discarded here and
            ' nothing is thrown to the caller.
            If (Not (Me.fensavo_get_machine_list_for_process_data_live_displayCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error, Cancelled and UserState are passed along with Results, so a handler
                ' receives the same userState object the caller supplied and can match the reply
                ' to its request.
                RaiseEvent fensavo_get_machine_list_for_process_data_live_displayCompleted(Me, New fensavo_get_machine_list_for_process_data_live_displayCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Document/literal, wrapped style: the arguments become child elements of a single element
        ''' named after the operation, written without SOAP encoding, and the SOAP action header
        ''' identifies the operation.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_get_part_setting_part_property", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_part_setting_part_property(ByVal company_id As String, _
                    ByVal company_key As String, _
                    ByVal part_nos As String, _
                    ByVal part_type_record_no As Integer) As System.Data.DataSet
            ' Blocks until the response arrives. A SOAP fault or transport failure comes back as
            ' an exception from Invoke, not as a return value.
            Dim results() As Object = Me.Invoke("fensavo_get_part_setting_part_property", New Object() {company_id, company_key, part_nos, part_type_record_no})
            ' Index 0 holds the return value; any ByRef values would follow it. A reply that is
            ' not a DataSet fails the cast with InvalidCastException.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Older IAsyncResult pattern: the request starts before this returns, callback (if given)
        ''' runs on completion, and asyncState is exposed as AsyncState on the returned handle.
        ''' </summary>
        Public Function Beginfensavo_get_part_setting_part_property(ByVal company_id As String, ByVal company_key As String, ByVal part_nos As String, ByVal part_type_record_no As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_part_setting_part_property", New Object() {company_id, company_key, part_nos, part_type_record_no}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Call this once with the handle from the matching Begin method. It waits if the request
        ''' is still running and rethrows any failure from the service.
        ''' </summary>
        Public Function Endfensavo_get_part_setting_part_property(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Unpacks the reply the same way as the blocking method, so both paths give the caller
            ' the same DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState, so handlers cannot tell overlapping calls of this operation
        ''' apart and CancelAsync has no key to target.
        ''' </summary>
        Public Overloads Sub fensavo_get_part_setting_part_propertyAsync(ByVal company_id As String, ByVal company_key As String, ByVal part_nos As String, ByVal part_type_record_no As Integer)
            Me.fensavo_get_part_setting_part_propertyAsync(company_id, company_key, part_nos, part_type_record_no, Nothing)
        End Sub
        
        ''' <summary>
        ''' userState comes back unchanged in the Completed event args and is the key CancelAsync
        ''' uses for this call.
        ''' </summary>
        Public Overloads Sub fensavo_get_part_setting_part_propertyAsync(ByVal company_id As String, ByVal company_key As String, ByVal part_nos As String, ByVal part_type_record_no As Integer, ByVal userState As Object)
            If (Me.fensavo_get_part_setting_part_propertyOperationCompleted Is Nothing) Then
                Me.fensavo_get_part_setting_part_propertyOperationCompleted = AddressOf Me.Onfensavo_get_part_setting_part_propertyOperationCompleted
            End If
            ' part_type_record_no is boxed as an Integer and serialized by its declared type, so
            ' it goes out as a numeric element rather than text.
            Me.InvokeAsync("fensavo_get_part_setting_part_property", New Object() {company_id, company_key, part_nos, part_type_record_no}, Me.fensavo_get_part_setting_part_propertyOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Same completion route as the other operations; it only builds event args when someone is
        ''' listening.
        ''' </summary>
        Private Sub Onfensavo_get_part_setting_part_propertyOperationCompleted(ByVal arg As Object)
            ' Reads the event's backing delegate directly, which is how Visual Basic exposes "has
            ' subscribers" inside the declaring class.
            If (Not (Me.fensavo_get_part_setting_part_propertyCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Success, failure and cancellation all arrive through this one event, so a
                ' handler should check Error and Cancelled before using the DataSet.
                RaiseEvent fensavo_get_part_setting_part_propertyCompleted(Me, New fensavo_get_part_setting_part_propertyCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The action text is split over two lines and joined with &amp;. The joined string must
        ''' match the server's action exactly, so a stray space at the break would change the
        ''' operation requested.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_update_part_setting_part_type_prope"& _ 
            "rty_from_part_view", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_update_part_setting_part_type_property_from_part_view(ByVal company_id As String, _
                    ByVal company_key As String, _
                    ByVal data As System.Data.DataTable) As Boolean
            ' data is written into the request as XML. A DataTable with no TableName cannot be
            ' serialized, so the call fails before anything is sent.
            Dim results() As Object = Me.Invoke("fensavo_update_part_setting_part_type_property_from_part_view", New Object() {company_id, company_key, data})
            ' With Option Strict Off, CType converts the boxed reply at run time. A Nothing in
            ' slot 0 would become False rather than raise an error.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Starts the update without blocking; the Boolean answer is available only from the End
        ''' method.
        ''' </summary>
        Public Function Beginfensavo_update_part_setting_part_type_property_from_part_view(ByVal company_id As String, ByVal company_key As String, ByVal data As System.Data.DataTable, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_update_part_setting_part_type_property_from_part_view", New Object() {company_id, company_key, data}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the server's Boolean once the update completes. Errors surface here, not in the
        ''' Begin call.
        ''' </summary>
        Public Function Endfensavo_update_part_setting_part_type_property_from_part_view(ByVal asyncResult As System.IAsyncResult) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Shorthand overload with no userState; the reply still arrives through the same Completed
        ''' event.
        ''' </summary>
        Public Overloads Sub fensavo_update_part_setting_part_type_property_from_part_viewAsync(ByVal company_id As String, ByVal company_key As String, ByVal data As System.Data.DataTable)
            Me.fensavo_update_part_setting_part_type_property_from_part_viewAsync(company_id, company_key, data, Nothing)
        End Sub
        
        ''' <summary>
        ''' Overlapping calls are allowed only when each passes a distinct userState. The base class
        ''' rejects a second pending call that reuses the same non-Nothing state object.
        ''' </summary>
        Public Overloads Sub fensavo_update_part_setting_part_type_property_from_part_viewAsync(ByVal company_id As String, ByVal company_key As String, ByVal data As System.Data.DataTable, ByVal userState As Object)
            If (Me.fensavo_update_part_setting_part_type_property_from_part_viewOperationCompleted Is Nothing) Then
                Me.fensavo_update_part_setting_part_type_property_from_part_viewOperationCompleted = AddressOf Me.Onfensavo_update_part_setting_part_type_property_from_part_viewOperationCompleted
            End If
            ' The DataTable is placed in the array by reference and serialized only when the
            ' request is built.
            Me.InvokeAsync("fensavo_update_part_setting_part_type_property_from_part_view", New Object() {company_id, company_key, data}, Me.fensavo_update_part_setting_part_type_property_from_part_viewOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the DataTable update; it runs on the context captured when the
        ''' Async call started.
        ''' </summary>
        Private Sub Onfensavo_update_part_setting_part_type_property_from_part_viewOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_update_part_setting_part_type_property_from_part_viewCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Boolean is not read here; it stays inside Results until a handler asks for
                ' it through the event args.
                RaiseEvent fensavo_update_part_setting_part_type_property_from_part_viewCompleted(Me, New fensavo_update_part_setting_part_type_property_from_part_viewCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This update takes one more argument than the one above and has its own action string, so
        ''' the server receives the two as distinct operations.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_update_part_setting_part_type_prope"& _ 
            "rty_from_part_view_16_1_121", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_update_part_setting_part_type_property_from_part_view_16_1_121(ByVal company_id As String, _
                    ByVal company_key As String, _
                    ByVal data As System.Data.DataTable, _
                    ByVal employee As String) As Boolean
            ' employee is the fourth element, matching its place in the parameter list. Moving it
            ' in either place misaligns the values sent.
            Dim results() As Object = Me.Invoke("fensavo_update_part_setting_part_type_property_from_part_view_16_1_121", New Object() {company_id, company_key, data, employee})
            ' Same run-time Boolean conversion as the shorter update; only the request shape
            ' differs.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Takes the four request values in order, then the callback and state used by the
        ''' IAsyncResult pattern.
        ''' </summary>
        Public Function Beginfensavo_update_part_setting_part_type_property_from_part_view_16_1_121(ByVal company_id As String, ByVal company_key As String, ByVal data As System.Data.DataTable, ByVal employee As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_update_part_setting_part_type_property_from_part_view_16_1_121", New Object() {company_id, company_key, data, employee}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Pairs only with a handle returned by the matching Begin method. A handle from a
        ''' different operation does not belong to this call.
        ''' </summary>
        Public Function Endfensavo_update_part_setting_part_type_property_from_part_view_16_1_121(ByVal asyncResult As System.IAsyncResult) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as userState, so CancelAsync cannot single out this request.
        ''' </summary>
        Public Overloads Sub fensavo_update_part_setting_part_type_property_from_part_view_16_1_121Async(ByVal company_id As String, ByVal company_key As String, ByVal data As System.Data.DataTable, ByVal employee As String)
            Me.fensavo_update_part_setting_part_type_property_from_part_view_16_1_121Async(company_id, company_key, data, employee, Nothing)
        End Sub
        
        ''' <summary>
        ''' Full event-based overload; the other overload delegates here.
        ''' </summary>
        Public Overloads Sub fensavo_update_part_setting_part_type_property_from_part_view_16_1_121Async(ByVal company_id As String, ByVal company_key As String, ByVal data As System.Data.DataTable, ByVal employee As String, ByVal userState As Object)
            If (Me.fensavo_update_part_setting_part_type_property_from_part_view_16_1_121OperationCompleted Is Nothing) Then
                Me.fensavo_update_part_setting_part_type_property_from_part_view_16_1_121OperationCompleted = AddressOf Me.Onfensavo_update_part_setting_part_type_property_from_part_view_16_1_121OperationCompleted
            End If
            ' Sends company_id, company_key, data and employee in that order. The completion
            ' delegate shared by every call of this operation receives the reply.
            Me.InvokeAsync("fensavo_update_part_setting_part_type_property_from_part_view_16_1_121", New Object() {company_id, company_key, data, employee}, Me.fensavo_update_part_setting_part_type_property_from_part_view_16_1_121OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs once per finished request, including failed and cancelled ones.
        ''' </summary>
        Private Sub Onfensavo_update_part_setting_part_type_property_from_part_view_16_1_121OperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_update_part_setting_part_type_property_from_part_view_16_1_121CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the raw completion data in this operation's own args type, so handlers of
                ' the two update events cannot confuse their results.
                RaiseEvent fensavo_update_part_setting_part_type_property_from_part_view_16_1_121Completed(Me, New fensavo_update_part_setting_part_type_property_from_part_view_16_1_121CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Of the five arguments, an Integer and a Boolean are not strings; each is serialized with
        ''' its declared type.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_get_part_settings_machine_view", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_part_settings_machine_view(ByVal company_id As String, _
                    ByVal company_key As String, _
                    ByVal part_type_record_link As Integer, _
                    ByVal part_no As String, _
                    ByVal show_all_parts As Boolean) As System.Data.DataSet
            ' part_type_record_link, part_no and show_all_parts follow the two company values in
            ' exactly this order.
            Dim results() As Object = Me.Invoke("fensavo_get_part_settings_machine_view", New Object() {company_id, company_key, part_type_record_link, part_no, show_all_parts})
            ' The DataSet is returned as received. Its tables and columns are whatever the server
            ' sends, and nothing here checks them.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Begin form of the machine-view query; the request is already under way when this
        ''' returns.
        ''' </summary>
        Public Function Beginfensavo_get_part_settings_machine_view(ByVal company_id As String, ByVal company_key As String, ByVal part_type_record_link As Integer, ByVal part_no As String, ByVal show_all_parts As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_part_settings_machine_view", New Object() {company_id, company_key, part_type_record_link, part_no, show_all_parts}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Blocks if the request is still running, then unpacks slot 0 as the blocking method does.
        ''' </summary>
        Public Function Endfensavo_get_part_settings_machine_view(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState; suitable when only one such request is pending at a time.
        ''' </summary>
        Public Overloads Sub fensavo_get_part_settings_machine_viewAsync(ByVal company_id As String, ByVal company_key As String, ByVal part_type_record_link As Integer, ByVal part_no As String, ByVal show_all_parts As Boolean)
            Me.fensavo_get_part_settings_machine_viewAsync(company_id, company_key, part_type_record_link, part_no, show_all_parts, Nothing)
        End Sub
        
        ''' <summary>
        ''' Any object may be passed as userState. It is not sent to the server, only handed back
        ''' with the result.
        ''' </summary>
        Public Overloads Sub fensavo_get_part_settings_machine_viewAsync(ByVal company_id As String, ByVal company_key As String, ByVal part_type_record_link As Integer, ByVal part_no As String, ByVal show_all_parts As Boolean, ByVal userState As Object)
            If (Me.fensavo_get_part_settings_machine_viewOperationCompleted Is Nothing) Then
                Me.fensavo_get_part_settings_machine_viewOperationCompleted = AddressOf Me.Onfensavo_get_part_settings_machine_viewOperationCompleted
            End If
            ' The boxed Integer and Boolean keep their types inside the Object array, which lets
            ' the serializer write them correctly.
            Me.InvokeAsync("fensavo_get_part_settings_machine_view", New Object() {company_id, company_key, part_type_record_link, part_no, show_all_parts}, Me.fensavo_get_part_settings_machine_viewOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion for the machine-view query. It relies on the same lazily built delegate as
        ''' the other Async methods.
        ''' </summary>
        Private Sub Onfensavo_get_part_settings_machine_viewOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_part_settings_machine_viewCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers should read Error before the DataSet; a failed call carries no usable
                ' result.
                RaiseEvent fensavo_get_part_settings_machine_viewCompleted(Me, New fensavo_get_part_settings_machine_viewCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This operation returns nothing, so its wrapper is a Sub and no result is read.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_exec_async_sql", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub fensavo_exec_async_sql(ByVal company_id As String, ByVal company_key As String, ByVal strSql As String)
            ' The returned array is ignored, but the call still blocks until the server answers,
            ' and a fault still throws.
            Me.Invoke("fensavo_exec_async_sql", New Object() {company_id, company_key, strSql})
        End Sub
        
        ''' <summary>
        ''' Begin form of the no-result operation; only completion and failure can be observed.
        ''' </summary>
        Public Function Beginfensavo_exec_async_sql(ByVal company_id As String, ByVal company_key As String, ByVal strSql As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_exec_async_sql", New Object() {company_id, company_key, strSql}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' EndInvoke must still be called, because it is the only place an error from this call is
        ''' reported on the IAsyncResult path.
        ''' </summary>
        Public Sub Endfensavo_exec_async_sql(ByVal asyncResult As System.IAsyncResult)
            Me.EndInvoke(asyncResult)
        End Sub
        
        ''' <summary>
        ''' No userState, so overlapping calls can be started but not told apart in the event.
        ''' </summary>
        Public Overloads Sub fensavo_exec_async_sqlAsync(ByVal company_id As String, ByVal company_key As String, ByVal strSql As String)
            Me.fensavo_exec_async_sqlAsync(company_id, company_key, strSql, Nothing)
        End Sub
        
        ''' <summary>
        ''' Full overload; the completion delegate is created here on first use.
        ''' </summary>
        Public Overloads Sub fensavo_exec_async_sqlAsync(ByVal company_id As String, ByVal company_key As String, ByVal strSql As String, ByVal userState As Object)
            If (Me.fensavo_exec_async_sqlOperationCompleted Is Nothing) Then
                Me.fensavo_exec_async_sqlOperationCompleted = AddressOf Me.Onfensavo_exec_async_sqlOperationCompleted
            End If
            ' strSql is sent as plain text in the third element. Whatever it contains is passed to
            ' the server as is.
            Me.InvokeAsync("fensavo_exec_async_sql", New Object() {company_id, company_key, strSql}, Me.fensavo_exec_async_sqlOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for an operation with no result value.
        ''' </summary>
        Private Sub Onfensavo_exec_async_sqlOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_exec_async_sqlCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' With no value to return, the plain framework AsyncCompletedEventArgs is enough,
                ' and Results is not passed on.
                RaiseEvent fensavo_exec_async_sqlCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes only the two company arguments and returns nothing.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_test_asynch_sql", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub fensavo_test_asynch_sql(ByVal company_id As String, ByVal company_key As String)
            ' Like the other Sub operations, the reply is awaited and discarded; a fault surfaces
            ' as an exception.
            Me.Invoke("fensavo_test_asynch_sql", New Object() {company_id, company_key})
        End Sub
        
        ''' <summary>
        ''' Begin form with just the company values, then callback and state.
        ''' </summary>
        Public Function Beginfensavo_test_asynch_sql(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_test_asynch_sql", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes the call and rethrows any failure; there is no value to return.
        ''' </summary>
        Public Sub Endfensavo_test_asynch_sql(ByVal asyncResult As System.IAsyncResult)
            Me.EndInvoke(asyncResult)
        End Sub
        
        ''' <summary>
        ''' Delegates with Nothing as userState.
        ''' </summary>
        Public Overloads Sub fensavo_test_asynch_sqlAsync(ByVal company_id As String, ByVal company_key As String)
            Me.fensavo_test_asynch_sqlAsync(company_id, company_key, Nothing)
        End Sub
        
        ''' <summary>
        ''' Shares one completion delegate across all calls of this operation.
        ''' </summary>
        Public Overloads Sub fensavo_test_asynch_sqlAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            If (Me.fensavo_test_asynch_sqlOperationCompleted Is Nothing) Then
                Me.fensavo_test_asynch_sqlOperationCompleted = AddressOf Me.Onfensavo_test_asynch_sqlOperationCompleted
            End If
            ' The array has only two elements, matching the two declared parameters.
            Me.InvokeAsync("fensavo_test_asynch_sql", New Object() {company_id, company_key}, Me.fensavo_test_asynch_sqlOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises the Completed event only if someone has subscribed.
        ''' </summary>
        Private Sub Onfensavo_test_asynch_sqlOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_test_asynch_sqlCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Uses the framework's base completed-event args, because no result is returned.
                RaiseEvent fensavo_test_asynch_sqlCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Another action string split across two lines; the joined text must match the server's
        ''' exactly.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_get_company_specific_translation_16_"& _ 
            "1_0", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_company_specific_translation_16_1_0(ByVal company_id As String, _
                    ByVal company_key As String, _
                    ByVal strLang_settings As String, _
                    ByVal strLang_current As String) As System.Data.DataSet
            ' The two language strings follow the company values, settings first and current
            ' second. Swapping them would not raise an error, but the server would read each as
            ' the other.
            Dim results() As Object = Me.Invoke("fensavo_get_company_specific_translation_16_1_0", New Object() {company_id, company_key, strLang_settings, strLang_current})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Begin form of the translation query with the same four values in the same order.
        ''' </summary>
        Public Function Beginfensavo_get_company_specific_translation_16_1_0(ByVal company_id As String, ByVal company_key As String, ByVal strLang_settings As String, ByVal strLang_current As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_company_specific_translation_16_1_0", New Object() {company_id, company_key, strLang_settings, strLang_current}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Unpacks the translation DataSet from slot 0 after the request completes.
        ''' </summary>
        Public Function Endfensavo_get_company_specific_translation_16_1_0(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Shorthand with no userState.
        ''' </summary>
        Public Overloads Sub fensavo_get_company_specific_translation_16_1_0Async(ByVal company_id As String, ByVal company_key As String, ByVal strLang_settings As String, ByVal strLang_current As String)
            Me.fensavo_get_company_specific_translation_16_1_0Async(company_id, company_key, strLang_settings, strLang_current, Nothing)
        End Sub
        
        ''' <summary>
        ''' userState lets a caller tag, for example, which language pair a pending request is for.
        ''' </summary>
        Public Overloads Sub fensavo_get_company_specific_translation_16_1_0Async(ByVal company_id As String, ByVal company_key As String, ByVal strLang_settings As String, ByVal strLang_current As String, ByVal userState As Object)
            If (Me.fensavo_get_company_specific_translation_16_1_0OperationCompleted Is Nothing) Then
                Me.fensavo_get_company_specific_translation_16_1_0OperationCompleted = AddressOf Me.Onfensavo_get_company_specific_translation_16_1_0OperationCompleted
            End If
            ' Four values, then the shared completion delegate and the caller's state.
            Me.InvokeAsync("fensavo_get_company_specific_translation_16_1_0", New Object() {company_id, company_key, strLang_settings, strLang_current}, Me.fensavo_get_company_specific_translation_16_1_0OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the translation query.
        ''' </summary>
        Private Sub Onfensavo_get_company_specific_translation_16_1_0OperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_company_specific_translation_16_1_0CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The result stays in Results and is read through this operation's own args type.
                RaiseEvent fensavo_get_company_specific_translation_16_1_0Completed(Me, New fensavo_get_company_specific_translation_16_1_0CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Nineteen parameters, mostly from/to range bounds. Dates and allowed deviations are also
        ''' sent as text, so their format is left to the caller and the server; nothing here checks
        ''' it.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_report_setup_time_deviation", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_report_setup_time_deviation(ByVal company_id As String, _
                    ByVal company_key As String, _
                    ByVal department_from As String, _
                    ByVal department_to As String, _
                    ByVal category_from As String, _
                    ByVal category_to As String, _
                    ByVal zone_from As String, _
                    ByVal zone_to As String, _
                    ByVal machine_from As String, _
                    ByVal machine_to As String, _
                    ByVal start_date As String, _
                    ByVal stop_date As String, _
                    ByVal setup_type_from As String, _
                    ByVal setup_type_to As String, _
                    ByVal deviation_type As String, _
                    ByVal allowed_negative_deviation As String, _
                    ByVal allowed_positive_deviation As String, _
                    ByVal exclude_short_order As Boolean, _
                    ByVal strDate_choice As String) As System.Data.DataSet
            ' Position check: company_id is index 0, start_date 10, stop_date 11,
            ' exclude_short_order 17 and strDate_choice 18, for 19 elements. Swapping two of the
            ' string arguments would not fail; it would silently filter on the wrong range.
            Dim results() As Object = Me.Invoke("fensavo_report_setup_time_deviation", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, start_date, stop_date, setup_type_from, setup_type_to, deviation_type, allowed_negative_deviation, allowed_positive_deviation, exclude_short_order, strDate_choice})
            ' The report comes back as a DataSet in slot 0, like the other queries.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Repeats the same 19 values in the same order, followed by callback and asyncState.
        ''' </summary>
        Public Function Beginfensavo_report_setup_time_deviation(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal start_date As String, ByVal stop_date As String, ByVal setup_type_from As String, ByVal setup_type_to As String, ByVal deviation_type As String, ByVal allowed_negative_deviation As String, ByVal allowed_positive_deviation As String, ByVal exclude_short_order As Boolean, ByVal strDate_choice As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_report_setup_time_deviation", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, start_date, stop_date, setup_type_from, setup_type_to, deviation_type, allowed_negative_deviation, allowed_positive_deviation, exclude_short_order, strDate_choice}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Collects the report once the request finishes, rethrowing any service error.
        ''' </summary>
        Public Function Endfensavo_report_setup_time_deviation(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards all 19 arguments plus Nothing as userState. Any change to the parameter list
        ''' must be made in every overload and every array.
        ''' </summary>
        Public Overloads Sub fensavo_report_setup_time_deviationAsync(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal start_date As String, ByVal stop_date As String, ByVal setup_type_from As String, ByVal setup_type_to As String, ByVal deviation_type As String, ByVal allowed_negative_deviation As String, ByVal allowed_positive_deviation As String, ByVal exclude_short_order As Boolean, ByVal strDate_choice As String)
            Me.fensavo_report_setup_time_deviationAsync(company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, start_date, stop_date, setup_type_from, setup_type_to, deviation_type, allowed_negative_deviation, allowed_positive_deviation, exclude_short_order, strDate_choice, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based form of the report request, which is useful because a long report would
        ''' otherwise block the calling thread.
        ''' </summary>
        Public Overloads Sub fensavo_report_setup_time_deviationAsync(ByVal company_id As String, ByVal company_key As String, ByVal department_from As String, ByVal department_to As String, ByVal category_from As String, ByVal category_to As String, ByVal zone_from As String, ByVal zone_to As String, ByVal machine_from As String, ByVal machine_to As String, ByVal start_date As String, ByVal stop_date As String, ByVal setup_type_from As String, ByVal setup_type_to As String, ByVal deviation_type As String, ByVal allowed_negative_deviation As String, ByVal allowed_positive_deviation As String, ByVal exclude_short_order As Boolean, ByVal strDate_choice As String, ByVal userState As Object)
            If (Me.fensavo_report_setup_time_deviationOperationCompleted Is Nothing) Then
                Me.fensavo_report_setup_time_deviationOperationCompleted = AddressOf Me.Onfensavo_report_setup_time_deviationOperationCompleted
            End If
            ' The array here must list the values in the same order as in the blocking and Begin
            ' methods; all three build their arrays separately.
            Me.InvokeAsync("fensavo_report_setup_time_deviation", New Object() {company_id, company_key, department_from, department_to, category_from, category_to, zone_from, zone_to, machine_from, machine_to, start_date, stop_date, setup_type_from, setup_type_to, deviation_type, allowed_negative_deviation, allowed_positive_deviation, exclude_short_order, strDate_choice}, Me.fensavo_report_setup_time_deviationOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the report.
        ''' </summary>
        Private Sub Onfensavo_report_setup_time_deviationOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_report_setup_time_deviationCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Cancelled is true only when the caller cancelled this request through
                ' CancelAsync with its userState.
                RaiseEvent fensavo_report_setup_time_deviationCompleted(Me, New fensavo_report_setup_time_deviationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' A single machine_id selects the data, and the reply is a DataSet.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_get_process_value_adress_and_limits", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_process_value_adress_and_limits(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String) As System.Data.DataSet
            ' machine_id is the third element, after the two company values.
            Dim results() As Object = Me.Invoke("fensavo_get_process_value_adress_and_limits", New Object() {company_id, company_key, machine_id})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Begin form of the process-value query.
        ''' </summary>
        Public Function Beginfensavo_get_process_value_adress_and_limits(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_process_value_adress_and_limits", New Object() {company_id, company_key, machine_id}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Waits for and unpacks the process-value DataSet.
        ''' </summary>
        Public Function Endfensavo_get_process_value_adress_and_limits(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Shorthand overload without userState.
        ''' </summary>
        Public Overloads Sub fensavo_get_process_value_adress_and_limitsAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String)
            Me.fensavo_get_process_value_adress_and_limitsAsync(company_id, company_key, machine_id, Nothing)
        End Sub
        
        ''' <summary>
        ''' Passing a distinct userState per machine lets handlers match each reply to its machine.
        ''' </summary>
        Public Overloads Sub fensavo_get_process_value_adress_and_limitsAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal userState As Object)
            If (Me.fensavo_get_process_value_adress_and_limitsOperationCompleted Is Nothing) Then
                Me.fensavo_get_process_value_adress_and_limitsOperationCompleted = AddressOf Me.Onfensavo_get_process_value_adress_and_limitsOperationCompleted
            End If
            ' Sends the three values and routes the reply to the shared completion delegate.
            Me.InvokeAsync("fensavo_get_process_value_adress_and_limits", New Object() {company_id, company_key, machine_id}, Me.fensavo_get_process_value_adress_and_limitsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the process-value query.
        ''' </summary>
        Private Sub Onfensavo_get_process_value_adress_and_limitsOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_process_value_adress_and_limitsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Hands the raw results to this operation's args type so the event carries its
                ' DataSet.
                RaiseEvent fensavo_get_process_value_adress_and_limitsCompleted(Me, New fensavo_get_process_value_adress_and_limitsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' iShifts_back is serialized as an integer; this client only forwards it, and its meaning
        ''' is left to the server.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_get_shift_interval_shifts_back", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_shift_interval_shifts_back(ByVal company_id As String, ByVal company_key As String, ByVal strMachine_id As String, ByVal iShifts_back As Integer) As System.Data.DataSet
            ' Blocking call: errors arrive as exceptions, and the DataSet is read from slot 0.
            Dim results() As Object = Me.Invoke("fensavo_get_shift_interval_shifts_back", New Object() {company_id, company_key, strMachine_id, iShifts_back})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
    End Class
    
End Namespace
